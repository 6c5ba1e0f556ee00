-- Data.dat (one per month folder Data\<yyyyMM>\): the Access database's schema for the SQLite
-- stand-in (stubs/OleDb), in its plainest working form (db-inventory.md §A-§E). Columns stand
-- in the order the positional INSERTs need; flags DEFAULT 0; Date/Time columns are DATETEXT:
-- 'yyyy/MM/dd' text that the stand-in reads back as DateTime (Mono.Data.Sqlite's own DATETIME
-- parsing rejects that form). Names the code never reads are 予備 (unknown in the original).
-- Run: sqlite3 Data.dat < setup/Data.sql

CREATE TABLE [E_患者シート] (
  [患者ID] TEXT,
  [患者名] TEXT,
  [ﾌﾘｶﾞﾅ] TEXT,
  [施術種別] int DEFAULT 0,
  [性別] int DEFAULT 0,
  [生年月日（年号）] int DEFAULT 0,
  [生年月日（年）] int DEFAULT 0,
  [生年月日（月）] int DEFAULT 0,
  [生年月日（日）] int DEFAULT 0,
  [年齢] int DEFAULT 0,
  [続柄] TEXT,
  [世帯主でない本人] int DEFAULT 0,
  [保険種別ｺｰﾄﾞ] int DEFAULT 0,
  [負担割合] int DEFAULT 0,
  [まる福種別] int DEFAULT 0,
  [（まる福）福祉番号] TEXT,
  [（まる福）市町村名] TEXT,
  [（まる福）受給者番号] TEXT,
  [（まる福）自己負担] int DEFAULT 0,
  [（まる福）自己負担額] int DEFAULT 0,
  [（まる福）償還払FLG] int DEFAULT 0,
  [ﾏｯｻｰｼﾞ部位数] int DEFAULT 0,
  [ﾏｯｻｰｼﾞ部位数2] int DEFAULT 0,
  [変形徒手肢数] int DEFAULT 0,
  [鍼灸施術内容ｺｰﾄﾞ] int DEFAULT 0,
  [転帰] int DEFAULT 0,
  [温罨法等] int DEFAULT 0,
  [鍼灸電療] TEXT,
  [同意区別] int DEFAULT 0,
  [往療種別] int DEFAULT 0,
  [往療理由] TEXT,
  [往療理由ｺｰﾄﾞ1] int DEFAULT 0,
  [往療理由ｺｰﾄﾞ2] int DEFAULT 0,
  [往療理由ｺｰﾄﾞ3] int DEFAULT 0,
  [要介護度] TEXT,
  [施術所距離] double DEFAULT 0,
  [予備] int DEFAULT 0,
  [レセプト回数] int DEFAULT 0,
  [集計月度] DATETEXT,
  [返戻FLG] int DEFAULT 0,
  [初検料FLG] int DEFAULT 0,
  [連続発行FLG] int DEFAULT 0,
  [施術終了FLG] int DEFAULT 0,
  [領収書（年号）] TEXT,
  [領収書（年）] TEXT,
  [領収書（月）] TEXT,
  [領収書（日）] TEXT,
  [領収書（保険外名）] TEXT,
  [領収書（保険外料金）] int DEFAULT 0,
  [領収書（備考）] TEXT,
  [領収書（形式）] int DEFAULT 0,
  [機関ID] int DEFAULT 0,
  [更新日時] DATETEXT,
  [申請者名印字FLG] int DEFAULT 0,
  [施術所特別地域FLG] int DEFAULT 0,
  [連合会福祉番号FLG] int DEFAULT 0
);
CREATE TABLE [E_患者シート（施術）] (
  [患者ID] TEXT,
  [施術A1] int DEFAULT 0,
  [施術A2] int DEFAULT 0,
  [施術A3] int DEFAULT 0,
  [施術A4] int DEFAULT 0,
  [施術A5] int DEFAULT 0,
  [施術A6] int DEFAULT 0,
  [施術A7] int DEFAULT 0,
  [施術A8] int DEFAULT 0,
  [施術A9] int DEFAULT 0,
  [施術A10] int DEFAULT 0,
  [施術A11] int DEFAULT 0,
  [施術A12] int DEFAULT 0,
  [施術A13] int DEFAULT 0,
  [施術A14] int DEFAULT 0,
  [施術A15] int DEFAULT 0,
  [施術A16] int DEFAULT 0,
  [施術A17] int DEFAULT 0,
  [施術A18] int DEFAULT 0,
  [施術A19] int DEFAULT 0,
  [施術A20] int DEFAULT 0,
  [施術A21] int DEFAULT 0,
  [施術A22] int DEFAULT 0,
  [施術A23] int DEFAULT 0,
  [施術A24] int DEFAULT 0,
  [施術A25] int DEFAULT 0,
  [施術A26] int DEFAULT 0,
  [施術A27] int DEFAULT 0,
  [施術A28] int DEFAULT 0,
  [施術A29] int DEFAULT 0,
  [施術A30] int DEFAULT 0,
  [施術A31] int DEFAULT 0,
  [施術B1] int DEFAULT 0,
  [施術B2] int DEFAULT 0,
  [施術B3] int DEFAULT 0,
  [施術B4] int DEFAULT 0,
  [施術B5] int DEFAULT 0,
  [施術B6] int DEFAULT 0,
  [施術B7] int DEFAULT 0,
  [施術B8] int DEFAULT 0,
  [施術B9] int DEFAULT 0,
  [施術B10] int DEFAULT 0,
  [施術B11] int DEFAULT 0,
  [施術B12] int DEFAULT 0,
  [施術B13] int DEFAULT 0,
  [施術B14] int DEFAULT 0,
  [施術B15] int DEFAULT 0,
  [施術B16] int DEFAULT 0,
  [施術B17] int DEFAULT 0,
  [施術B18] int DEFAULT 0,
  [施術B19] int DEFAULT 0,
  [施術B20] int DEFAULT 0,
  [施術B21] int DEFAULT 0,
  [施術B22] int DEFAULT 0,
  [施術B23] int DEFAULT 0,
  [施術B24] int DEFAULT 0,
  [施術B25] int DEFAULT 0,
  [施術B26] int DEFAULT 0,
  [施術B27] int DEFAULT 0,
  [施術B28] int DEFAULT 0,
  [施術B29] int DEFAULT 0,
  [施術B30] int DEFAULT 0,
  [施術B31] int DEFAULT 0,
  [施術C1] int DEFAULT 0,
  [施術C2] int DEFAULT 0,
  [施術C3] int DEFAULT 0,
  [施術C4] int DEFAULT 0,
  [施術C5] int DEFAULT 0,
  [施術C6] int DEFAULT 0,
  [施術C7] int DEFAULT 0,
  [施術C8] int DEFAULT 0,
  [施術C9] int DEFAULT 0,
  [施術C10] int DEFAULT 0,
  [施術C11] int DEFAULT 0,
  [施術C12] int DEFAULT 0,
  [施術C13] int DEFAULT 0,
  [施術C14] int DEFAULT 0,
  [施術C15] int DEFAULT 0,
  [施術C16] int DEFAULT 0,
  [施術C17] int DEFAULT 0,
  [施術C18] int DEFAULT 0,
  [施術C19] int DEFAULT 0,
  [施術C20] int DEFAULT 0,
  [施術C21] int DEFAULT 0,
  [施術C22] int DEFAULT 0,
  [施術C23] int DEFAULT 0,
  [施術C24] int DEFAULT 0,
  [施術C25] int DEFAULT 0,
  [施術C26] int DEFAULT 0,
  [施術C27] int DEFAULT 0,
  [施術C28] int DEFAULT 0,
  [施術C29] int DEFAULT 0,
  [施術C30] int DEFAULT 0,
  [施術C31] int DEFAULT 0,
  [前患家名1] TEXT,
  [前患家名2] TEXT,
  [前患家名3] TEXT,
  [前患家名4] TEXT,
  [前患家名5] TEXT,
  [前患家名6] TEXT,
  [前患家名7] TEXT,
  [前患家名8] TEXT,
  [前患家名9] TEXT,
  [前患家名10] TEXT,
  [前患家名11] TEXT,
  [前患家名12] TEXT,
  [前患家名13] TEXT,
  [前患家名14] TEXT,
  [前患家名15] TEXT,
  [前患家名16] TEXT,
  [前患家名17] TEXT,
  [前患家名18] TEXT,
  [前患家名19] TEXT,
  [前患家名20] TEXT,
  [前患家名21] TEXT,
  [前患家名22] TEXT,
  [前患家名23] TEXT,
  [前患家名24] TEXT,
  [前患家名25] TEXT,
  [前患家名26] TEXT,
  [前患家名27] TEXT,
  [前患家名28] TEXT,
  [前患家名29] TEXT,
  [前患家名30] TEXT,
  [前患家名31] TEXT,
  [施術者番号1] int DEFAULT 0,
  [施術者番号2] int DEFAULT 0,
  [施術者番号3] int DEFAULT 0,
  [施術者番号4] int DEFAULT 0,
  [施術者番号5] int DEFAULT 0,
  [施術者番号6] int DEFAULT 0,
  [施術者番号7] int DEFAULT 0,
  [施術者番号8] int DEFAULT 0,
  [施術者番号9] int DEFAULT 0,
  [施術者番号10] int DEFAULT 0,
  [施術者番号11] int DEFAULT 0,
  [施術者番号12] int DEFAULT 0,
  [施術者番号13] int DEFAULT 0,
  [施術者番号14] int DEFAULT 0,
  [施術者番号15] int DEFAULT 0,
  [施術者番号16] int DEFAULT 0,
  [施術者番号17] int DEFAULT 0,
  [施術者番号18] int DEFAULT 0,
  [施術者番号19] int DEFAULT 0,
  [施術者番号20] int DEFAULT 0,
  [施術者番号21] int DEFAULT 0,
  [施術者番号22] int DEFAULT 0,
  [施術者番号23] int DEFAULT 0,
  [施術者番号24] int DEFAULT 0,
  [施術者番号25] int DEFAULT 0,
  [施術者番号26] int DEFAULT 0,
  [施術者番号27] int DEFAULT 0,
  [施術者番号28] int DEFAULT 0,
  [施術者番号29] int DEFAULT 0,
  [施術者番号30] int DEFAULT 0,
  [施術者番号31] int DEFAULT 0,
  [訪問施術1] int DEFAULT 0,
  [訪問施術2] int DEFAULT 0,
  [訪問施術3] int DEFAULT 0,
  [訪問施術4] int DEFAULT 0,
  [訪問施術5] int DEFAULT 0,
  [訪問施術6] int DEFAULT 0,
  [訪問施術7] int DEFAULT 0,
  [訪問施術8] int DEFAULT 0,
  [訪問施術9] int DEFAULT 0,
  [訪問施術10] int DEFAULT 0,
  [訪問施術11] int DEFAULT 0,
  [訪問施術12] int DEFAULT 0,
  [訪問施術13] int DEFAULT 0,
  [訪問施術14] int DEFAULT 0,
  [訪問施術15] int DEFAULT 0,
  [訪問施術16] int DEFAULT 0,
  [訪問施術17] int DEFAULT 0,
  [訪問施術18] int DEFAULT 0,
  [訪問施術19] int DEFAULT 0,
  [訪問施術20] int DEFAULT 0,
  [訪問施術21] int DEFAULT 0,
  [訪問施術22] int DEFAULT 0,
  [訪問施術23] int DEFAULT 0,
  [訪問施術24] int DEFAULT 0,
  [訪問施術25] int DEFAULT 0,
  [訪問施術26] int DEFAULT 0,
  [訪問施術27] int DEFAULT 0,
  [訪問施術28] int DEFAULT 0,
  [訪問施術29] int DEFAULT 0,
  [訪問施術30] int DEFAULT 0,
  [訪問施術31] int DEFAULT 0
);
CREATE TABLE [E_患者シート（往療）] (
  [患者ID] TEXT,
  [行] int DEFAULT 0,
  [往療ID] TEXT,
  [前患家名] TEXT,
  [住所] TEXT,
  [距離] double DEFAULT 0,
  [特別地域FLG] int DEFAULT 0
);
CREATE TABLE [E_患者シート（傷病）] (
  [患者ID] TEXT,
  [発病年月日（年号）] TEXT,
  [発病年月日（年）] TEXT,
  [発病年月日（月）] TEXT,
  [発病年月日（日）] TEXT,
  [初療年月日（年号）] TEXT,
  [初療年月日（年）] int DEFAULT 0,
  [初療年月日（月）] int DEFAULT 0,
  [初療年月日（日）] int DEFAULT 0,
  [初療年月日] DATETEXT,
  [傷病名] TEXT,
  [傷病名（その他）] TEXT,
  [傷病名（付記）] TEXT,
  [主要症状] TEXT,
  [その経過] TEXT,
  [業務上外第三者] int DEFAULT 0,
  [業務上その他] TEXT,
  [発病原因及びその経過] TEXT,
  [ﾚｾﾌﾟﾄ摘要] TEXT,
  [既往症] TEXT,
  [症状] TEXT,
  [経過等1] TEXT,
  [経過等2] TEXT,
  [施術録備考] TEXT,
  [施術経過所見] TEXT,
  [同意医師名] TEXT,
  [同意医師ｶﾅ] TEXT,
  [同意病院名] TEXT,
  [同意所在地] TEXT,
  [同意年月日（年号）] TEXT,
  [同意年月日（年）] int DEFAULT 0,
  [同意年月日（月）] int DEFAULT 0,
  [同意年月日（日）] int DEFAULT 0,
  [同意要加療期間_自（年号）] TEXT,
  [同意要加療期間_自（年）] int DEFAULT 0,
  [同意要加療期間_自（月）] int DEFAULT 0,
  [同意要加療期間_自（日）] int DEFAULT 0,
  [同意要加療期間_至（年号）] TEXT,
  [同意要加療期間_至（年）] int DEFAULT 0,
  [同意要加療期間_至（月）] int DEFAULT 0,
  [同意要加療期間_至（日）] int DEFAULT 0,
  [同意期間の指定FLG] int DEFAULT 0,
  [同意傷病名FLG] int DEFAULT 0,
  [依頼書（症状）] TEXT,
  [依頼書（施術内容）] TEXT,
  [紹介状] TEXT,
  [紹介日（年号）] TEXT,
  [紹介日（年）] int DEFAULT 0,
  [紹介日（月）] int DEFAULT 0,
  [紹介日（日）] int DEFAULT 0,
  [加療期間許可FLG] int DEFAULT 0
);
CREATE TABLE [E_患者シート（報告書）] (
  [患者ID] TEXT,
  [評価日（年号）] TEXT,
  [評価日（年）] int DEFAULT 0,
  [評価日（月）] int DEFAULT 0,
  [評価日（日）] int DEFAULT 0,
  [症状（筋麻痺）] int DEFAULT 0,
  [症状（関節拘縮）] int DEFAULT 0,
  [症状（その他）] TEXT,
  [基本動作（寝返り）] int DEFAULT 0,
  [基本動作（起き上がり）] int DEFAULT 0,
  [基本動作（座位）] int DEFAULT 0,
  [基本動作（立ち上がり）] int DEFAULT 0,
  [基本動作（立位）] int DEFAULT 0,
  [痛みの強さ] int DEFAULT 0,
  [前月の評価] int DEFAULT 0,
  [改善の変化] int DEFAULT 0,
  [必要な理由] TEXT,
  [施術報告書交付FLG] int DEFAULT 0,
  [交付日（年号）] TEXT,
  [交付日（年）] int DEFAULT 0,
  [交付日（月）] int DEFAULT 0,
  [交付日（日）] int DEFAULT 0,
  [前回交付日（年号）] TEXT,
  [前回交付日（年）] int DEFAULT 0,
  [前回交付日（月）] int DEFAULT 0,
  [施術報告書（内容）] TEXT,
  [施術報告書（経過）] TEXT,
  [施術報告書（特記）] TEXT,
  [施術報告書（平均）] TEXT
);
CREATE TABLE [E_患者シート（保険証）] (
  [患者ID] TEXT,
  [保険者番号] TEXT,
  [保険者名] TEXT,
  [市町村名] TEXT,
  [保険者所在地] TEXT,
  [被保険者証記号] TEXT,
  [被保険者証番号] TEXT,
  [被保険者名] TEXT,
  [被保険者ｶﾅ] TEXT,
  [性別] int DEFAULT 0,
  [生年月日（年号ｺｰﾄﾞ）] int DEFAULT 0,
  [生年月日（年号）] TEXT,
  [生年月日（年）] int DEFAULT 0,
  [生年月日（月）] int DEFAULT 0,
  [生年月日（日）] int DEFAULT 0,
  [郵便番号] TEXT,
  [住所] TEXT,
  [住所ｶﾅ] TEXT,
  [電話番号] TEXT,
  [資格取得（年号）] TEXT,
  [資格取得（年）] int DEFAULT 0,
  [資格取得（月）] int DEFAULT 0,
  [資格取得（日）] int DEFAULT 0,
  [予備1] TEXT,
  [予備2] int DEFAULT 0,
  [予備3] int DEFAULT 0,
  [予備4] int DEFAULT 0,
  [事業所の名称] TEXT,
  [事業所の所在地] TEXT,
  [患者郵便番号] TEXT,
  [患者住所] TEXT,
  [患者住所ｶﾅ] TEXT,
  [患者電話番号] TEXT
);
CREATE TABLE [E_患者シート（人体図）] (
  [患者ID] TEXT,
  [前右腕] int DEFAULT 0,
  [前右足] int DEFAULT 0,
  [前体幹] int DEFAULT 0,
  [前左腕] int DEFAULT 0,
  [前左足] int DEFAULT 0,
  [後右肩] int DEFAULT 0,
  [後右腕] int DEFAULT 0,
  [後右足] int DEFAULT 0,
  [後首] int DEFAULT 0,
  [後体幹] int DEFAULT 0,
  [後腰] int DEFAULT 0,
  [後左肩] int DEFAULT 0,
  [後左腕] int DEFAULT 0,
  [後左足] int DEFAULT 0,
  [前右腕2] int DEFAULT 0,
  [前右足2] int DEFAULT 0,
  [前体幹2] int DEFAULT 0,
  [前左腕2] int DEFAULT 0,
  [前左足2] int DEFAULT 0,
  [後右肩2] int DEFAULT 0,
  [後右腕2] int DEFAULT 0,
  [後右足2] int DEFAULT 0,
  [後首2] int DEFAULT 0,
  [後体幹2] int DEFAULT 0,
  [後腰2] int DEFAULT 0,
  [後左肩2] int DEFAULT 0,
  [後左腕2] int DEFAULT 0,
  [後左足2] int DEFAULT 0,
  [変形徒手（右上肢）] int DEFAULT 0,
  [変形徒手（左上肢）] int DEFAULT 0,
  [変形徒手（右下肢）] int DEFAULT 0,
  [変形徒手（左下肢）] int DEFAULT 0
);
CREATE TABLE [M_管理] (
  [月度] DATETEXT,
  [機関ID] int DEFAULT 0,
  [会社名1] TEXT,
  [会社名2] TEXT,
  [県番号] TEXT,
  [最大距離] double DEFAULT 0,
  [往療基準距離] double DEFAULT 0,
  [施術報告書交付料] int DEFAULT 0,
  [特別会費率] double DEFAULT 0,
  [福祉医療申請FLG] int DEFAULT 0,
  [特別会費上限額] int DEFAULT 0,
  [特別会費上限率] double DEFAULT 0
);
CREATE TABLE [M_機関] (
  [機関ID] int,
  [機関ｺｰﾄﾞ] TEXT,
  [機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）] TEXT,
  [機関ｺｰﾄﾞ（鍼灸）] TEXT,
  [施術所名] TEXT,
  [施術所ﾌﾘｶﾞﾅ] TEXT,
  [登録記号番号] TEXT,
  [施術者登録番号] TEXT,
  [免許番号（鍼）] TEXT,
  [免許番号（灸）] TEXT,
  [免許番号（マ）] TEXT,
  [保健所登録区分] int DEFAULT 0,
  [施術者名] TEXT,
  [施術者ﾌﾘｶﾞﾅ] TEXT,
  [郵便番号] TEXT,
  [所在地] TEXT,
  [予備1] TEXT,
  [電話番号] TEXT,
  [FAX番号] TEXT,
  [支部] TEXT,
  [地区] TEXT,
  [予備2] int DEFAULT 0,
  [預金種別] int DEFAULT 0,
  [金融機関ｺｰﾄﾞ] TEXT,
  [金融機関名] TEXT,
  [金融機関種別] int DEFAULT 0,
  [支店ｺｰﾄﾞ] TEXT,
  [支店名] TEXT,
  [支店種別] int DEFAULT 0,
  [口座番号] TEXT,
  [口座名義人] TEXT,
  [口座名義人ﾌﾘｶﾞﾅ] TEXT,
  [委任人FLG] int DEFAULT 0,
  [委任人名] TEXT,
  [委任人郵便番号] TEXT,
  [委任人住所] TEXT,
  [代理人名] TEXT,
  [予備3] TEXT,
  [代理人郵便番号] TEXT,
  [代理人住所] TEXT,
  [予備4] TEXT,
  [代理人預金種別] int DEFAULT 0,
  [代理人金融機関ｺｰﾄﾞ] TEXT,
  [代理人金融機関名] TEXT,
  [代理人金融機関種別] int DEFAULT 0,
  [代理人支店ｺｰﾄﾞ] TEXT,
  [代理人支店名] TEXT,
  [代理人支店種別] int DEFAULT 0,
  [代理人口座番号] TEXT,
  [代理人口座名義人] TEXT,
  [代理人口座名義人ﾌﾘｶﾞﾅ] TEXT,
  [県外_機関県番号1] TEXT,
  [県外_機関ｺｰﾄﾞ1] TEXT,
  [県外_機関県番号2] TEXT,
  [県外_機関ｺｰﾄﾞ2] TEXT,
  [県外表別1] TEXT,
  [県外表別2] TEXT,
  [従事施術者名1] TEXT,
  [従事施術者名2] TEXT,
  [従事施術者名3] TEXT,
  [従事施術者名4] TEXT,
  [従事施術者名5] TEXT,
  [従事施術者名6] TEXT,
  [従事施術者名7] TEXT,
  [従事施術者名8] TEXT
);
CREATE TABLE [M_保険種別] (
  [保険種別ｺｰﾄﾞ] int,
  [保険種別名] TEXT,
  [料金FLG] int DEFAULT 0,
  [料金端数処理] int DEFAULT 0,
  [法定FLG] int DEFAULT 0,
  [総括表FLG] int DEFAULT 0,
  [ﾚｾﾌﾟﾄ施術者番号] int DEFAULT 0,
  [ﾚｾﾌﾟﾄ委任代理人] int DEFAULT 0,
  [ﾚｾﾌﾟﾄ支払機関] int DEFAULT 0,
  [ﾚｾﾌﾟﾄ保種略称] Varchar(4)
);
CREATE TABLE [M_まる福] (
  [種別ｺｰﾄﾞ] int,
  [種別名] TEXT,
  [略称] TEXT,
  [申請者FLG] int DEFAULT 0
);
CREATE TABLE [M_年号] (
  [年号ｺｰﾄﾞ] int,
  [年号名] TEXT,
  [開始西暦] int,
  [使用FLG] int DEFAULT 0,
  [現在FLG] int DEFAULT 0
);
CREATE TABLE [M_続柄] (
  [続柄ｺｰﾄﾞ] int,
  [続柄名] TEXT
);
CREATE TABLE [M_鍼灸施術] (
  [鍼灸施術ｺｰﾄﾞ] int,
  [鍼灸施術名] TEXT
);
CREATE TABLE [M_傷病] (
  [傷病ID] int,
  [傷病名] TEXT
);
CREATE TABLE [M_医師] (
  [医師ID] TEXT,
  [医師名] TEXT,
  [ﾌﾘｶﾞﾅ] TEXT,
  [病院名] TEXT,
  [住所] TEXT,
  [予備] TEXT
);
CREATE TABLE [M_印刷設定] (
  [保険者番号] TEXT,
  [施術者番号] int DEFAULT 0,
  [委任代理人] int DEFAULT 0,
  [支給申請総括票] int DEFAULT 0
);
CREATE TABLE [M_保険者番号] (
  [保険者番号] TEXT,
  [保険者名] TEXT,
  [所在地] TEXT
);
CREATE TABLE [M_保険者番号（後期高齢者）] (
  [保険者番号] TEXT,
  [保険者名] TEXT,
  [市町村名] TEXT,
  [所在地] TEXT
);
CREATE TABLE [M_福祉番号] (
  [福祉番号] TEXT,
  [市町村名] TEXT
);
CREATE TABLE [M_保険請求先番号] (
  [保険者番号] TEXT,
  [請求先番号] TEXT,
  [請求先名] TEXT
);
CREATE TABLE [M_マッサージ料金] (
  [料金FLG] int DEFAULT 0,
  [部位数] int DEFAULT 0,
  [初回料金] int DEFAULT 0,
  [温罨料金] int DEFAULT 0,
  [温電料金] int DEFAULT 0,
  [通所] int DEFAULT 0,
  [訪問1] int DEFAULT 0,
  [訪問2] int DEFAULT 0,
  [訪問3] int DEFAULT 0,
  [訪問4] int DEFAULT 0,
  [変形徒手料金] int DEFAULT 0
);
CREATE TABLE [M_鍼灸料金] (
  [料金FLG] int DEFAULT 0,
  [術数] int DEFAULT 0,
  [初回料金] int DEFAULT 0,
  [通所] money DEFAULT 0,
  [訪問1] money DEFAULT 0,
  [訪問2] money DEFAULT 0,
  [訪問3] money DEFAULT 0,
  [訪問4] money DEFAULT 0,
  [電療料金] money DEFAULT 0
);
CREATE TABLE [M_往療料金] (
  [料金FLG] int DEFAULT 0,
  [料金ID] int DEFAULT 0,
  [開始距離] double DEFAULT 0,
  [終了距離] double DEFAULT 0,
  [往療料金] int DEFAULT 0,
  [特別地域加算] money DEFAULT 0
);
CREATE TABLE [M_変形徒手料金] (
  [料金FLG] int DEFAULT 0,
  [肢数] int DEFAULT 0,
  [料金] int DEFAULT 0,
  [初回料金] int DEFAULT 0
);


