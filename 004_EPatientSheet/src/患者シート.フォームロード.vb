' Startup for the patient sheet form. It sets default control states and rescales the body-figure
' shapes for DPI. It then shows the form, reads the data-source name from the INI file and opens
' two OleDb connections, one for data and one for postal codes. From the first row of Q_施術者 it
' fills the shared M… practitioner, bank, delegate and agent fields, then reads rounding settings,
' pre-shows four other sheets invisibly and wires shared event handlers. A failure getting the
' path, reading the INI, opening a connection or finding master rows shows a message and ends the
' process; handlers are attached last, so the defaults set first raise none of them.
Imports System.Text
Imports System.Globalization

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

#Region "フォームロード"
    Private Sub 患者シート_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'ラジオボタン、チェックボックス・・・の初期化
        Opt_男性.Checked = True
        ' These default choices are made before any handler is attached at the end of Load, so
        ' setting them does not run Check_CheckedChanged.
        Opt_高齢負担1割.Checked = True
        Opt_鍼灸.Checked = True
        Opt_自己負担なし.Checked = True
        Opt_往療なし.Checked = True

        ' Both labels stay blank until the master row fills them; if @機関ID is empty only the
        ' practitioner label gets warning text.
        lbl_当月度.Text = "" : lbl_施術者名.Text = ""

        '****世帯主である本人を削除****
        If M世帯主本人FLG = 9 Then Chk_世帯主でない本人.Visible = False

        '****再請求****
        If Mまる福償還払FLG = 9 Then
            ' When Mまる福償還払FLG is 9 the checkbox and its caption label are hidden together, so
            ' neither shows alone.
            Chk_自己負担償還払FLG.Visible = False
            lbl_自己負担償還払.Visible = False
        End If

        'DPIで拡大するコントロールの位置を直接指定
        With Me.AutoScaleDimensions
            ' The rate is the AutoScaleDimensions height over 96: at 144 it is 1.5 and a shape at
            ' (100, 40) moves to (150, 60); at 96 the rate is 1 and nothing moves. All fourteen
            ' shapes below are scaled the same way.
            Dim rate As Decimal = CDec(.Height / 96)
            Shape_前右腕.Location = New Point(CInt(Shape_前右腕.Location.X * rate), _
                                       CInt(Shape_前右腕.Location.Y * rate))
            Shape_前右足.Location = New Point(CInt(Shape_前右足.Location.X * rate), _
                                       CInt(Shape_前右足.Location.Y * rate))
            Shape_前体幹.Location = New Point(CInt(Shape_前体幹.Location.X * rate), _
                                       CInt(Shape_前体幹.Location.Y * rate))
            Shape_前左腕.Location = New Point(CInt(Shape_前左腕.Location.X * rate), _
                                       CInt(Shape_前左腕.Location.Y * rate))
            Shape_前左足.Location = New Point(CInt(Shape_前左足.Location.X * rate), _
                                       CInt(Shape_前左足.Location.Y * rate))
            Shape_後左肩.Location = New Point(CInt(Shape_後左肩.Location.X * rate), _
                                       CInt(Shape_後左肩.Location.Y * rate))
            Shape_後左腕.Location = New Point(CInt(Shape_後左腕.Location.X * rate), _
                                       CInt(Shape_後左腕.Location.Y * rate))
            Shape_後左足.Location = New Point(CInt(Shape_後左足.Location.X * rate), _
                                       CInt(Shape_後左足.Location.Y * rate))
            Shape_後首.Location = New Point(CInt(Shape_後首.Location.X * rate), _
                                       CInt(Shape_後首.Location.Y * rate))
            Shape_後体幹.Location = New Point(CInt(Shape_後体幹.Location.X * rate), _
                                       CInt(Shape_後体幹.Location.Y * rate))
            Shape_後腰.Location = New Point(CInt(Shape_後腰.Location.X * rate), _
                                       CInt(Shape_後腰.Location.Y * rate))
            Shape_後右肩.Location = New Point(CInt(Shape_後右肩.Location.X * rate), _
                                       CInt(Shape_後右肩.Location.Y * rate))
            Shape_後右腕.Location = New Point(CInt(Shape_後右腕.Location.X * rate), _
                                       CInt(Shape_後右腕.Location.Y * rate))
            Shape_後右足.Location = New Point(CInt(Shape_後右足.Location.X * rate), _
                                       CInt(Shape_後右足.Location.Y * rate))
        End With

        'Visual系統ではプログラムからコントロールの色を変えた場合
        'ユーザがWindowsのコントロールパネルのVisual系統の設定を変更していると
        'プログラムの指定が無効になる。そのための対策
        If SystemInformation.HighContrast Then
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        ' Showing the form before the slow database work lets each status text below be painted;
        ' the DoEvents calls after each status change force that repaint.
        MyBase.Show()

        '======================================================
        'CPU負担を軽くするため、フォームを表示してから
        'スプラッシュスクリーンに切り替える（速度も早くなる）
        'この間に通常の操作も可能になる（たぶん）
        '------------------------------------------------------
        Application.DoEvents()

        ' The "ggy" format used for the month label only yields era name and era year once CI_jaJP
        ' uses the Japanese calendar, so this must run before that label is built.
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar

        'アプリケーションパス取得
        If GetAppPath() = -1 Then '頭初にアプリケーションパスを取得する
            ' End stops the whole process at once, so nothing after this runs when the path cannot
            ' be found.
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        'INIファイルは環境文字を取得
        ToolStripStatusLabel.Text = " INIファイル（DATASOURCE） 読み込み中..."
        Application.DoEvents()

        Dim str As New StringBuilder
        ' Capacity is passed as the buffer size, so a NAME value longer than nine characters comes
        ' back cut short; a missing key returns the empty default and takes the failure branch
        ' below.
        str.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", str, str.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(str.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        ' DS names a folder under DATA_Path: a NAME of Shop1 opens DATA_Path & "Shop1\Data.dat".
        Dim DS As String = str.ToString

        '**************************************************************************
        '２つ目のデータベースを開き、マスタの内容を取得する
        '
        '　Cnn データ入力用　Open
        '　CnnZ　郵便番号用　Open
        '**************************************************************************
        ToolStripStatusLabel.Text = " データベース接続中...しばらくお待ち下さい"
        Application.DoEvents()

        Try
            ' Cnn and Cmd are shared fields; the master query below and other methods reuse this
            ' one command on the data database.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & DS & _
                "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand

            ToolStripStatusLabel.Text = " 郵便番号データベース接続中...しばらくお待ち下さい"
            Application.DoEvents()

            ' CnnZ and CmdZ are kept open for postal-code lookups made elsewhere on the form.
            CnnZ = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & ZIP_Path & _
                ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            CnnZ.Open()
            CmdZ = CnnZ.CreateCommand

        Catch ex As Exception
            ' An exception from either open lands here, so even if the data database opened, a
            ' failed postal-code open still ends the process.
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & _
                   "（" & ex.Message & "）", _
                   "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
            Exit Sub
        End Try

        ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()

        '管理マスタの施術者もロードしておく
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        ' Only the first row of Q_施術者 is read; an empty result is treated as a broken master and
        ' ends the process.
        Rdr = Cmd.ExecuteReader
        If Not Rdr.HasRows Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        Rdr.Read()

        ' 月度 is stored as a yyyy/MM/dd string and parsed again for the label, which reads "[
        ' era+year年month月分 ]" with the month as a plain number such as 4, not 04.
        M月度 = DateTime.Parse(CStr(Rdr("月度"))).ToString("yyyy/MM/dd")
        M最大距離 = CDec(Rdr("最大距離"))
        M会社名1 = Rdr("会社名1").ToString
        M会社名2 = Rdr("会社名2").ToString
        lbl_当月度.Text = " [ " & DateTime.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & DateTime.Parse(M月度).Month & "月分 ]"
        ' With an empty @機関ID none of the fields below are loaded, so they keep whatever values
        ' they held before.
        If String.IsNullOrEmpty(Rdr("@機関ID").ToString) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            lbl_施術者名.Text = Rdr("施術者名").ToString
            施術所_住所.Text = Mid(Rdr("所在地").ToString, (InStr(Rdr("所在地").ToString, "県") + 1), 80) '施術所の所在地を取得
            M機関ID = CInt(Rdr("@機関ID"))

            M機関CD_鍼 = Rdr("機関ｺｰﾄﾞ（鍼灸）").ToString
            M機関CD_マ = Rdr("機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）").ToString
            M施術所名 = Rdr("施術所名").ToString
            M登録記号番号 = Rdr("登録記号番号").ToString
            M施術者登録番号 = Rdr("施術者登録番号").ToString
            M免許番号_鍼 = Rdr("免許番号（鍼）").ToString
            M免許番号_灸 = Rdr("免許番号（灸）").ToString
            M免許番号_マ = Rdr("免許番号（マ）").ToString
            M施術者名 = Rdr("施術者名").ToString
            M施術所郵便番号 = Rdr("郵便番号").ToString
            M施術所住所 = Rdr("所在地").ToString
            M施術所電話番号 = Rdr("電話番号").ToString
            M施術所FAX番号 = Rdr("FAX番号").ToString

            M保健所登録区分 = CInt(Rdr("保健所登録区分"))
            M県番号 = Rdr("県番号").ToString

            '銀行関連情報
            M預金種別 = CInt(Rdr("預金種別"))
            M金融機関名 = Rdr("金融機関名").ToString
            M金融機関種別 = CInt(Rdr("金融機関種別"))
            M金融機関CD = Rdr("金融機関ｺｰﾄﾞ").ToString
            M支店名 = Rdr("支店名").ToString
            M支店種別 = CInt(Rdr("支店種別"))
            M支店CD = Rdr("支店ｺｰﾄﾞ").ToString
            M口座番号 = Rdr("口座番号").ToString
            M口座名義人 = Rdr("口座名義人").ToString
            M口座名義金額ｶﾅ = Rdr("口座名義人ﾌﾘｶﾞﾅ").ToString

            '委任先関連情報（施術所に読込む）
            If Rdr("委任人FLG") = 1 Then
                M委任人名 = Rdr("施術者名").ToString
                M委任人郵便番号 = Rdr("郵便番号").ToString
                M委任人住所 = Rdr("所在地").ToString
            Else
                M委任人名 = Rdr("委任人名").ToString
                M委任人郵便番号 = Rdr("委任人郵便番号").ToString
                M委任人住所 = Rdr("委任人住所").ToString
            End If

            '代理人関連情報（施術所に読込む）
            M代理人名 = Rdr("代理人名").ToString
            M代理人郵便番号 = Rdr("代理人郵便番号").ToString
            M代理人住所 = Rdr("代理人住所").ToString
            M代理人預金種別 = CInt(Rdr("代理人預金種別"))
            M代理人金融機関名 = Rdr("代理人金融機関名").ToString
            M代理人金融機関種別 = CInt(Rdr("代理人金融機関種別"))
            M代理人金融機関CD = Rdr("代理人金融機関ｺｰﾄﾞ").ToString
            M代理人支店名 = Rdr("代理人支店名").ToString
            M代理人支店種別 = CInt(Rdr("代理人支店種別"))
            M代理人支店CD = Rdr("代理人支店ｺｰﾄﾞ").ToString
            M代理人口座番号 = Rdr("代理人口座番号").ToString
            M代理人口座名義人 = Rdr("代理人口座名義人").ToString
            M代理人口座名義金額ｶﾅ = Rdr("代理人口座名義人ﾌﾘｶﾞﾅ").ToString

            M機関県外_県番号1 = Rdr("県外_機関県番号1").ToString
            M機関県外_県番号2 = Rdr("県外_機関県番号2").ToString
            M機関県外_機関CD1 = Rdr("県外_機関ｺｰﾄﾞ1").ToString
            M機関県外_機関CD2 = Rdr("県外_機関ｺｰﾄﾞ2").ToString

            Z_往療基準距離 = CInt(Rdr("往療基準距離"))

            ' Slot 0 always holds the practitioner; slots 1 to Length-1 come from columns 従事施術者名1,
            ' 従事施術者名2 and so on, and any non-empty one sets M従事施術者FLG to 1, which this loop never
            ' sets back to 0.
            M従事施術者名(0) = Rdr("施術者名").ToString
            Dim i As Integer
            For i = 1 To M従事施術者名.Length - 1
                M従事施術者名(i) = Rdr("従事施術者名" & i.ToString).ToString
                If Not String.IsNullOrEmpty(M従事施術者名(i)) Then M従事施術者FLG = 1
            Next

            T_施術報告書交付料 = CDec(Rdr("施術報告書交付料"))
            M福祉医療申請FLG = CInt(Rdr("福祉医療申請FLG"))

        End If
        Rdr.Close()

        ' With no additional practitioner the treatment sheet shows no practitioner number and
        ' KH施術 is narrowed to the width of KH施術なし.
        If M従事施術者FLG = 0 Then
            F施術シート.lbl_施術者番号.Text = ""
            F施術シート.KH施術.Width = F施術シート.KH施術なし.Width
        End If

        '****************************************************************
        '端数処理データを読み込む
        '****************************************************************
        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents() '再描画

        Dim dResult, KEY As String
        Dim dNum As Short
        Dim dValue As Double
        KEY = "保険請求端数処理"
        dResult = "DAY"
        dNum = 0
        ' Both reads pass the section "保険請求端数処理" first and the key second, even though the
        ' variable names swap roles in the second call; a result of -1 or lower leaves the current
        ' rounding value unchanged.
        dValue = 余白設定読込(KEY, dResult, dNum)
        If dValue > -1 Then Z_保険端数処理_日 = CInt(dValue)

        dResult = "保険請求端数処理"
        KEY = "MONTH"
        dNum = 0
        dValue = 余白設定読込(dResult, KEY, dNum)
        If dValue > -1 Then Z_保険端数処理_月 = CInt(dValue)

        '****************************************************************
        'シートに必要なすべての行数をセットする
        '****************************************************************
        Me.TopMost = True

        ' TopMost, set just above, keeps this sheet in front while the four sheets below are
        ' briefly shown and hidden; it is released once all four are done.
        ToolStripStatusLabel.Text = " 施術シート調整中...しばらくお待ち下さい"
        Application.DoEvents()

        ' Showing and then hiding at zero opacity runs the sheet's first-show work now without a
        ' visible flash. The taskbar entry is restored before Hide (the change remakes the window,
        ' which Mono would leave drawn over this sheet once hidden) and Opacity after it, so the
        ' next Show is seen normally.
        F施術シート.ShowInTaskbar = False
        F施術シート.Opacity = 0.0
        F施術シート.Show()
        F施術シート.ShowInTaskbar = True
        F施術シート.Hide()
        F施術シート.Opacity = 1

        ToolStripStatusLabel.Text = " 傷病シート調整中...しばらくお待ち下さい"
        Application.DoEvents()

        ' The wound sheet, and after it the insurance-card and report sheets, go through the same
        ' five steps in the same order as the treatment sheet.
        F傷病シート.ShowInTaskbar = False
        F傷病シート.Opacity = 0.0
        F傷病シート.Show()
        F傷病シート.ShowInTaskbar = True
        F傷病シート.Hide()
        F傷病シート.Opacity = 1

        ToolStripStatusLabel.Text = " 保険証シート調整中...しばらくお待ち下さい"
        Application.DoEvents()

        F保険証シート.ShowInTaskbar = False
        F保険証シート.Opacity = 0.0
        F保険証シート.Show()
        F保険証シート.ShowInTaskbar = True
        F保険証シート.Hide()
        F保険証シート.Opacity = 1

        ToolStripStatusLabel.Text = " 報告書シート調整中...しばらくお待ち下さい"
        Application.DoEvents()

        F報告書シート.ShowInTaskbar = False
        F報告書シート.Opacity = 0.0
        F報告書シート.Show()
        F報告書シート.ShowInTaskbar = True
        F報告書シート.Hide()
        F報告書シート.Opacity = 1

        ' Released only after every pre-shown sheet is hidden again, so the user can bring other
        ' windows forward.
        Me.TopMost = False

        '**************************************************************************
        '往療明細と添付ファイルの初期設定
        '　コントロールを配列に代入
        '　イベントの追加
        '**************************************************************************
        ToolStripStatusLabel.Text = " コントロール調整中...しばらくお待ち下さい"
        Application.DoEvents() '再描画

        ' Element n of each array belongs to house-call row n (0 to 3); the shared handlers find
        ' the row through the Tag set below.
        Ctrl_行 = New Label() {往療明細_行0, 往療明細_行1, 往療明細_行2, 往療明細_行3}
        Ctrl_往療ID = New TextBox() {往療明細_往療ID0, 往療明細_往療ID1, 往療明細_往療ID2, 往療明細_往療ID3}
        Ctrl_前患家名 = New TextBox() {往療明細_前患家名0, 往療明細_前患家名1, 往療明細_前患家名2, 往療明細_前患家名3}
        Ctrl_住所 = New TextBox() {往療明細_住所0, 往療明細_住所1, 往療明細_住所2, 往療明細_住所3}
        Ctrl_距離 = New TextBox() {往療明細_距離0, 往療明細_距離1, 往療明細_距離2, 往療明細_距離3}
        Ctrl_特別地域 = New CheckBox() {往療明細_特別地域0, 往療明細_特別地域1, 往療明細_特別地域2, 往療明細_特別地域3}

        'テキストボックス等のイベントを共通化
        Dim Ctrl As Control
        ' Each TextBox gets Enter; one with ImeMode.Disable is treated as numeric and gets the
        ' KeyPress filter, any other gets TextChanged. Radio buttons and check boxes all share
        ' Check_CheckedChanged.
        For Each Ctrl In GetAllControls(Me)
            If TypeOf Ctrl Is TextBox Then
                AddHandler Ctrl.Enter, AddressOf TextBox_Enter
                If Ctrl.ImeMode = ImeMode.Disable Then
                    AddHandler Ctrl.KeyPress, AddressOf TextBox数値_KeyPress
                Else
                    AddHandler Ctrl.TextChanged, AddressOf TextBox_TextChanged
                End If

            ElseIf TypeOf Ctrl Is RadioButton Then
                AddHandler CType(Ctrl, RadioButton).CheckedChanged, AddressOf Check_CheckedChanged

            ElseIf TypeOf Ctrl Is CheckBox Then
                AddHandler CType(Ctrl, CheckBox).CheckedChanged, AddressOf Check_CheckedChanged

            End If
        Next Ctrl

        ' 続柄 gets TextChanged directly, whatever branch of the loop above it took.
        AddHandler 続柄.TextChanged, AddressOf TextBox_TextChanged
        ' After the loop these two check boxes no longer call the common Check_CheckedChanged when
        ' toggled.
        RemoveHandler 連続発行FLG.CheckedChanged, AddressOf Check_CheckedChanged
        RemoveHandler Chk_自己負担償還払FLG.CheckedChanged, AddressOf Check_CheckedChanged

        ' The clinic distance box shares the distance Validating check with the rows but uses the
        ' numeric Validated handler rather than 往療距離_Validated.
        AddHandler 施術所_距離.Validated, AddressOf TextBox数値_Validated
        AddHandler 施術所_距離.Validating, AddressOf 往療距離_Validating
        Dim idx As Integer
        For idx = 0 To 3
            AddHandler Ctrl_距離(idx).Validated, AddressOf 往療距離_Validated
            AddHandler Ctrl_距離(idx).Validating, AddressOf 往療距離_Validating
            ' 往療ID boxes carry two KeyDown handlers; they run in the order added, the ID-specific
            ' one first, then the row-wide 往療明細_KeyDown.
            AddHandler Ctrl_往療ID(idx).KeyDown, AddressOf 往療明細_往療ID_KeyDown
            AddHandler Ctrl_往療ID(idx).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_前患家名(idx).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_住所(idx).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_距離(idx).KeyDown, AddressOf 往療明細_KeyDown
        Next

        ' Each row takes five consecutive tab stops after 施術所_特別地域: if that box is at 20, row 0
        ' gets 21 to 25, row 1 gets 26 to 30 and row 3 gets 36 to 40.
        Dim I2 As Integer = 施術所_特別地域.TabIndex + 1
        Dim i1 As Integer
        For i1 = 0 To Ctrl_行.Length - 1
            Ctrl_往療ID(i1).TabIndex = I2 : Ctrl_前患家名(i1).TabIndex = I2 + 1 : Ctrl_住所(i1).TabIndex = I2 + 2
            Ctrl_距離(i1).TabIndex = I2 + 3
            Ctrl_特別地域(i1).TabIndex = I2 + 4
            I2 += 5
            'TagにIndexの値を代入しSelectedValueChanged発生毎に計算し直しをさせる
            Ctrl_往療ID(i1).Tag = i1
            Ctrl_前患家名(i1).Tag = i1
            Ctrl_住所(i1).Tag = i1
            Ctrl_距離(i1).Tag = i1
            Ctrl_特別地域(i1).Tag = i1
        Next

        'イベントの追加
        AddHandler Chk_前体幹.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前右腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前左腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前右足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前左足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後右肩.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後首.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後左肩.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後右腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後体幹.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後腰.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後左腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後右足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後左足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged

        ' The fourteen checkboxes of the second figure, suffixed 2, share Chk_人体図2_CheckedChanged,
        ' so the two figures are handled separately.
        AddHandler Chk_前体幹2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前右腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前左腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前右足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前左足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後右肩2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後首2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後左肩2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後右腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後体幹2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後腰2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後左腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後右足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後左足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged

    End Sub
#End Region

End Class
