' Partial form class that declares public WithEvents controls (check boxes, labels, text boxes, a
' combo box and a button) and, on each activation while the form has non-zero opacity, redraws a
' data grid and resets the grid's height and a button's caption.
Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses.
    ''' </summary>
    Public WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents KH施術なし As System.Windows.Forms.CheckBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents KH前患家名 As System.Windows.Forms.ComboBox
    Public WithEvents KH訪問 As System.Windows.Forms.CheckBox
    Public WithEvents KH施術者番号 As System.Windows.Forms.TextBox
    Public WithEvents 施術FLG As System.Windows.Forms.Label
    Public WithEvents KH施術 As System.Windows.Forms.CheckBox
    Public WithEvents KH日 As System.Windows.Forms.Label
    Public WithEvents HK訪問色4 As System.Windows.Forms.Label
    Public WithEvents HK訪問色3 As System.Windows.Forms.Label
    Public WithEvents HK訪問色2 As System.Windows.Forms.Label
    Public WithEvents HK訪問色1 As System.Windows.Forms.Label
    Public WithEvents Lbl_初療日 As System.Windows.Forms.Label
    Public WithEvents Btn_経過所見内容削除 As System.Windows.Forms.Button
    Public WithEvents lbl_経過所見 As System.Windows.Forms.Label

    Private Sub 施術シート_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' At Opacity 0 the form is fully transparent, so activation then skips the grid redraw and
        ' the layout reset.
        If (Me.Opacity <> 0) Then
            往療DataGridView表示()
            ' The height goes back to 113 on every activation, whatever height was set earlier.
            Me.DataGridView.Height = 113
            ' Each character sits on its own line via vbCrLf, giving a vertical caption; the
            ' trailing space adds a final line holding only a space.
            Me.Btn_拡大表示.Text = "拡" & vbCrLf & "大" & vbCrLf & "表" & vbCrLf & "示" & vbCrLf & " "
        End If
    End Sub

End Class
