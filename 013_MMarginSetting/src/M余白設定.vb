''' <summary>
''' Edits two pairs of margins, top and left, held in text boxes at positions 0 and 1 of the
''' Ctrl_上余白 and Ctrl_左余白 arrays. Load ends the whole process when GetAppPath returns -1; otherwise
''' it builds both arrays and then fills the boxes through INIファイル読込. F12, from the button or the
''' key, checks every box at indexes 0 To Z余白数 and names a failing one with Z表示名 at the same index.
''' It then asks for confirmation, saves through データ登録 and closes. Esc asks before closing.
''' </summary>
Public Class M余白設定

    Private Sub M余白設定_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'セットアップパス設定
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'コントロール配列（Z余白数 までの余白）
        Ctrl_上余白 = New TextBox() {txt_上余白0, txt_上余白1}
        Ctrl_左余白 = New TextBox() {txt_左余白0, txt_左余白1}

        'INIファイル読込
        StatusBarLabel.Text = "INIファイル（余白設定） 読み込み中..."
        INIファイル読込()
        StatusBarLabel.Text = ""

    End Sub

    Private Sub M余白設定_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                ' Enter acts like Tab: SelectNextControl moves forward over tab stops, including
                ' nested ones, and wraps after the last control.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                Btn_ESC.PerformClick()
        End Select

    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        If MessageBox.Show("終了しますが、よろしいですか？", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        Close()
    End Sub

    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click

        '余白（数値）チェック
        For i As Integer = 0 To Z余白数
            ' Double.TryParse rejects text the key filter still lets through, such as an empty box
            ' or "1..2". The check stops at the first bad box, top before left within each index,
            ' and focuses it.
            If Not Double.TryParse(Ctrl_上余白(i).Text, Nothing) Then
                MessageBox.Show("[" & Z表示名(i) & " 上余白]を確認してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Ctrl_上余白(i).Focus()
                Exit Sub
            End If
            If Not Double.TryParse(Ctrl_左余白(i).Text, Nothing) Then
                MessageBox.Show("[" & Z表示名(i) & " 左余白]を確認してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Ctrl_左余白(i).Focus()
                Exit Sub
            End If
        Next

        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        データ登録()

        MessageBox.Show("保存が完了しました。", "余白設定", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()

    End Sub

    Private Sub txt_余白_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_上余白0.KeyPress, txt_左余白0.KeyPress, txt_上余白1.KeyPress, txt_左余白1.KeyPress
        ' Only digits, the decimal point and control keys such as Backspace reach the box.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "."c Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_余白_Enter(sender As Object, e As EventArgs) Handles txt_上余白0.Enter, txt_左余白0.Enter, txt_上余白1.Enter, txt_左余白1.Enter
        sender.SelectAll()
    End Sub

End Class
