' Lets the user look up a patient in one database and copy that patient's records into the
' database of another month. Shown reads the INI entry, opens the shared Cnn/Cmd connection, loads
' the practitioner row, and fills Cmb_月度 from the month folders under DATA_Path. Entering an ID,
' or picking one through the F1 dialog, fills the patient labels, and any edit to the ID clears
' them again, so a non-empty lbl_患者名 marks a loaded patient. The copy button opens a second
' connection, zCnn/zCmd, on the chosen month, decides the target ID z患者ID, then calls 患者コピー実行.
' レコート追加 reads through Cmd and writes through zCmd, so both connections must be open while it
' runs.
Partial Public Class 患者コピー

    ''' <summary>
    ''' Shown modally on F1. Its result comes back through 検索結果CD, and the dialog is disposed in
    ''' FormClosed.
    ''' </summary>
    Dim F患者Dialog As New M患者Dialog

#Region "フォームイベント処理"

    Private Sub 患者コピー_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load

        Dim dpiy As Decimal = (Me.AutoScaleDimensions.Height / 96)
        ' Makes the form visible and pumps messages so it is painted before the lengthy setup in
        ' Shown starts.
        Me.Show()
        System.Windows.Forms.Application.DoEvents()

    End Sub

    Private Sub 患者コピー_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '----------------------------------------------------------------------------
        ' 　　　新規オープン処理
        ' 
        '----------------------------------------------------------------------------
        Dim BC_path As System.IO.DirectoryInfo
        Dim dir As System.IO.DirectoryInfo() '該当ディレクトリ内のﾃﾞｨﾚｸﾄﾘ一覧

        Dim strMonth(12) As String
        Dim MonthIndex As Integer
        Dim intFlg As Integer

        ' GetAppPath returning -1 means the setup path is unavailable. End terminates the process
        ' right after Close.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Close()
            End
        End If

        '↓↓↓↓↓↓↓↓ 初 期 処 理 ↓↓↓↓↓↓↓↓

        ' ＩＮＩ ファイルの読込処理
        ToolStripStatusLabel.Text = " INIファイル（DATASOURCE/PERSON） 読み込み中..."
        System.Windows.Forms.Application.DoEvents()

        Dim RTCD As Integer
        Dim strSection As String = "DATASOURCE"
        Dim strKey As String = "NAME"
        Dim s_PATH As New System.Text.StringBuilder
        s_PATH.Capacity = 10
        ' Only 10 characters of buffer are passed, so at most 9 characters of the name are read.
        ' The empty default leaves the builder empty when the key is missing, which triggers the
        ' check below.
        RTCD = GetPrivateProfileString(strSection, strKey, "", s_PATH, s_PATH.Capacity, 環境INI_Path)

        If String.IsNullOrEmpty(s_PATH.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Close()
            End
        End If

        ' PERSON names a folder under DATA_Path whose Data.dat holds the source data for all
        ' lookups and copies.
        Dim PERSON As String = s_PATH.ToString

        ' データベース接続オープン処理
        ToolStripStatusLabel.Text = " データベース接続中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        Try
            'Cnn_MDB接続
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & PERSON & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()

            'テキスト用コマンドオブジェクトを作成
            Cmd = Cnn.CreateCommand()

        Catch ex As Exception
            '強制終了
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Close()
            End

        End Try

        '和暦対応
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        ' 初期年月をセット
        ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()
        ' 該当レコードなし
        If Not Rdr.HasRows Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Close()
            End
        End If

        ' Only the first row of Q_施術者 is used.
        Rdr.Read()

        ' M月度 is stored as text in yyyy/MM/dd form so it can be compared directly with the
        ' folder-derived strings built below.
        M月度 = DateTime.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
        lbl_当月度.Text = " [ " & DateTime.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & DateTime.Parse(M月度).Month & "月分 ]"

        ' When the ID is empty, M機関ID keeps its previous value and the label asks the user to
        ' check the practitioner.
        If String.IsNullOrEmpty(Rdr("@機関ID").ToString) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            M機関ID = Rdr("@機関ID")
            lbl_施術者名.Text = Rdr("施術者名").ToString
        End If

        Rdr.Close()

        ' 月度コンボボックス作成
        ToolStripStatusLabel.Text = " 月度 取得中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        BC_path = New System.IO.DirectoryInfo(DATA_Path)

        ' BC_pathの物理ディレクトリ内にある月度ディレクトリを取得
        dir = BC_path.GetDirectories()
        ' Ordinal comparison puts yyyyMM folder names in chronological order.
        Array.Sort(dir, Function(a, b) String.CompareOrdinal(a.Name, b.Name))
        ' With no subfolders the combo stays unbound and the status text is left as is.
        If dir.Length = 0 Then
            Exit Sub
        End If

        ' 連続していないため、全リストを作成する
        Dim strFull(dir.Length - 1) As String

        ' 月度ディレクトリのフォルダ名を取得
        For MonthIndex = 0 To dir.Length - 1
            ' The 000000 folder is skipped, which leaves Nothing at its index. Every other name
            ' must be at least six characters long, or Substring throws.
            If dir(MonthIndex).Name = "000000" Then
            Else
                ' A folder named yyyyMM becomes yyyy/MM/01, the same form as M月度.
                strFull(MonthIndex) = dir(MonthIndex).Name.Substring(0, 4) & "/" & dir(MonthIndex).Name.Substring(4, 2) & "/01"
            End If
        Next

        ' 配列 strMonth 取得
        MonthIndex = 0
        intFlg = 0

        '現在月度のインデックスを取得
        Dim CommaNo As Integer = Array.IndexOf(strFull, CType(M月度, String))
        ' When the current month has no folder, the window is centred on the newest folder
        ' instead.
        If CommaNo < 0 Then
            CommaNo = dir.Length - 1
        End If

        Dim intF As Integer = 0
        Dim intP As Integer = strFull.Length - 1

        ' Keeps up to 6 months on each side of the current one. For example, with CommaNo = 10 and
        ' 20 folders, indices 4 to 16 are used, which is 13 entries.
        If CommaNo - 6 > 0 Then
            intF = CommaNo - 6
        End If
        If CommaNo + 6 < strFull.Length Then
            intP = CommaNo + 6
        End If

        ' At most 13 entries are copied, and strMonth(12) has exactly 13 slots (0 to 12).
        For chkCD = intF To intP
            strMonth(MonthIndex) = strFull(chkCD)
            MonthIndex += 1
        Next

        ' コンボボックス用データセット作成処理
        Array.Sort(strMonth)
        ' After sorting, the Nothing slots (unused slots or the skipped 000000 folder) come first.
        ' Reversing lists the newest month first and moves those slots to the end, where the loop
        ' skips them.
        Array.Reverse(strMonth)
        Dim intDefaultIndex As String = ""

        ' データテーブル作成
        Dim dt_Lst = New System.Data.DataTable()
        ' カラム定義
        dt_Lst.Columns.Add("ID", GetType(String))
        dt_Lst.Columns.Add("月度", GetType(String))
        ' レコード定義
        Dim Lu As Integer
        Dim r As System.Data.DataRow
        For Lu = 0 To strMonth.Length - 1
            If Not strMonth(Lu) Is Nothing Then
                r = dt_Lst.NewRow
                r("ID") = strMonth(Lu)
                ' The current month's row shows a ※ prompt and becomes the default selection.
                ' Because the copy button rejects text starting with ※, the current month can
                ' never be a copy target.
                If strMonth(Lu) = M月度 Then
                    intDefaultIndex = strMonth(Lu)
                    r("月度") = "※月度を選択※"
                Else
                    r("月度") = DateTime.Parse(strMonth(Lu)).ToString("ggy", CI_jaJP) & "年 " & DateTime.Parse(strMonth(Lu)).Month & "月度"
                End If
                dt_Lst.Rows.Add(r)
            End If
        Next
        dt_Lst.AcceptChanges()

        ' データバインド実行           
        Cmb_月度.DataSource = dt_Lst
        ' テキストの表示
        Cmb_月度.DisplayMember = "月度"
        ' バリューメンバー
        Cmb_月度.ValueMember = "ID"
        ' 初期リストインデックス
        Cmb_月度.SelectedValue = intDefaultIndex

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub 患者コピー_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Enter is ignored here. Escape returns focus to the patient ID box.
        Select Case e.KeyCode
            Case Keys.Enter
            Case Keys.Escape
                患者ID.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' Only the shared connection and the dialog are released here. zCnn/zCmd are released at the
    ''' end of the copy handler.
    ''' </summary>
    Private Sub 患者コピー_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed

        'コマンドオブジェクトを解放
        If Not (Cmd Is Nothing) Then Cmd.Dispose()
        'コネクションオブジェクトを解放
        If Not (Cnn Is Nothing) Then Cnn.Close() : Cnn.Dispose()

        F患者Dialog.Dispose()

        Me.Dispose()

    End Sub

    Private Sub Btn_終了_Click(eventSender As Object, eventArgs As EventArgs) Handles Btn_ESC.Click

        Close()

    End Sub

    Private Sub Btn_検索_Click(sender As Object, e As EventArgs) Handles Btn_検索.Click

        患者ID_KeyDown(Me.患者ID, New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.F1))

    End Sub

    Private Sub 患者ID_KeyDown(Sender As Object, e As KeyEventArgs) Handles 患者ID.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                Dim 患者番号 As Integer
                ' Pasted text can bypass the KeyPress digit filter, so the value is still parsed
                ' here.
                If Not Int32.TryParse(患者ID.Text.Trim, 患者番号) Then
                    MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                患者ID.Text = String.Format("{0:D4}", 患者番号)

