' Load, keyboard, close, search and delete handlers for the institution registration form. Load
' resolves the setup path, reads a data source name from the INI file, and opens two OLE DB
' connections (Cnn/Cmd for the main data file, CnnZ/CmdZ for the ZIP_Path database) held in shared
' fields that stay open until FormClosed disposes them. Load also wires focus and text-change
' handlers and reads constants from M_管理. The first character of the 処理区分 selection sets the mode:
' "1" returns to mode selection on Escape, and "3" enables deletion through F11. Panel.Enabled
' marks the editing state and gates the form-level key handling.
Option Strict Off
Option Explicit On

Imports M_Institutions.Module_ALL
Imports System.Data.OleDb

Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで必要です。"
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents 従事施術者名1 As System.Windows.Forms.TextBox
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents FAX番号 As System.Windows.Forms.TextBox
    Public WithEvents 従事施術者名2 As System.Windows.Forms.TextBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents 施術者登録番号 As System.Windows.Forms.TextBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents 従事施術者名4 As System.Windows.Forms.TextBox
    Public WithEvents 従事施術者名3 As System.Windows.Forms.TextBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents 免許番号_灸 As System.Windows.Forms.TextBox
    Public WithEvents 免許番号_マ As System.Windows.Forms.TextBox
    Public WithEvents 免許番号_鍼 As System.Windows.Forms.TextBox
    Public WithEvents 従事施術者名8 As System.Windows.Forms.TextBox
    Public WithEvents 従事施術者名7 As System.Windows.Forms.TextBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents 従事施術者名6 As System.Windows.Forms.TextBox
    Public WithEvents 従事施術者名5 As System.Windows.Forms.TextBox
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents 地区 As System.Windows.Forms.TextBox
    Public WithEvents 支部 As System.Windows.Forms.TextBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents 機関コード_マ As System.Windows.Forms.TextBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' Load checks Opt_鍼灸師会 when the company name read from M_管理 matches a fixed value; otherwise
    ''' the designer's default choice stands.
    ''' </summary>
    Public WithEvents Opt_鍼灸師会 As System.Windows.Forms.RadioButton
    Public WithEvents Opt_鍼マ師会 As System.Windows.Forms.RadioButton
#End Region

