
Partial Public Class M料金参照
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 料金FLG of the two price sets: index 0 is 通常 (料金FLG 0) and index 1 is 労災 (料金FLG 1). The
    ''' 労災 boxes carry 労 in their names (txt_H労施術0, txt_労往療0, lbl_労開始0).
    ''' </summary>
    Private ReadOnly 料金名() As String = {"", "労"}

    ''' <summary>
    ''' The columns of one row of fee boxes, left to right (6 boxes per 術数 or 部位数).
    ''' </summary>
    Private ReadOnly 料金列() As String = {"@初回", "@通所", "@訪問1", "@訪問2", "@訪問3", "@訪問4"}

    Private Sub M料金参照_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Showing the form and pumping messages before the slow setup lets the status bar texts
        ' below appear while the INI read, the connection and the fee queries run.
        Me.Show()
        Application.DoEvents()

        'セットアップパス設定
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'INIファイル検索（DATA SOURCE）
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()
        Dim sb As New Text.StringBuilder
        ' The buffer size caps the data source name: GetPrivateProfileString counts the
        ' terminating null in its size, so at most 9 characters come back and a longer name is cut
        ' short.
        sb.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, 環境INI_Path)
        ' An empty result ends the process, since no database path can be built without the name.
        If String.IsNullOrEmpty(sb.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'データベース接続準備
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Try
            ' The database file is DATA_Path, then the INI name, then \Data.dat. Cnn and Cmd stay
            ' open for the life of the form and serve both loading and saving.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & sb.ToString & "\Data.dat;Jet OLEDB:Database Password=DATABASE_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        'キーイベント登録（料金は数字のみ）
        For Each ctl As Control In GetAllControls(Me)
            ' Every TextBox found gets the digits-only filter, so no fee box accepts a decimal
            ' point or minus sign typed from the keyboard.
            If TypeOf ctl Is TextBox Then AddHandler ctl.KeyPress, AddressOf TextBox_KeyPress
        Next

        '和暦対応
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        StatusBarLabel.Text = "料金データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        '管理マスタ（当月度・施術報告書交付料）
        Cmd.CommandText = "SELECT 月度,施術報告書交付料 FROM [M_管理]"
        Rdr = Cmd.ExecuteReader()
        If Rdr.Read() Then
            M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
            ' With the Japanese calendar set on CI_jaJP, "ggy" gives the era name and era year, so
            ' a 月度 of 2020/04/01 shows as " [ 令和2年4月分 ]".
            lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
            ' Format "0" rounds the decimal to a whole number, matching the integer parsing done
            ' on save.
            txt_交付料.Text = CDec(Rdr("施術報告書交付料")).ToString("0")
        End If
        Rdr.Close()

        For FLG As Integer = 0 To 1
            Dim 労 As String = 料金名(FLG)
            ' One @FLG parameter is bound for all three SELECTs of this pass; clearing first keeps
            ' the previous pass's parameter from piling up.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@FLG", OleDbType.Integer).Value = FLG

            '鍼灸料金（1術・2術 × 初回,通所,訪問1～4  12:電療料金）
            Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE 料金FLG=@FLG ORDER BY 術数"
            Rdr = Cmd.ExecuteReader()
            ' Each row read rewrites 施術12 after the grid, so with rows ordered by 術数 the 電療料金 of
            ' the last row is what stays shown.
            Do While Rdr.Read
                ' 術数 1 maps to 行 0 and 術数 2 to 行 6, so boxes 施術0–5 and 施術6–11 hold 初回, 通所 and
                ' 訪問1–4 for each 術数; rows with any other 術数 skip the grid.
                Dim 行 As Integer = (Rdr("術数") - 1) * 6
                If 行 = 0 Or 行 = 6 Then
                    料金欄("txt_H" & 労 & "施術" & 行).Text = CDec(Rdr("初回料金")).ToString("0")
                    料金欄("txt_H" & 労 & "施術" & 行 + 1).Text = CDec(Rdr("通所")).ToString("0")
                    For j As Integer = 1 To 4
                        料金欄("txt_H" & 労 & "施術" & 行 + 1 + j).Text = CDec(Rdr("訪問" & j)).ToString("0")
                    Next
                End If
                料金欄("txt_H" & 労 & "施術12").Text = CDec(Rdr("電療料金")).ToString("0")
            Loop
            Rdr.Close()

            'マッサージ料金（部位数1～5 × 初回,通所,訪問1～4  30:変形徒手 31:温罨 32:温電）
            Cmd.CommandText = "SELECT * FROM [M_マッサージ料金] WHERE 料金FLG=@FLG ORDER BY 部位数"
            Rdr = Cmd.ExecuteReader()
            Do While Rdr.Read
                ' 部位数 1–5 gives 行 0, 6, 12, 18 and 24, filling boxes 施術0–29 in six-box rows; e.g.
                ' 部位数 3 writes 初回 into 施術12 and 訪問4 into 施術17. Boxes 30–32 are rewritten on every
                ' row, so the last row by 部位数 sets them.
                Dim 行 As Integer = (Rdr("部位数") - 1) * 6
                If 行 >= 0 And 行 <= 24 Then
                    料金欄("txt_M" & 労 & "施術" & 行).Text = CDec(Rdr("初回料金")).ToString("0")
                    料金欄("txt_M" & 労 & "施術" & 行 + 1).Text = CDec(Rdr("通所")).ToString("0")
                    For j As Integer = 1 To 4
                        料金欄("txt_M" & 労 & "施術" & 行 + 1 + j).Text = CDec(Rdr("訪問" & j)).ToString("0")
                    Next
                End If
                料金欄("txt_M" & 労 & "施術30").Text = CDec(Rdr("変形徒手料金")).ToString("0")
                料金欄("txt_M" & 労 & "施術31").Text = CDec(Rdr("温罨料金")).ToString("0")
                料金欄("txt_M" & 労 & "施術32").Text = CDec(Rdr("温電料金")).ToString("0")
            Loop
            Rdr.Close()

            '往療料金（料金ID 1・2  2:特別地域加算）
            Cmd.CommandText = "SELECT * FROM [M_往療料金] WHERE 料金FLG=@FLG ORDER BY 料金ID"
            Rdr = Cmd.ExecuteReader()
            Do While Rdr.Read
                ' 料金ID 1 and 2 become 行 0 and 1. Their distance labels show one decimal place and
                ' are found directly, because 料金欄 only returns TextBoxes.
                Dim 行 As Integer = Rdr("料金ID") - 1
                If 行 = 0 Or 行 = 1 Then
                    Me.Controls.Find("lbl_" & 労 & "開始" & 行, True)(0).Text = CDbl(Rdr("開始距離")).ToString("0.0")
                    Me.Controls.Find("lbl_" & 労 & "終了" & 行, True)(0).Text = CDbl(Rdr("終了距離")).ToString("0.0")
                    料金欄("txt_" & 労 & "往療" & 行).Text = CDec(Rdr("往療料金")).ToString("0")
                End If
                ' Module_Calculate takes the special-area surcharge from the row with 料金ID 1.
                If 行 = 0 Then 料金欄("txt_" & 労 & "往療2").Text = CDec(Rdr("特別地域加算")).ToString("0")
            Loop
            Rdr.Close()
        Next
        ' Clearing leaves Cmd with no stale @FLG for the next command that uses it.
        Cmd.Parameters.Clear()

        '端数処理（0:切捨 1:切上 2:四捨五入）
        Dim 端数 As Double = 余白設定読込("保険請求端数処理", "DAY", 0)
        If 端数 > -1 Then comb_端数日.SelectedIndex = CInt(端数)
        端数 = 余白設定読込("保険請求端数処理", "MONTH", 0)
        If 端数 > -1 Then comb_端数月.SelectedIndex = CInt(端数)

        StatusBarLabel.Text = ""

    End Sub

    ''' <summary>
    ''' The fee box of the given name, on whichever tab it stands.
    ''' </summary>
    Private Function 料金欄(ByVal 名前 As String) As TextBox
        ' Find searches nested containers such as tab pages. A name with no matching control makes
        ' indexing the empty result throw, and a non-TextBox match makes the cast throw, so every
        ' name a caller builds must be an existing TextBox.
        Return CType(Me.Controls.Find(名前, True)(0), TextBox)
    End Function

    Private Sub M料金参照_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                ' SelectNextControl moves forward over tab stops inside nested containers and
                ' wraps after the last one, so Enter works like Tab.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                Btn_ESC.PerformClick()
        End Select

    End Sub

