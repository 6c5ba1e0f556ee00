' Sets up the continuous-print form: once it is first shown, it loads the single practitioner and
' settings row from Q_施術者 into shared M-prefixed fields, reads layout and rounding options through
' 余白設定読込, and then works out how many sheets each print category would produce. 印刷枚数 only ever
' enables check boxes and count labels. Its callers must therefore start from a disabled state,
' which the designer gives on first show and Btn_連続発行FLG_Click restores by hand. Every database
' step shares one Cmd and one Rdr, so each reader must be closed before the next command runs.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 連続印刷
	Inherits System.Windows.Forms.Form

	Private Sub MyBase_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
		System.Windows.Forms.Application.DoEvents()

		Cmd.CommandText = "SELECT * FROM [Q_施術者]"
		Rdr = Cmd.ExecuteReader

		' Without a master row the application cannot run, so it closes the form and then ends the
		' whole process with End.
		If Rdr.HasRows = False Then
			Rdr.Close()
			ToolStripStatusLabel.Text = ""
			MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。",
							"エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.Close()
			End
		End If

		Rdr.Read()
		'2023/10/24
		M月度 = Date.Parse(CStr(Rdr.Item("月度"))).ToString("yyyy/MM/dd")

		'３分割
		M会社名1 = Rdr.Item("会社名1").ToString
		M会社名2 = Rdr.Item("会社名2").ToString
		'20230420
		M最大距離 = CDec(Rdr!最大距離)

		'2023/09/01
		lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"

		' An empty @機関ID skips every practitioner field below, so those fields keep whatever
		' values they already held and the label asks the user to check the practitioner.
		If String.IsNullOrEmpty(Rdr.Item("@機関ID").ToString) Then
			lbl_施術者名.Text = "？？施術者を確認して下さい"
		Else
			lbl_施術者名.Text = Rdr.Item("施術者名").ToString

			M機関ID = CInt(Rdr.Item("@機関ID"))
			M機関CD_鍼 = Rdr.Item("機関ｺｰﾄﾞ（鍼灸）").ToString
			M機関CD_マ = Rdr.Item("機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）").ToString
			M登録記号番号 = Rdr.Item("登録記号番号").ToString
			M施術者登録番号 = Rdr.Item("施術者登録番号").ToString
			M免許番号_鍼 = Rdr.Item("免許番号（鍼）").ToString
			M免許番号_灸 = Rdr.Item("免許番号（灸）").ToString
			M免許番号_マ = Rdr.Item("免許番号（マ）").ToString

			M施術所名 = Rdr.Item("施術所名").ToString
			M施術者名 = Rdr.Item("施術者名").ToString
			M施術所郵便番号 = Rdr.Item("郵便番号").ToString
			M施術所住所 = Rdr.Item("所在地").ToString
			M施術所電話番号 = Rdr.Item("電話番号").ToString
			M施術所FAX番号 = Rdr.Item("FAX番号").ToString

			M保健所登録区分 = CInt(Rdr.Item("保健所登録区分"))
			M県番号 = Rdr.Item("県番号").ToString
			M預金種別 = CInt(Rdr.Item("預金種別"))
			M金融機関名 = Rdr.Item("金融機関名").ToString
			M金融機関種別 = CInt(Rdr.Item("金融機関種別"))
			M金融機関CD = Rdr.Item("金融機関ｺｰﾄﾞ").ToString
			M支店名 = Rdr.Item("支店名").ToString
			M支店種別 = CInt(Rdr.Item("支店種別"))
			M支店CD = Rdr.Item("支店ｺｰﾄﾞ").ToString
			M口座番号 = Rdr.Item("口座番号").ToString
			M口座名義人 = Rdr.Item("口座名義人").ToString
			M口座名義金額ｶﾅ = Rdr.Item("口座名義人ﾌﾘｶﾞﾅ").ToString

			' When 委任人FLG is 1, the delegate is the practitioner, so the practitioner's own name,
			' postcode and address are copied in place of the 委任人 columns.
			If Rdr.Item("委任人FLG") = 1 Then
				M委任人名 = Rdr.Item("施術者名").ToString
				M委任人郵便番号 = Rdr.Item("郵便番号").ToString
				M委任人住所 = Rdr.Item("所在地").ToString
			Else
				M委任人名 = Rdr.Item("委任人名").ToString
				M委任人郵便番号 = Rdr.Item("委任人郵便番号").ToString
				M委任人住所 = Rdr.Item("委任人住所").ToString
			End If

			M代理人名 = Rdr.Item("代理人名").ToString
			M代理人郵便番号 = Rdr.Item("代理人郵便番号").ToString
			M代理人住所 = Rdr.Item("代理人住所").ToString

			M代理人預金種別 = CInt(Rdr.Item("代理人預金種別"))
			M代理人金融機関名 = Rdr.Item("代理人金融機関名").ToString
			M代理人金融機関種別 = CInt(Rdr.Item("代理人金融機関種別"))
			M代理人金融機関CD = Rdr.Item("代理人金融機関ｺｰﾄﾞ").ToString
			M代理人支店名 = Rdr.Item("代理人支店名").ToString
			M代理人支店種別 = CInt(Rdr.Item("代理人支店種別"))
			M代理人支店CD = Rdr.Item("代理人支店ｺｰﾄﾞ").ToString
			M代理人口座番号 = Rdr.Item("代理人口座番号").ToString
			M代理人口座名義人 = Rdr.Item("代理人口座名義人").ToString
			M代理人口座名義金額ｶﾅ = Rdr.Item("代理人口座名義人ﾌﾘｶﾞﾅ").ToString

			'※1-3005：県外・機関追加 の場合、県外の機関コード２個を保持 (施術年月の月度適用)
			M機関県外_県番号1 = Rdr.Item("県外_機関県番号1").ToString
			M機関県外_県番号2 = Rdr.Item("県外_機関県番号2").ToString
			M機関県外_機関CD1 = Rdr.Item("県外_機関ｺｰﾄﾞ1").ToString
			M機関県外_機関CD2 = Rdr.Item("県外_機関ｺｰﾄﾞ2").ToString

			Z_往療基準距離 = CInt(Rdr.Item("往療基準距離")) '20231214

			'2023/08/18
			M従事施術者名(0) = Rdr.Item("施術者名").ToString
			' Slot 0 already holds the practitioner, so slot k is filled from column 従事施術者名k, for
			' k from 1 up to the array's last index.
			For k As Integer = 1 To M従事施術者名.Length - 1
				M従事施術者名(k) = Rdr.Item("従事施術者名" & k.ToString).ToString
			Next

			T_施術報告書交付料 = CDec(Rdr("施術報告書交付料"))
			M福祉医療申請FLG = CInt(Rdr!福祉医療申請FLG)

		End If

		Rdr.Close()

		' Only values 1 and 2 pick a radio button; any other value leaves the designer's default
		' selection in place.
		Dim z_印刷様式 As Integer = 余白設定読込("印刷様式", "PATTERN", 0)

		'2023/09/11
		If z_印刷様式 = 1 Then
			rbtn_データ.Checked = True
		ElseIf z_印刷様式 = 2 Then
			rbtn_施術.Checked = True
		End If

		'2024/06/12
		wレセプト様式 = 余白設定読込("レセプト様式", "TYPE", 0)

		If wレセプト様式 = 0 Then
			lbl_連続印刷見出.Text += "                  【旧様式】"
			Btn_レセプト.Text += " 【旧様式】"
			Btn_福祉医療.Text += " 【旧様式】"
			Btn_様式用紙.Text += vbCrLf & " 【旧様式】"
			Btn_様式用紙連続.Text += vbCrLf & "【旧様式】"

			Btn_様式用紙.Font = New System.Drawing.Font(Btn_様式用紙.Font.Name, 12, FontStyle.Bold)
			' The new font takes its name from Btn_様式用紙, not from Btn_様式用紙連続 itself.
			Btn_様式用紙連続.Font = New System.Drawing.Font(Btn_様式用紙.Font.Name, 12, FontStyle.Bold)
		End If

		'2024/04/10 旧様式
		If M月度 <= "2024/09/01" AndAlso wレセプト様式 <> 0 Then
			Btn_レセプト.Text += "【旧様式】"
			Btn_福祉医療.Text += " 【旧様式】"
			lbl_連続印刷見出.Text += "                  【旧様式】"
		End If

		If M月度 <= "2024/09/01" Then
			Btn_様式用紙連続.Enabled = False
		End If

		'ちょっと分かりづらし 0=フリカナ順  1=保険種別順
		If 余白設定読込("連続印刷順", "SORT", 0) = 0 Then
			lbl_印刷順1.Text = "（フリガナ順）"
			lbl_印刷順2.Text = "（フリガナ順）"
		Else
			Z連続印刷順 = 1
			lbl_印刷順1.Text = "（保険種別順）"
			lbl_印刷順2.Text = "（保険種別順）"
		End If

		'2025/03/12 管理マスタより読込 申請・委任・施術欄
		Mh申請欄氏名FLG = 余白設定読込("申請欄", "NAME", 0)
		Mh委任欄氏名FLG = 余白設定読込("委任欄", "NAME", 0)
		Mh施術欄氏名FLG = 余白設定読込("施術欄", "NAME", 0)
		' A negative reading is treated as unset: the practitioner column defaults to 1, and each
		' まる福 flag below falls back to its matching general flag.
		If Mh施術欄氏名FLG < 0 Then Mh施術欄氏名FLG = 1

		Mf申請欄氏名FLG = 余白設定読込("まる福申請欄", "NAME", 0)
		Mf委任欄氏名FLG = 余白設定読込("まる福委任欄", "NAME", 0)
		Mf施術欄氏名FLG = 余白設定読込("まる福施術欄", "NAME", 0)

		If Mf申請欄氏名FLG < 0 Then Mf申請欄氏名FLG = Mh申請欄氏名FLG
		If Mf委任欄氏名FLG < 0 Then Mf委任欄氏名FLG = Mh委任欄氏名FLG
		If Mf施術欄氏名FLG < 0 Then Mf施術欄氏名FLG = Mh施術欄氏名FLG

		'端数処理設定 連続印刷時

		ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
		System.Windows.Forms.Application.DoEvents()

		Dim z_保険端数処理設定 As Double

		'保険請求基準
		z_保険端数処理設定 = 余白設定読込("保険請求端数処理", "DAY", 0)
		' Only values above -1 are taken, so an unset entry keeps the existing Z_保険端数処理_日 and
		' Z_保険端数処理_月 values.
		If z_保険端数処理設定 > -1 Then
			Z_保険端数処理_日 = CInt(z_保険端数処理設定)
		End If

		z_保険端数処理設定 = 余白設定読込("保険請求端数処理", "MONTH", 0)
		If z_保険端数処理設定 > -1 Then
			Z_保険端数処理_月 = CInt(z_保険端数処理設定)
		End If

		ToolStripStatusLabel.Text = " 患者情報 取得中...しばらくお待ち下さい"
		System.Windows.Forms.Application.DoEvents()

		Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（個別印刷）]"
		Dim z件数 As Integer = CInt(Cmd.ExecuteScalar())
		' The scroll bar's maximum is the patient count, and the handler is called directly so the
		' first record is shown when at least one patient exists.
		HScrollBar.Maximum = z件数
		If Not z件数 = 0 Then
			HScrollBar_ValueChanged(HScrollBar, Nothing)
		End If

		'2024/09/04
		If M月度 > "2024/09/01" Then
			Chk_往療内訳表.Enabled = False
			lbl_枚数_往療内訳表.Enabled = False
			Btn_往療内訳表.Enabled = False

			Chk_往療内訳表.Font = New Font(Chk_往療内訳表.Font, FontStyle.Strikeout)
			lbl_枚数_往療内訳表.Font = New Font(lbl_枚数_往療内訳表.Font, FontStyle.Strikeout)
			Btn_往療内訳表.Font = New Font(Btn_往療内訳表.Font, FontStyle.Strikeout)
		End If

		ToolStripStatusLabel.Text = " 印刷枚数 確認中...しばらくお待ち下さい"
		System.Windows.Forms.Application.DoEvents()

		印刷枚数()

		ToolStripStatusLabel.Text = ""

	End Sub