#Region "初期処理"
    Private Sub M機関登録_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'ハイコントラストへの対応
        If SystemInformation.HighContrast Then
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        ' Shows the form and pumps messages first so the window and each status label update
        ' appear before the slow INI and database steps.
        Me.Show()
        Application.DoEvents()

        'パス取得
        If GetAppPath() = -1 Then
            ' GetAppPath signals failure with -1; the message is followed by Close and End, which
            ' terminate the whole process rather than just this form.
            MessageBox.Show("セットアップパスが取得できません。",
                "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.Close()
            End
        End If

        '--------------------------------------------------------------------------------
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        'INIファイルの読み込み（DATA SOURCE）
        Dim strDataSource As New System.Text.StringBuilder
        ' GetPrivateProfileString writes at most Capacity characters including the terminating
        ' null, so a data source name longer than 9 characters is truncated.
        strDataSource.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", strDataSource, strDataSource.Capacity, 環境INI_Path)
        ' An empty result means the key was missing and the default "" came back, which aborts
        ' startup.
        If String.IsNullOrEmpty(strDataSource.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。",
                "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.Close()
            End
        End If

        '--------------------------------------------------------------------------------
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()

        '共通のコネクション作成
        Try
            ' The path is built by direct concatenation, DATA_Path & name & "\Data.dat", so
            ' DATA_Path must already end with a separator and the INI name selects a subfolder.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" _
            & DATA_Path & strDataSource.ToString & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()

            ' The second connection targets the ZIP_Path database and is opened alongside the main
            ' one; both stay open for the form's lifetime.
            CnnZ = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" _
            & ZIP_Path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            CnnZ.Open()
            CmdZ = CnnZ.CreateCommand()

        Catch ex As Exception
            ' A failure in either open ends the process, even if the first connection had already
            ' opened.
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）",
                "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.Close()
            End
        End Try

        '--------------------------------------------------------------------------------
        StatusBarLabel.Text = "コントロール調整中..."
        Application.DoEvents()

        '選択項目自動拡張
        Dim ctl As Control
        ' Controls lists only direct children, so a text box nested in a further container inside
        ' these five panels does not get TextBox_Enter.
        For Each ctl In Panel.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl In Panel_委任人.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl In Panel_従事施術者.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl In Panel_金融機関.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl In Panel_代理人.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next

        ' TextChanged is wired to an explicit list, not to every text box; a new field needs its
        ' own line here to get this handler.
        AddHandler 登録記号番号.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術者登録番号.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 免許番号_鍼.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 免許番号_灸.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 免許番号_マ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術所名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術所カナ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術者名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術者カナ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 所在地.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 支部.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 地区.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名4.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名5.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名6.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名7.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 従事施術者名8.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 委任人名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 委任人_住所.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 金融機関名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 支店名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 口座名義人.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 口座名義人カナ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_住所.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_金融機関名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_支店名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_口座名義人.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_口座名義人カナ.TextChanged, AddressOf TextBox_TextChanged

        'リテラルの取得
        Cmd.CommandText = "SELECT 県番号,会社名2 FROM [M_管理]"
        ' Rdr is a shared reader on Cmd; it is closed before Cmd is used again, because the
        ' connection cannot run another command while a reader is open.
        Rdr = Cmd.ExecuteReader
        ' Only the first row is used; with no rows, Z県番号 keeps its prior value and the radio
        ' buttons stay as designed.
        If Rdr.HasRows Then
            Rdr.Read()
            Z県番号 = Rdr("県番号").ToString
            Select Case Rdr("会社名2").ToString
                Case "一般社団法人　架空療術協会第二"
                    Opt_鍼灸師会.Checked = True
            End Select
        End If
        Rdr.Close()

        '-------------------------------------------------------------------------------
        処理区分.SelectedIndex = 0

        ' Clearing the label marks the end of startup; 処理区分 was set to its first item just above.
        StatusBarLabel.Text = ""

    End Sub
#End Region

#Region "キー操作"
    ''' <summary>
    ''' Form-level key handling for Enter, F12 and Escape while editing.
    ''' </summary>
    Private Sub M機関登録_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' With Panel disabled (mode or ID selection), none of these keys act.
        If Panel.Enabled = False Then Exit Sub

        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Enter
                e.Handled = True
                ' Enter works like Tab: focus moves forward through tab-stop controls, including
                ' nested ones, wrapping at the end.
                SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case System.Windows.Forms.Keys.F12 : If Btn_F12.Enabled Then Btn_F12.PerformClick()
            Case System.Windows.Forms.Keys.Escape
                ' Escape from the first field resets the screen; from any other field it first
                ' jumps to 機関コード_鍼, so two presses are needed to reset from elsewhere.
                If Me.ActiveControl Is 機関コード_鍼 Then
                    '初期状態へ
                    画面クリア()

                    Panel.Enabled = False
                    Btn_F12.Enabled = False

                    ' Mode "1" clears the ID and returns to the mode selector; any other mode
                    ' keeps the ID and returns to ID entry with search enabled.
                    Select Case Mid(処理区分.SelectedItem, 1, 1)
                        Case "1" : 機関ID.Text = ""
                            処理区分.Enabled = True
                            lbl_処理区分.Enabled = True
                            処理区分.Focus()
                        Case Else
                            Btn_検索.Enabled = True
                            機関ID.Enabled = True
                            lbl_機関ID.Enabled = True
                            機関ID.Focus()
                    End Select
                Else
                    機関コード_鍼.Focus()
                End If
        End Select

    End Sub
#End Region

#Region "フォーム終了処理"
    Private Sub M機関登録_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Swallows the carriage-return character so it is not passed to the focused control after
        ' KeyDown has already moved focus.
        If e.KeyChar = Chr(13) Then e.Handled = True
    End Sub

    Private Sub M機関登録_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Commands are disposed before their connections are closed and disposed; the null checks
        ' cover an exit during Load before the connections existed.
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        If CmdZ IsNot Nothing Then CmdZ.Dispose()
        If CnnZ IsNot Nothing Then
            CnnZ.Close()
            CnnZ.Dispose()
        End If

        Call Me.Dispose()
    End Sub

    Private Sub Btn_Esc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_ESC.Click
        Call Me.Close()
    End Sub
#End Region

#Region "検索ボタン"
    Private Sub Btn_検索_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_検索.Click
        機関ID_KeyDown(機関ID, New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.F1))
    End Sub

    Private Sub Btn_F11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_F11.Click
        ' Deletion applies only in mode "3" while ID entry is active.
        If 機関ID.Enabled = False Then Exit Sub
        If Mid(処理区分.SelectedItem, 1, 1) <> "3" Then Exit Sub

        '削除確認
        If MessageBox.Show("データ削除しますが、よろしいですか？", "削除",
                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) _
                <> Windows.Forms.DialogResult.Yes Then Exit Sub

        ' An empty 施術者名 means no record has been loaded for the ID, so there is nothing to delete;
        ' this is checked after the confirmation.
        If String.IsNullOrEmpty(施術者名.Text.Trim) Then
            MessageBox.Show("[機関ID]を確認してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        StatusBarLabel.Text = "機関データ 削除中..."
        Application.DoEvents()

        'SQL発行（トランザクション）
        Try
            OLETxn = Cnn.BeginTransaction
            ' The command must be enlisted in the transaction, because OleDb rejects commands on a
            ' connection with a pending transaction they are not part of.
            Cmd.Transaction = OLETxn

            ' Integer.Parse throws on a non-numeric ID; the exception is caught below and the
            ' transaction is rolled back.
            Cmd.CommandText = "DELETE FROM [M_機関] WHERE 機関ID=" & Integer.Parse(機関ID.Text)
            Cmd.ExecuteNonQuery()

            OLETxn.Commit()

        Catch ex As Exception
            If OLETxn IsNot Nothing Then OLETxn.Rollback()
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。削除処理を中断します。" & vbCrLf & ex.Message, "削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Exit Sub
        End Try

        StatusBarLabel.Text = ""
        '初期状態へ
        画面クリア()

        ' After a successful delete, the form returns to mode selection with the ID cleared and ID
        ' entry and search disabled.
        Panel.Enabled = False
        機関ID.Text = ""
        機関ID.Enabled = False
        lbl_機関ID.Enabled = False
        Btn_検索.Enabled = False

        処理区分.Enabled = True
        lbl_処理区分.Enabled = True
        処理区分.Focus()

    End Sub
#End Region

End Class