#Region "ボタン処理"
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        If MessageBox.Show("終了しますが、よろしいですか？", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        Close()
    End Sub

    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click

        '入力チェック（料金は数字のみ）
        For Each ctl As Control In GetAllControls(Me)
            ' Integer.TryParse rejects empty and pasted text that the key filter cannot stop. For
            ' the first failing box, in the order GetAllControls yields them, its tab is brought
            ' forward before focusing so the user can see it.
            If TypeOf ctl Is TextBox AndAlso Not Integer.TryParse(ctl.Text, Nothing) Then
                If TypeOf ctl.Parent Is TabPage Then TabControl.SelectedTab = ctl.Parent
                MessageBox.Show("[料金]を確認してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ctl.Focus()
                Exit Sub
            End If
        Next

        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        StatusBarLabel.Text = "料金データ 保存中..."
        Application.DoEvents()

        Try
            ' All UPDATEs share one transaction on Cmd, so a failure anywhere leaves every fee
            ' table and M_管理 unchanged.
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            For FLG As Integer = 0 To 1
                Dim 労 As String = 料金名(FLG)

                '鍼灸料金
                Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=@初回,通所=@通所,訪問1=@訪問1,訪問2=@訪問2,訪問3=@訪問3,訪問4=@訪問4,電療料金=@電療 WHERE 料金FLG=@FLG AND 術数=@術数"
                For 術数 As Integer = 1 To 2
                    Cmd.Parameters.Clear()
                    ' OleDbCommand binds text-command parameters by position, not by name, so they
                    ' must be added in the order their placeholders appear in the SQL: the six 料金列
                    ' columns, then 電療, FLG and 術数.
                    For j As Integer = 0 To 5
                        ' Example: 術数 2 with j 3 reads box 施術9 (txt_H施術9, or txt_H労施術9 when FLG is
                        ' 1) into @訪問2, matching the layout used on load.
                        Cmd.Parameters.Add(料金列(j), OleDbType.Integer).Value = Integer.Parse(料金欄("txt_H" & 労 & "施術" & (術数 - 1) * 6 + j).Text)
                    Next
                    Cmd.Parameters.Add("@電療", OleDbType.Integer).Value = Integer.Parse(料金欄("txt_H" & 労 & "施術12").Text)
                    Cmd.Parameters.Add("@FLG", OleDbType.Integer).Value = FLG
                    Cmd.Parameters.Add("@術数", OleDbType.Integer).Value = 術数
                    Cmd.ExecuteNonQuery()
                Next

                'マッサージ料金
                Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=@初回,通所=@通所,訪問1=@訪問1,訪問2=@訪問2,訪問3=@訪問3,訪問4=@訪問4,変形徒手料金=@変形,温罨料金=@温罨,温電料金=@温電 WHERE 料金FLG=@FLG AND 部位数=@部位数"
                For 部位数 As Integer = 1 To 5
                    Cmd.Parameters.Clear()
                    For j As Integer = 0 To 5
                        ' The same positional order applies here; e.g. 部位数 4 with j 0 reads box
                        ' 施術18 into @初回.
                        Cmd.Parameters.Add(料金列(j), OleDbType.Integer).Value = Integer.Parse(料金欄("txt_M" & 労 & "施術" & (部位数 - 1) * 6 + j).Text)
                    Next
                    Cmd.Parameters.Add("@変形", OleDbType.Integer).Value = Integer.Parse(料金欄("txt_M" & 労 & "施術30").Text)
                    Cmd.Parameters.Add("@温罨", OleDbType.Integer).Value = Integer.Parse(料金欄("txt_M" & 労 & "施術31").Text)
                    Cmd.Parameters.Add("@温電", OleDbType.Integer).Value = Integer.Parse(料金欄("txt_M" & 労 & "施術32").Text)
                    Cmd.Parameters.Add("@FLG", OleDbType.Integer).Value = FLG
                    Cmd.Parameters.Add("@部位数", OleDbType.Integer).Value = 部位数
                    Cmd.ExecuteNonQuery()
                Next

                '往療料金
                Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=@往療料金 WHERE 料金FLG=@FLG AND 料金ID=@料金ID"
                For 料金ID As Integer = 1 To 2
                    Cmd.Parameters.Clear()
                    ' 料金ID 1 saves box 往療0 and 料金ID 2 saves 往療1; the distances shown in the labels
                    ' are not written back.
                    Cmd.Parameters.Add("@往療料金", OleDbType.Integer).Value = Integer.Parse(料金欄("txt_" & 労 & "往療" & 料金ID - 1).Text)
                    Cmd.Parameters.Add("@FLG", OleDbType.Integer).Value = FLG
                    Cmd.Parameters.Add("@料金ID", OleDbType.Integer).Value = 料金ID
                    Cmd.ExecuteNonQuery()
                Next
                ' With no 料金ID filter the surcharge goes to every row of this FLG, so the 料金ID 1
                ' row that the load reads it from gets the same value.
                Cmd.CommandText = "UPDATE [M_往療料金] SET 特別地域加算=@特別地域加算 WHERE 料金FLG=@FLG"
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@特別地域加算", OleDbType.Integer).Value = Integer.Parse(料金欄("txt_" & 労 & "往療2").Text)
                Cmd.Parameters.Add("@FLG", OleDbType.Integer).Value = FLG
                Cmd.ExecuteNonQuery()
            Next

            '施術報告書交付料
            Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=@交付料"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@交付料", OleDbType.Integer).Value = Integer.Parse(txt_交付料.Text)
            Cmd.ExecuteNonQuery()
            Cmd.Parameters.Clear()

            OLETxn.Commit()

        Catch ex As Exception
            ' After the rollback the form stays open and the INI is not touched, so a failed save
            ' changes nothing.
            If (OLETxn IsNot Nothing) Then OLETxn.Rollback()
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        '端数処理（INIファイル）
        If comb_端数日.SelectedIndex >= 0 Then WritePrivateProfileString("保険請求端数処理", "DAY", comb_端数日.SelectedIndex.ToString, 余白INI_Path)
        If comb_端数月.SelectedIndex >= 0 Then WritePrivateProfileString("保険請求端数処理", "MONTH", comb_端数月.SelectedIndex.ToString, 余白INI_Path)

        StatusBarLabel.Text = ""
        MessageBox.Show("保存が完了しました。", "料金参照", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()

    End Sub
#End Region

    Private Sub TextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Only digits and control keys such as Backspace reach the box.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub M料金参照_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Cmd and Cnn were opened in Load and are released here when the form closes.
        If Cmd Is Nothing = False Then Cmd.Dispose()
        If Cnn Is Nothing = False Then
            Cnn.Close()
            Cnn.Dispose()
        End If

    End Sub

End Class