' The F1 branch jumps here with the dialog's result, so that value is queried as returned, without
' parsing or padding.
Re_Read:
                ToolStripStatusLabel.Text = "患者データ 読込中..."
                System.Windows.Forms.Application.DoEvents()

                Cmd.CommandText = "SELECT * FROM [Q_連続印刷（個別印刷）] WHERE (患者ID=?)"
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)
                Rdr = Cmd.ExecuteReader()
                ' 該当レコードなし
                If Not Rdr.HasRows Then
                    Rdr.Close()
                    Cmd.Parameters.Clear()
                    MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    ToolStripStatusLabel.Text = ""
                    Exit Sub
                End If

                Rdr.Read()

                Me.lbl_フリガナ.Text = Rdr("ﾌﾘｶﾞﾅ").ToString
                Me.lbl_患者名.Text = Rdr("患者名").ToString
                Me.lbl_保険種別.Text = Rdr("保険種別名").ToString
                Me.lbl_まる福.Text = Rdr("まる福種別名").ToString
                ' A 施術種別 of 0 shows the massage label, and any other value shows the other label.
                Me.lbl_施術種別.Text = IIf(Rdr("施術種別") = 0, "ﾏｯｻｰｼﾞ", "鍼灸")

                Rdr.Close()
                Cmd.Parameters.Clear()

                Me.Cmb_月度.Focus()

            Case Keys.F1

                検索結果CD = ""

                F患者Dialog.ShowDialog()
                System.Windows.Forms.Application.DoEvents()

                If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
                    患者ID.Text = 検索結果CD
                    GoTo Re_Read
                Else
                    Sender.Focus()
                End If

            Case Keys.Escape
                Close()
        End Select

    End Sub

    Private Sub 患者ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 患者ID.KeyPress
        ' Only digits and control keys such as Backspace reach the text box.
        If Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Emptying lbl_患者名 is what makes the copy button demand a fresh lookup after the ID is edited.
    ''' </summary>
    Private Sub 患者ID_TextChanged(sender As Object, e As EventArgs) Handles 患者ID.TextChanged
        lbl_フリガナ.Text = ""
        lbl_患者名.Text = ""
        lbl_保険種別.Text = ""
        lbl_まる福.Text = ""
        lbl_施術種別.Text = ""
    End Sub

    Private Sub Cmb_月度_KeyDown(sender As Object, e As KeyEventArgs) Handles Cmb_月度.KeyDown
        ' リターンキーで　次の項目へ移動
        Select Case e.KeyCode
            Case Keys.Return
                ' Moves to the next control in tab order, wrapping around at the end.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.Handled = True
        End Select
    End Sub

#End Region

#Region "患者データコピー処理"

    Private Sub Btn_患者コピー_Click(sender As Object, e As EventArgs) Handles Btn_患者コピー.Click

        '------------------------------------------------------------------------------------------------------------------------------------
        '   患者コピー
        '------------------------------------------------------------------------------------------------------------------------------------

        If MessageBox.Show("患者コピーを開始しますが、よろしいですか？", "患者コピー", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        End If

        ' The label is filled only by a successful lookup and cleared by any edit to the ID.
        If String.IsNullOrEmpty(Me.lbl_患者名.Text) Then
            MessageBox.Show("コピー元の患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.患者ID.Focus()
            Exit Sub
        End If

        If Me.Cmb_月度.SelectedIndex = -1 Then
            MessageBox.Show("コピー先の月度を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cmb_月度.Focus()
            Exit Sub
        End If

        ' The row for the current month is the only one whose display text starts with ※.
        If Me.Cmb_月度.Text.Substring(0, 1) = "※" Then
            MessageBox.Show("コピー先の月度を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cmb_月度.Focus()
            Exit Sub
        End If

        ' SelectedValue is the yyyy/MM/01 ID, and formatting it as yyyyMM gives back the folder
        ' name it was built from.
        Dim Dir_Name As String = DateTime.Parse(Cmb_月度.SelectedValue).ToString("yyyyMM")

        ' データベース接続オープン処理
        ToolStripStatusLabel.Text = " データベース接続中..."
        System.Windows.Forms.Application.DoEvents()

        Try
            'Cnn_MDB接続
            zCnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & Dir_Name & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            zCnn.Open()

            'テキスト用コマンドオブジェクトを作成
            zCmd = zCnn.CreateCommand()

        Catch ex As Exception
            '強制終了
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
            End
        End Try

        ' 同一患者IDの患者が存在するか！
        ' 同一があれば　新しい患者IDを取得
        ' なければ　コピー中の患者IDを採番
        zCmd.CommandText = "SELECT 患者名 AS ID FROM [E_患者シート] WHERE (患者ID=?)"
        zCmd.Parameters.Clear()
        zCmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)

        ' Convert.ToString yields an empty string for both no row (Nothing) and DBNull. In either
        ' case the ID counts as unused.
        Dim chkID As String = Convert.ToString(zCmd.ExecuteScalar())
        zCmd.Parameters.Clear()

        If String.IsNullOrEmpty(chkID) Then
            ' 新規発番　（カレントID)
            z患者ID = Me.患者ID.Text
        Else
            ' Declining skips the copy but still goes through cleanup.
            If MessageBox.Show("患者ID(" & 患者ID.Text & ")は使用されています。" & vbCrLf & "新しいID番号を付けてもよろしいですか？", "患者ID番号", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then
                GoTo End_Close
            End If

            ' 新規採番　（カレントID+1)
            zCmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"
            ' Takes the highest ID plus one, for example "0041" becomes "0042". An empty table
            ' starts at "0001". Int32.Parse throws on a non-numeric ID.
            z患者ID = Convert.ToString(zCmd.ExecuteScalar())
            If String.IsNullOrEmpty(z患者ID) Then
                z患者ID = "0001"
            Else
                z患者ID = String.Format("{0:D4}", Int32.Parse(z患者ID) + 1)
            End If

        End If

        ' m患者ID holds the source ID and z患者ID the ID written in the target database.
        m患者ID = 患者ID.Text
        患者コピー実行()

' Both the completed path and the declined path reach this cleanup.
End_Close:

        '------------------------------------------------------------------------------------------------------------------------------------
        '   終了処理
        '------------------------------------------------------------------------------------------------------------------------------------
        ' コマンドオブジェクトを解放
        zCmd.Dispose()
        ' コネクションをクローズ
        zCnn.Close()
        ' コネクションオブジェクトの解放
        zCnn.Dispose()

        ToolStripStatusLabel.Text = ""
        Me.患者ID.Focus()

    End Sub

    ''' <summary>
    ''' Copies every row of the named table for 患者ID.Text from the Cnn database into the zCnn
    ''' database, replacing the patient ID with z患者ID. The column list comes from the reader itself,
    ''' so the target table must have the same column names.
    ''' </summary>
    Private Sub レコート追加(Tbll名 As String)

        Dim Ins_F As String = ""      ' INSERT用フィールド
        Dim Ins_D As String = ""      ' INSERT用データ

        Dim i As Integer
        Cmd.CommandText = "SELECT * FROM [" & Tbll名 & "] WHERE (患者ID=?)"
        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)
        Rdr = Cmd.ExecuteReader()

        Do While Rdr.Read

            Ins_F = ""
            Ins_D = ""
            ' Parameters are rebuilt for each row because each row adds a full new set.
            zCmd.Parameters.Clear()

            For i = 0 To Rdr.FieldCount - 1
                Ins_F += Rdr.GetName(i)
                ' OleDb binds parameters by position, so the @p names only need to be distinct.
                ' One ? is added per column, in reader order.
                Ins_D += "?"

                ' The patient ID column is rewritten so that the copied rows belong to the target
                ' ID.
                If Rdr.GetName(i) = "患者ID" Then
                    zCmd.Parameters.AddWithValue("@p" & i, z患者ID)
                ElseIf Rdr.Item(i).GetType().Name = "DBNull" Then
                    ' Null values are sent as empty strings, whatever the column's type.
                    zCmd.Parameters.AddWithValue("@p" & i, "")
                Else
                    zCmd.Parameters.AddWithValue("@p" & i, Rdr.Item(i))
                End If

                ' Separators go between items only. With three columns, for example, this gives
                ' "A,B,C" and "?,?,?".
                If i < Rdr.FieldCount - 1 Then
                    Ins_F += ","
                    Ins_D += ","
                End If
            Next

            zCmd.CommandText = "INSERT INTO [" & Tbll名 & "](" & Ins_F & ") VALUES(" & Ins_D & ")"
            ' Runs one INSERT per source row on the other connection while the reader on Cmd is
            ' still open.
            zCmd.ExecuteNonQuery()
            zCmd.Parameters.Clear()

        Loop

        Rdr.Close()
        Cmd.Parameters.Clear()

    End Sub

#End Region

End Class