-- The saved queries 010_InstallUPDATE creates, in its newest step's form (Q_集計表 with the four
-- columns 001 also reads), as the stand-in translates them to SQLite.
CREATE VIEW [Q_状態記入書・頻回確認（施術）] AS SELECT E_患者シート（施術）.患者ID, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM E_患者シート（施術）;
CREATE VIEW [Q_要加療期間確認（施術）] AS SELECT E_患者シート（施術）.患者ID, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM E_患者シート（施術）;
CREATE VIEW [Q_連続印刷] AS SELECT E患者.患者ID, E患者.施術種別, E患者.[ﾏｯｻｰｼﾞ部位数], E患者.[ﾏｯｻｰｼﾞ部位数2], E患者.温罨法等, E患者.変形徒手肢数, E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, E患者.[まる福種別], E患者.[（まる福）自己負担], E患者.[（まる福）自己負担額], E患者.[（まる福）償還払FLG], IIf([料金FLG] Is Null,0,[料金FLG]) AS 保険種別_料金FLG, E患者.負担割合, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.保険種別ｺｰﾄﾞ, E保険証.保険者番号, E患者.初検料FLG, IIf((([施術報告書交付FLG]) IS NULL),0,[施術報告書交付FLG]) AS [@施術報告書交付FLG], E報告書.交付日（日）, IIf((([前体幹]=1) Or ([後首]=1) Or ([後体幹]=1) Or ([後腰]=1)),1,0) AS [@躰幹], IIf((([前右腕]=1) Or ([後右肩]=1) Or ([後右腕]=1)),1,0) AS [@右上肢], IIf((([前左腕]=1) Or ([後左肩]=1) Or ([後左腕]=1)),1,0) AS [@左上肢], IIf((([前右足]=1) Or ([後右足]=1)),1,0) AS [@右下肢], IIf((([前左足]=1) Or ([後左足]=1)),1,0) AS [@左下肢], IIf((([前体幹2]=1) Or ([後首2]=1) Or ([後体幹2]=1) Or ([後腰2]=1)),1,0) AS [@躰幹2], IIf((([前右腕2]=1) Or ([後右肩2]=1) Or ([後右腕2]=1)),1,0) AS [@右上肢2], IIf((([前左腕2]=1) Or ([後左肩2]=1) Or ([後左腕2]=1)),1,0) AS [@左上肢2], IIf((([前右足2]=1) Or ([後右足2]=1)),1,0) AS [@右下肢2], IIf((([前左足2]=1) Or ([後左足2]=1)),1,0) AS [@左下肢2], E人体図.変形徒手（右上肢）, E人体図.変形徒手（左上肢）, E人体図.変形徒手（右下肢）, E人体図.変形徒手（左下肢） FROM ((((E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN E_患者シート（人体図） AS E人体図 ON E患者.患者ID = E人体図.患者ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID;
CREATE VIEW [Q_連続印刷（tblレセプト患者）] AS SELECT E患者.*, M年号.年号名 AS 生年月日（年号名）, M保険種別.保険種別名, M保険種別.[ﾚｾﾌﾟﾄ保種略称], Mまる福.略称 AS まる福略称名, IIf((([申請者FLG]) IS NULL),0,[申請者FLG]) AS まる福申請者FLG, IIf((([法定FLG]) IS NULL),0,[法定FLG]) AS [@法定FLG], IIf((([ﾚｾﾌﾟﾄ施術者番号]) IS NULL),0,[ﾚｾﾌﾟﾄ施術者番号]) AS [@ﾚｾﾌﾟﾄ施術者番号], IIf((([ﾚｾﾌﾟﾄ支払機関]) IS NULL),0,[ﾚｾﾌﾟﾄ支払機関]) AS [@ﾚｾﾌﾟﾄ支払機関], IIf((([ﾚｾﾌﾟﾄ委任代理人]) IS NULL),0,[ﾚｾﾌﾟﾄ委任代理人]) AS [@ﾚｾﾌﾟﾄ委任代理人],IIf((([料金端数処理]) IS NULL),0,[料金端数処理]) AS [@料金端数処理], IIf((([M印刷設定].[施術者番号]) IS NULL),-1,[M印刷設定].[施術者番号]) AS [@施術者番号], IIf((([M印刷設定].[委任代理人]) IS NULL),-1,[M印刷設定].[委任代理人]) AS [@委任代理人] FROM ((((E_患者シート AS E患者 LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN M_年号 AS M年号 ON E患者.生年月日（年号） = M年号.年号ｺｰﾄﾞ;
CREATE VIEW [Q_集計表] AS  SELECT E患者.集計月度, E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.施術種別, E患者.性別, E患者.生年月日（年号）, E患者.生年月日（年）, E患者.生年月日（月）, E患者.生年月日（日）, E患者.続柄, E患者.世帯主でない本人, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, M保険種別.法定FLG, M保険種別.総括表FLG, IIf(((料金FLG) IS NULL),0,料金FLG) AS 保険種別_料金FLG, IIf(((料金端数処理) IS NULL),0,料金端数処理) AS 保険種別_料金端数処理, M保険請求先番号.請求先番号, IIf((([ﾚｾﾌﾟﾄ委任代理人]) IS NULL),0,[ﾚｾﾌﾟﾄ委任代理人]) AS ﾚｾﾌﾟﾄ委任代理人FLG, IIf((([委任代理人]) IS NULL),-1,[委任代理人]) AS 委任代理人FLG, IIf((([支給申請総括票]) IS NULL),0,[支給申請総括票]) AS 支給申請総括票FLG, M保険請求先番号.請求先名, E患者.負担割合, E患者.[まる福種別], Mまる福.略称 AS まる福略称, E患者.[（まる福）福祉番号], E患者.[（まる福）市町村名], E患者.[（まる福）受給者番号], E患者.[（まる福）自己負担], E患者.[（まる福）自己負担額], E患者.[（まる福）償還払FLG], E患者.[ﾏｯｻｰｼﾞ部位数], E患者.[ﾏｯｻｰｼﾞ部位数2], E患者.温罨法等, E患者.変形徒手肢数, E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.転帰, E患者.返戻FLG, E患者.初検料FLG, E患者.[レセプト回数], E患者.機関ID, E報告書.交付日（日）, E報告書.施術報告書交付FLG, E保険証.保険者番号, E保険証.保険者名, E保険証.被保険者証記号, E保険証.被保険者証番号, E保険証.被保険者名, E傷病.傷病名, E傷病.傷病名（その他）, E保険証.市町村名, M保険種別.[ﾚｾﾌﾟﾄ保種略称] FROM ((((((E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_保険請求先番号 AS M保険請求先番号 ON E保険証.保険者番号 = M保険請求先番号.保険者番号) LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID;
CREATE VIEW [Q_状態記入書・頻回確認（16回以上）] AS SELECT E患者シート.患者ID, E患者シート.患者名, IFNULL(([生年月日（年）]+IIf((([M年号生].[開始西暦]) IS NULL),0,[M年号生].[開始西暦])),'') || '/' || IFNULL([生年月日（月）],'') || '/' || IFNULL([生年月日（日）],'') AS [@生年月日], E患者シート.機関ID, [A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31] AS 施術 FROM (E_患者シート AS E患者シート LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ) INNER JOIN Q_状態記入書・頻回確認（施術） ON E患者シート.患者ID = Q_状態記入書・頻回確認（施術）.患者ID WHERE ((([A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31])>=16));
CREATE VIEW [Q_連続印刷（状態記入書）] AS SELECT E患者.患者ID, E患者.患者名, IFNULL(([生年月日（年）]+IIf((([M年号生].[開始西暦]) IS NULL),0,[M年号生].[開始西暦])),'') || '/' || IFNULL([生年月日（月）],'') || '/' || IFNULL([生年月日（日）],'') AS [@生年月日], E患者.連続発行FLG, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, E報告書.評価日（年号）, E報告書.評価日（年）, E報告書.評価日（月）, E報告書.評価日（日）, E報告書.症状（筋麻痺）, E報告書.症状（関節拘縮）, E報告書.症状（その他）, E報告書.基本動作（寝返り）, E報告書.基本動作（起き上がり）, E報告書.基本動作（座位）, E報告書.基本動作（立ち上がり）, E報告書.基本動作（立位）, E報告書.痛みの強さ, E報告書.前月の評価, E報告書.改善の変化, E報告書.必要な理由, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM ((M_管理 AS M管理 INNER JOIN ((E_患者シート AS E患者 LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（施術） AS E施術 ON E患者.患者ID = E施術.患者ID) ON M管理.機関ID = E患者.機関ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID) LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ;
CREATE VIEW [Q_連続印刷（tbl施術報告書）] AS SELECT E_患者シート.患者ID, E_患者シート.患者名, E_患者シート.[ﾌﾘｶﾞﾅ], E_患者シート.施術種別, E_患者シート.生年月日（年号）, E_患者シート.生年月日（年）, E_患者シート.生年月日（月）, E_患者シート.生年月日（日）, E保険証.住所, E保険証.保険者番号, M保険種別.法定FLG, E傷病.同意医師名, E傷病.同意病院名, E報告書.施術報告書交付FLG, E報告書.交付日（年号）, E報告書.交付日（年）, E報告書.交付日（月）, E報告書.交付日（日）, E報告書.施術報告書（内容）, E報告書.施術報告書（経過）, E報告書.施術報告書（特記）, E報告書.施術報告書（平均）, E_患者シート.連続発行FLG FROM ((((E_患者シート LEFT JOIN E_患者シート（傷病） AS E傷病 ON E_患者シート.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E_患者シート.患者ID = E保険証.患者ID) INNER JOIN M_管理 AS M管理 ON E_患者シート.機関ID = M管理.機関ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E_患者シート.患者ID = E報告書.患者ID) LEFT JOIN M_保険種別 AS M保険種別 ON E_患者シート.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ WHERE (((E報告書.施術報告書交付FLG)=1));
CREATE VIEW [Q_Z月次更新（状態記入書）] AS SELECT E傷病.患者ID, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM ((E_患者シート AS E患者 INNER JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（施術） AS E施術 ON E患者.患者ID = E施術.患者ID) INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID;
CREATE VIEW [Q_要加療期間確認] AS SELECT E傷病.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], IFNULL(([生年月日（年）]+IIf((([M年号生].[開始西暦]) IS NULL),0,[M年号生].[開始西暦])),'') || '/' || IFNULL([生年月日（月）],'') || '/' || IFNULL([生年月日（日）],'') AS 生年月日, E患者.機関ID, E傷病.加療期間許可FLG, E傷病.同意医師名, IIf((IFNULL(( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') ),'') GLOB '[1-9][0-9][0-9][0-9]/*[0-9]/*[0-9]' AND IFNULL(( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') ),'') NOT GLOB '*/0/*' AND IFNULL(( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') ),'') NOT GLOB '*/0'),printf('%s/%02d/%02d',substr((( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') )),1,4),CAST(substr((( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') )),6) AS INTEGER),CAST(substr(substr((( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') )),6),instr(substr((( IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') )),6),'/')+1) AS INTEGER)),'') AS 要加療日S, IIf((IFNULL(( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') ),'') GLOB '[1-9][0-9][0-9][0-9]/*[0-9]/*[0-9]' AND IFNULL(( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') ),'') NOT GLOB '*/0/*' AND IFNULL(( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') ),'') NOT GLOB '*/0'),printf('%s/%02d/%02d',substr((( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') )),1,4),CAST(substr((( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') )),6) AS INTEGER),CAST(substr(substr((( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') )),6),instr(substr((( IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') )),6),'/')+1) AS INTEGER)),'') AS 要加療日E, IIf((IFNULL(( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) ),'') GLOB '[1-9][0-9][0-9][0-9]/*[0-9]/*[0-9]' AND IFNULL(( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) ),'') NOT GLOB '*/0/*' AND IFNULL(( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) ),'') NOT GLOB '*/0'),printf('%s/%02d/%02d',substr((( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) )),1,4),CAST(substr((( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) )),6) AS INTEGER),CAST(substr(substr((( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) )),6),instr(substr((( IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) )),6),'/')+1) AS INTEGER)),'') AS 前回交付日, IFNULL(([同意要加療期間_自（年）]+IIf((([M年号自].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_自（月）],'') || '/' || IFNULL([同意要加療期間_自（日）],'') AS [@同意自], IFNULL(([同意要加療期間_至（年）]+IIf((([M年号至].[開始西暦]) IS NULL),0,[M年号至].[開始西暦])),'') || '/' || IFNULL([同意要加療期間_至（月）],'') || '/' || IFNULL([同意要加療期間_至（日）],'') AS [@同意至], IIf(IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号自].[開始西暦])=0,'', IFNULL(([前回交付日（年）]+IIf((([M年号前].[開始西暦]) IS NULL),0,[M年号前].[開始西暦])),'') || '/' || IFNULL([前回交付日（月）],'') || '/01' ) AS [@前回交付] FROM ((((M_年号 AS M年号至 RIGHT JOIN (E_患者シート（傷病） AS E傷病 INNER JOIN E_患者シート AS E患者 ON E傷病.患者ID = E患者.患者ID) ON M年号至.年号名 = E傷病.[同意要加療期間_至（年号）]) LEFT JOIN M_年号 AS M年号自 ON E傷病.[同意要加療期間_自（年号）] = M年号自.年号名) INNER JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID) LEFT JOIN M_年号 AS M年号前 ON E報告書.前回交付日（年号） = M年号前.年号名) LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ;
CREATE VIEW [Q_要加療期間確認（施術日数）] AS SELECT E患者シート.患者ID, E患者シート.患者名, IFNULL(([生年月日（年）]+IIf((([M年号生].[開始西暦]) IS NULL),0,[M年号生].[開始西暦])),'') || '/' || IFNULL([生年月日（月）],'') || '/' || IFNULL([生年月日（日）],'') AS [@生年月日], E患者シート.機関ID, [A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31] AS 施術 FROM (E_患者シート AS E患者シート LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ) INNER JOIN Q_要加療期間確認（施術） ON E患者シート.患者ID = Q_要加療期間確認（施術）.患者ID WHERE ((([A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31])>0));

-- The saved queries the code uses but never creates (db-inventory.md §D), written from the
-- columns the code reads and the filters their names say. "The office" is M_管理.機関ID.
CREATE VIEW [Q_施術者] AS SELECT M管理.*, M機関.*, M機関.機関ID AS [@機関ID] FROM M_管理 AS M管理 LEFT JOIN M_機関 AS M機関 ON M管理.機関ID = M機関.機関ID;
CREATE VIEW [Q_M印刷設定] AS SELECT M印刷設定.保険者番号, IFNULL(M保険者番号.保険者名, M後期.保険者名 || '(' || M後期.市町村名 || ')') AS 保険者名, M印刷設定.施術者番号, M印刷設定.委任代理人, M印刷設定.支給申請総括票 FROM (M_印刷設定 AS M印刷設定 LEFT JOIN M_保険者番号 AS M保険者番号 ON M印刷設定.保険者番号 = M保険者番号.保険者番号) LEFT JOIN [M_保険者番号（後期高齢者）] AS M後期 ON M印刷設定.保険者番号 = M後期.保険者番号;
CREATE VIEW [Q_Z月次更新（年齢更新）] AS SELECT E患者.患者ID, E患者.[生年月日（年）] + IFNULL(M年号.開始西暦, 0) AS 年, E患者.[生年月日（月）] AS 月, E患者.[生年月日（日）] AS 日 FROM E_患者シート AS E患者 LEFT JOIN M_年号 AS M年号 ON E患者.[生年月日（年号）] = M年号.年号ｺｰﾄﾞ;
CREATE VIEW [Q_患者検索画面] AS SELECT E患者.*, E保険証.患者住所 AS 住所名 FROM E_患者シート AS E患者 LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID;
CREATE VIEW [Q_連続印刷（個別印刷）] AS SELECT E患者.患者ID, E患者.[ﾌﾘｶﾞﾅ], E患者.患者名, E患者.施術種別, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, E患者.[まる福種別], Mまる福.略称 AS まる福略称, Mまる福.種別名 AS まる福種別名, E保険証.保険者番号, E患者.[領収書（形式）], E患者.往療種別, IIf(M保険種別.保険種別ｺｰﾄﾞ IS NULL, '×', '') AS [@ﾚｾﾌﾟﾄ表面], IFNULL(E報告書.施術報告書交付FLG, 0) AS [@施術報告書交付FLG], IFNULL(M保険種別.[ﾚｾﾌﾟﾄ委任代理人], 0) AS [@ﾚｾﾌﾟﾄ委任代理人], IFNULL(M印刷設定.委任代理人, -1) AS [@委任代理人] FROM (((((E_患者シート AS E患者 INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID) LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) LEFT JOIN [E_患者シート（報告書）] AS E報告書 ON E患者.患者ID = E報告書.患者ID;
CREATE VIEW [Q_連続印刷（枚数確認）] AS SELECT E患者.患者ID, E患者.保険種別ｺｰﾄﾞ, E患者.[まる福種別], E患者.往療種別, IFNULL(E報告書.施術報告書交付FLG, 0) AS [@施術報告書交付FLG], IFNULL(Q施術.A1+Q施術.A2+Q施術.A3+Q施術.A4+Q施術.A5+Q施術.A6+Q施術.A7+Q施術.A8+Q施術.A9+Q施術.A10+Q施術.A11+Q施術.A12+Q施術.A13+Q施術.A14+Q施術.A15+Q施術.A16+Q施術.A17+Q施術.A18+Q施術.A19+Q施術.A20+Q施術.A21+Q施術.A22+Q施術.A23+Q施術.A24+Q施術.A25+Q施術.A26+Q施術.A27+Q施術.A28+Q施術.A29+Q施術.A30+Q施術.A31, 0) AS 施術 FROM ((E_患者シート AS E患者 INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID) LEFT JOIN [E_患者シート（報告書）] AS E報告書 ON E患者.患者ID = E報告書.患者ID) LEFT JOIN [Q_状態記入書・頻回確認（施術）] AS Q施術 ON E患者.患者ID = Q施術.患者ID WHERE E患者.連続発行FLG = 1;
CREATE VIEW [Q_連続印刷（枚数確認／状態記入書）] AS SELECT * FROM [Q_連続印刷（状態記入書）] WHERE 連続発行FLG = 1;
CREATE VIEW [Q_連続印刷（発行一覧表）] AS SELECT E保険証.保険者番号, E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.施術種別, M保険種別.法定FLG, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, E患者.続柄, Mまる福.略称 AS まる福, IFNULL(Q施術.A1+Q施術.A2+Q施術.A3+Q施術.A4+Q施術.A5+Q施術.A6+Q施術.A7+Q施術.A8+Q施術.A9+Q施術.A10+Q施術.A11+Q施術.A12+Q施術.A13+Q施術.A14+Q施術.A15+Q施術.A16+Q施術.A17+Q施術.A18+Q施術.A19+Q施術.A20+Q施術.A21+Q施術.A22+Q施術.A23+Q施術.A24+Q施術.A25+Q施術.A26+Q施術.A27+Q施術.A28+Q施術.A29+Q施術.A30+Q施術.A31, 0) AS 施術日数 FROM ((((E_患者シート AS E患者 INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID) LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN [Q_状態記入書・頻回確認（施術）] AS Q施術 ON E患者.患者ID = Q施術.患者ID WHERE E患者.連続発行FLG = 1 ORDER BY E患者.[ﾌﾘｶﾞﾅ], E患者.患者ID;
CREATE VIEW [Q_連続印刷（患者一覧表）] AS SELECT E保険証.保険者番号, E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.施術種別, M年号.年号名 AS [生年月日（年号名）], E患者.[生年月日（年）], E患者.[生年月日（月）], E患者.[生年月日（日）], M保険種別.法定FLG, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, E保険証.保険者名, E保険証.被保険者証記号, E保険証.被保険者証番号, E傷病.[発病年月日（年号）], E傷病.[発病年月日（年）], E傷病.[発病年月日（月）], E傷病.[発病年月日（日）], E傷病.[初療年月日（年号）], E傷病.[初療年月日（年）], E傷病.[初療年月日（月）], E傷病.[初療年月日（日）] FROM (((((E_患者シート AS E患者 INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID) LEFT JOIN M_年号 AS M年号 ON E患者.[生年月日（年号）] = M年号.年号ｺｰﾄﾞ) LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN [E_患者シート（傷病）] AS E傷病 ON E患者.患者ID = E傷病.患者ID) ORDER BY E患者.[ﾌﾘｶﾞﾅ], E患者.患者ID;
CREATE VIEW [Q_連続印刷（tblレセプト傷病）] AS SELECT E傷病.*, E患者.同意区別, IFNULL(E報告書.施術報告書交付FLG, 0) AS [@施術報告書交付FLG], E報告書.[前回交付日（年号）], E報告書.[前回交付日（年）], E報告書.[前回交付日（月）] FROM ([E_患者シート（傷病）] AS E傷病 LEFT JOIN E_患者シート AS E患者 ON E傷病.患者ID = E患者.患者ID) LEFT JOIN [E_患者シート（報告書）] AS E報告書 ON E傷病.患者ID = E報告書.患者ID;
CREATE VIEW [Q_連続印刷（連続印刷／領収書）] AS SELECT E患者.患者ID FROM E_患者シート AS E患者 INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID WHERE E患者.連続発行FLG = 1 ORDER BY E患者.[ﾌﾘｶﾞﾅ], E患者.患者ID;
CREATE VIEW [Q_連続印刷（連続印刷／その他）] AS SELECT E患者.患者ID FROM E_患者シート AS E患者 INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID WHERE E患者.連続発行FLG = 1 ORDER BY E患者.[ﾌﾘｶﾞﾅ], E患者.患者ID;

-- Master rows. No clinic and no patients: the user registers those.
-- M_管理: the month of setup/Exe/Z_Configuration.INI (202411); prices and distances as 010's Ver241001
-- (from 202410) and Ver220601 leave them. 県番号 20 = Nagano (Z_Version.INI PREFECTURE).
INSERT INTO [M_管理] VALUES('2024/11/01', 0, '', '', '20', 16, 16, 480, 0, 0, 9000000, 0.035);
-- M_年号: western year = 年 + 開始西暦 in every view (平成1 + 1988 = 1989), so 開始西暦 is the year
-- before each era's first; 現在FLG = 令和 only from 202001 (010 Ver201201). 使用FLG orders the eras of
-- 傷病シート's 発病/初療 dates newest first: the current era leads as in 現在FLG order (the default
-- index, which 初療 copies to 同意自年号).
INSERT INTO [M_年号] VALUES(1, '明治', 1867, 5, 0);
INSERT INTO [M_年号] VALUES(2, '大正', 1911, 4, 0);
INSERT INTO [M_年号] VALUES(3, '昭和', 1925, 3, 0);
INSERT INTO [M_年号] VALUES(4, '平成', 1988, 2, 0);
INSERT INTO [M_年号] VALUES(5, '令和', 2018, 1, 1);
-- M_保険種別: the codes and ﾚｾﾌﾟﾄ保種略称 010 sets (Ver241001; 総括表FLG 9 for code 10, Ver220601).
INSERT INTO [M_保険種別] VALUES(1, '後期高齢者', 0, 0, 1, 0, 0, 0, 0, '後高');
INSERT INTO [M_保険種別] VALUES(2, '国民健康保険', 0, 0, 2, 0, 0, 0, 0, '国保');
INSERT INTO [M_保険種別] VALUES(3, '退職者医療', 0, 0, 2, 0, 0, 0, 0, '退職');
INSERT INTO [M_保険種別] VALUES(5, '社会保険', 0, 0, 3, 0, 0, 0, 0, '社保');
INSERT INTO [M_保険種別] VALUES(6, '組合健保', 0, 0, 3, 0, 0, 0, 0, '組合');
INSERT INTO [M_保険種別] VALUES(7, '共済組合', 0, 0, 3, 0, 0, 0, 0, '共済');
INSERT INTO [M_保険種別] VALUES(10, '生活保護', 1, 0, 4, 9, 0, 0, 0, NULL);
INSERT INTO [M_まる福] VALUES(0, 'なし', '', 0);
INSERT INTO [M_まる福] VALUES(1, '障がい者', '障', 0);
INSERT INTO [M_まる福] VALUES(2, 'ひとり親家庭', '親', 0);
INSERT INTO [M_まる福] VALUES(3, '乳幼児・子ども', '子', 0);
INSERT INTO [M_まる福] VALUES(4, '高齢者', '老', 0);
INSERT INTO [M_傷病] VALUES(1, '神経痛');
INSERT INTO [M_傷病] VALUES(2, 'リウマチ');
INSERT INTO [M_傷病] VALUES(3, '頸腕症候群');
INSERT INTO [M_傷病] VALUES(4, '五十肩');
INSERT INTO [M_傷病] VALUES(5, '腰痛症');
INSERT INTO [M_傷病] VALUES(6, '頸椎捻挫後遺症');
INSERT INTO [M_続柄] VALUES(1, '本人');
INSERT INTO [M_続柄] VALUES(2, '妻');
INSERT INTO [M_続柄] VALUES(3, '夫');
INSERT INTO [M_続柄] VALUES(4, '子');
INSERT INTO [M_続柄] VALUES(5, '父');
INSERT INTO [M_続柄] VALUES(6, '母');
INSERT INTO [M_続柄] VALUES(7, 'その他');
-- M_鍼灸施術 as 010 Ver241001 rewrites it.
INSERT INTO [M_鍼灸施術] VALUES(1, '鍼');
INSERT INTO [M_鍼灸施術] VALUES(2, '灸');
INSERT INTO [M_鍼灸施術] VALUES(3, '鍼・灸');
-- Fee tables: the price set 010 Ver241001 inserts for months from 202410.
INSERT INTO [M_マッサージ料金] VALUES(0, 1, 0, 180, 300, 450, 2750, 1600, 910, 600, 470);
INSERT INTO [M_マッサージ料金] VALUES(0, 2, 0, 180, 300, 900, 3200, 2050, 1360, 1050, 470);
INSERT INTO [M_マッサージ料金] VALUES(0, 3, 0, 180, 300, 1350, 3650, 2500, 1810, 1500, 470);
INSERT INTO [M_マッサージ料金] VALUES(0, 4, 0, 180, 300, 1800, 4100, 2950, 2260, 1950, 470);
INSERT INTO [M_マッサージ料金] VALUES(0, 5, 0, 180, 300, 2250, 4550, 3400, 2710, 2400, 470);
INSERT INTO [M_マッサージ料金] VALUES(1, 1, 0, 205, 553, 3000, 5760, 4380, 3550, 3180, 470);
INSERT INTO [M_マッサージ料金] VALUES(1, 2, 0, 205, 553, 3000, 5760, 4380, 3550, 3180, 470);
INSERT INTO [M_マッサージ料金] VALUES(1, 3, 0, 205, 553, 3000, 5760, 4380, 3550, 3180, 470);
INSERT INTO [M_マッサージ料金] VALUES(1, 4, 0, 205, 553, 3000, 5760, 4380, 3550, 3180, 470);
INSERT INTO [M_マッサージ料金] VALUES(1, 5, 0, 205, 553, 3000, 5760, 4380, 3550, 3180, 470);
INSERT INTO [M_鍼灸料金] VALUES(0, 1, 1950, 1610, 3910, 2760, 2070, 1760, 100);
INSERT INTO [M_鍼灸料金] VALUES(0, 2, 2230, 1770, 4070, 2920, 2230, 1920, 100);
INSERT INTO [M_鍼灸料金] VALUES(1, 1, 3150, 3000, 5760, 4380, 3550, 3180, 553);
INSERT INTO [M_鍼灸料金] VALUES(1, 2, 3350, 4230, 6990, 5610, 4780, 4410, 553);
INSERT INTO [M_往療料金] VALUES(0, 1, 0.1, 4.0, 2300, 250);
INSERT INTO [M_往療料金] VALUES(0, 2, 4.1, 16.0, 2300, 250);
INSERT INTO [M_往療料金] VALUES(1, 1, 0.1, 4.0, 2760, 300);
INSERT INTO [M_往療料金] VALUES(1, 2, 4.1, 16.0, 2760, 300);
-- M_変形徒手料金 as the newest steps set it (Ver220601, Ver210301).
INSERT INTO [M_変形徒手料金] VALUES(0, 1, 450, 0);
INSERT INTO [M_変形徒手料金] VALUES(0, 2, 900, 0);
INSERT INTO [M_変形徒手料金] VALUES(0, 3, 1350, 0);
INSERT INTO [M_変形徒手料金] VALUES(0, 4, 1800, 0);
INSERT INTO [M_変形徒手料金] VALUES(1, 1, 450, 0);
INSERT INTO [M_変形徒手料金] VALUES(1, 2, 900, 0);
INSERT INTO [M_変形徒手料金] VALUES(1, 3, 1350, 0);
INSERT INTO [M_変形徒手料金] VALUES(1, 4, 1800, 0);