#Region "キー入力処理"
	Private Sub MyBase_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Select Case e.KeyCode    'Enter,F1,上下左右
			Case 13    'Enter
				' In the patient-ID box, Enter is left for that control to handle; everywhere else
				' it is consumed and moves focus forward, wrapping past the last control.
				If Me.ActiveControl Is txt_患者ID Then

				Else
					e.Handled = True
					Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
				End If

			Case 112    'F1
				Btn_検索.PerformClick()

			Case 27    'ESC
				Btn_ESC.PerformClick()
		End Select
	End Sub
#End Region

	Private Sub MyBase_Frm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		If Cmd IsNot Nothing Then Cmd.Dispose()
		If Cnn IsNot Nothing Then
			Cnn.Close()
			Cnn.Dispose()
		End If
		Me.Dispose()
	End Sub

	Private Sub Btn_ESC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Each query below checks its count before enabling a check box and count label, so a category
	''' with zero sheets keeps its previous disabled state.
	''' </summary>
	Private Sub 印刷枚数()
		Dim z施術録 As Integer

		Dim z_初療年月日 As Date
		Dim z_施術年月 As Date

		Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（枚数確認）]"
		Rdr = Cmd.ExecuteReader

		If Rdr.HasRows = True Then
			Rdr.Read()
			If Rdr.Item("件数") > 0 Then

				Chk_施術録表.Enabled = True
				Chk_施術録裏.Enabled = True

				lbl_枚数_施術録表.Enabled = True
				lbl_枚数_施術録裏.Enabled = True

				lbl_枚数_施術録表.Text = Rdr.Item("件数").ToString & "枚"
				lbl_枚数_施術録裏.Text = Rdr.Item("件数").ToString & "枚"

				Chk_一部負担金明細書.Enabled = True
				lbl_枚数_一部負担金明細書.Enabled = True
				lbl_枚数_一部負担金明細書.Text = Rdr.Item("件数").ToString & "枚"

			End If

		End If
		Rdr.Close()

		'2024/04/10
		Cmd.CommandText = "SELECT 保険種別ｺｰﾄﾞ,COUNT(患者ID) AS 件数 FROM [Q_連続印刷（枚数確認）] GROUP BY 保険種別ｺｰﾄﾞ"
		Rdr = Cmd.ExecuteReader
		' Each insurance type code returns one grouped row, so each matching check box is enabled
		' once, with that type's count; codes not listed here are ignored.
		While Rdr.Read = True
			Select Case Rdr.Item("保険種別ｺｰﾄﾞ").ToString
				'保険種別ｺｰﾄﾞは同一患者は１つ。
				Case "1"    '後期高齢
					Chk_後高.Enabled = True
					lbl_枚数_後高.Enabled = True

					lbl_枚数_後高.Text = Rdr.Item("件数").ToString & "枚"
				Case "2"    '国保
					Chk_国保.Enabled = True
					lbl_枚数_国保.Enabled = True
					lbl_枚数_国保.Text = Rdr.Item("件数").ToString & "枚"
				Case "3"    '退職者
					Chk_退職者.Enabled = True
					lbl_枚数_退職者.Enabled = True
					lbl_枚数_退職者.Text = Rdr.Item("件数").ToString & "枚"
				Case "5"    '協会健保
					Chk_協会.Enabled = True
					lbl_枚数_協会.Enabled = True
					lbl_枚数_協会.Text = Rdr.Item("件数").ToString & "枚"
				Case "6"    '組合健保
					Chk_組合.Enabled = True
					lbl_枚数_組合.Enabled = True
					lbl_枚数_組合.Text = Rdr.Item("件数").ToString & "枚"
				Case "7"    '共済
					Chk_共済.Enabled = True
					lbl_枚数_共済.Enabled = True
					lbl_枚数_共済.Text = Rdr.Item("件数").ToString & "枚"
			End Select
		End While
		Rdr.Close()

		'2023/09/11
		If M福祉医療申請FLG = 1 Then

			Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（枚数確認）] WHERE (まる福種別>0)"
			Rdr = Cmd.ExecuteReader

			If Rdr.HasRows = True Then
				Rdr.Read()
				If Rdr.Item("件数") > 0 Then
					Chk_福祉医療.Enabled = True
					lbl_枚数_福祉医療.Enabled = True
					lbl_枚数_福祉医療.Text = Rdr.Item("件数").ToString & "枚"
				End If
			End If
			Rdr.Close()
		End If

		Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（枚数確認）] WHERE (@施術報告書交付FLG=1)"
		Rdr = Cmd.ExecuteReader
		If Rdr.HasRows = True Then
			Rdr.Read()
			If Rdr.Item("件数") > 0 Then

				Chk_施術報告書.Enabled = True
				lbl_枚数_施術報告書.Enabled = True
				lbl_枚数_施術報告書.Text = Rdr.Item("件数").ToString & "枚"

			End If

		End If
		Rdr.Close()

		'2024/09/04
		If M月度 <= "2024/09/01" Then
			Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（枚数確認）] WHERE (往療種別=1) AND (施術>0)"
			Rdr = Cmd.ExecuteReader

			If Rdr.HasRows = True Then
				Rdr.Read()
				If Rdr.Item("件数") > 0 Then
					Chk_往療内訳表.Enabled = True
					lbl_枚数_往療内訳表.Enabled = True
					lbl_枚数_往療内訳表.Text = Rdr.Item("件数").ToString & "枚"
				End If
			End If
			Rdr.Close()
		End If

		' Together these give the same month one year earlier. For month M, z_施術年月 is the 1st of M
		' twelve months back, and z_初療年月日 is the 1st of M eleven months back minus one day, which
		' is the last day of that earlier month.
		z_施術年月 = Date.Parse(M月度).AddYears(-1)
		z_初療年月日 = Date.Parse(M月度).AddMonths(-11)
		z_初療年月日 = z_初療年月日.AddDays(-1)
		z施術録 = 0
		' Patients whose first treatment came before that month qualify when the sum of the daily
		' columns A1 to A31 is at least 16.
		Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（枚数確認／状態記入書）] WHERE (初療年月日<#" & z_施術年月 & "#) AND (A1+A2+A3+A4+A5+A6+A7+A8+A9+" &
						"A10+A11+A12+A13+A14+A15+A16+A17+A18+A19+A20+A21+A22+A23+A24+A25+A26+A27+A28+A29+A30+A31)>=16"

		Integer.TryParse(Convert.ToString(Cmd.ExecuteScalar), z施術録)

		' Patients who first came during that month are checked row by row, because only the days
		' from 初療日 onward should count.
		Cmd.CommandText = "SELECT * FROM [Q_連続印刷（枚数確認／状態記入書）] WHERE (初療年月日 BETWEEN #" & z_施術年月 & "# AND #" & z_初療年月日 & "#)"

		Rdr = Cmd.ExecuteReader

		While Rdr.Read = True
			Dim z日数 As Integer = 0
			' Days with a positive A value are counted from 初療日 to 31. For example, with 初療日 = 10
			' and treatment on 16 of the days from 10 to 31, the patient adds one sheet.
			For ib As Integer = Rdr.Item("初療日") To 31
				If Rdr.Item("A" & ib.ToString) > 0 Then
					z日数 += 1
				End If
			Next

			If z日数 >= 16 Then
				z施術録 += 1
			End If
		End While
		Rdr.Close()

		If z施術録 > 0 Then
			Chk_状態記入書.Enabled = True
			lbl_枚数_状態記入書.Enabled = True
			lbl_枚数_状態記入書.Text = z施術録 & "枚"
		End If

	End Sub

	'
	'ドットインパクトプリンタ(レセプト)用の余白設定
	'
	Private Sub 余白設定(ByVal z余白名 As String)
		' All four margins are reset to 0 first, so a read failure leaves this margin and every
		' later one at 0. For example, a failed LEFTMARGIN read keeps the top margin but leaves
		' left, bottom and right at 0.
		Dim z As Double = 0

		w上余白 = 0
		w左余白 = 0
		w下余白 = 0
		w右余白 = 0

		' INIファイルから設定読込
		' 上余白
		z = 余白設定読込(z余白名, "TOPMARGIN", 0)

		' A result of -1 from 余白設定読込 is treated as a failed read; the user is told which key
		' failed, and the remaining margins are not read.
		If z = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)",
							"余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		Else
			w上余白 = z
		End If

		' 左余白
		z = 余白設定読込(z余白名, "LEFTMARGIN", 0)


		If z = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)",
							"余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		Else
			w左余白 = z
		End If
		' 下余白
		z = 余白設定読込(z余白名, "BOTTOMMARGIN", 0)

		If z = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)",
							"余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		Else
			w下余白 = z
		End If
		' 右余白
		z = 余白設定読込(z余白名, "RIGHTMARGIN", 0)

		If z = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)",
							"余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		Else
			w右余白 = z
		End If

	End Sub

	Private Sub Btn_連続発行FLG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_連続発行FLG.Click
		Using Frm As New 連続印刷設定Dialog
			Frm.ShowDialog(Me)
			Frm.Dispose()
		End Using

		System.Windows.Forms.Application.DoEvents()

		' The settings dialog may change which patients qualify. Every label and check box is
		' reset to disabled, unchecked and zero because 印刷枚数 can only enable them and never turns
		' a category back off.
		lbl_枚数_施術録表.Enabled = False
		lbl_枚数_施術録表.Text = "0枚"
		lbl_枚数_施術録裏.Enabled = False
		lbl_枚数_施術録裏.Text = "0枚"

		lbl_枚数_施術報告書.Enabled = False
		lbl_枚数_施術報告書.Text = "0枚"

		lbl_枚数_往療内訳表.Enabled = False
		lbl_枚数_往療内訳表.Text = "0枚"

		lbl_枚数_状態記入書.Enabled = False
		lbl_枚数_状態記入書.Text = "0枚"

		lbl_枚数_一部負担金明細書.Enabled = False
		lbl_枚数_一部負担金明細書.Text = "0枚"

		lbl_枚数_後高.Enabled = False
		lbl_枚数_後高.Text = "0枚"

		lbl_枚数_国保.Enabled = False
		lbl_枚数_国保.Text = "0枚"

		lbl_枚数_退職者.Enabled = False
		lbl_枚数_退職者.Text = "0枚"

		lbl_枚数_協会.Enabled = False
		lbl_枚数_協会.Text = "0枚"

		lbl_枚数_組合.Enabled = False
		lbl_枚数_組合.Text = "0枚"

		lbl_枚数_共済.Enabled = False
		lbl_枚数_共済.Text = "0枚"

		lbl_枚数_福祉医療.Enabled = False
		lbl_枚数_福祉医療.Text = "0枚"

		Chk_施術録表.Checked = False
		Chk_施術録表.Enabled = False
		Chk_施術録裏.Checked = False
		Chk_施術録裏.Enabled = False

		Chk_後高.Checked = False
		Chk_後高.Enabled = False
		Chk_国保.Checked = False
		Chk_国保.Enabled = False
		Chk_退職者.Checked = False
		Chk_退職者.Enabled = False
		Chk_協会.Checked = False
		Chk_協会.Enabled = False
		Chk_組合.Checked = False
		Chk_組合.Enabled = False
		Chk_共済.Checked = False
		Chk_共済.Enabled = False
		Chk_福祉医療.Checked = False
		Chk_福祉医療.Enabled = False

		Chk_施術報告書.Checked = False
		Chk_施術報告書.Enabled = False

		Chk_往療内訳表.Checked = False
		Chk_往療内訳表.Enabled = False

		Chk_状態記入書.Checked = False
		Chk_状態記入書.Enabled = False
		Chk_一部負担金明細書.Checked = False
		Chk_一部負担金明細書.Enabled = False

		印刷枚数()

	End Sub
End Class
