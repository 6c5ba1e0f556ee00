' Partial class of the treatment calendar input form that declares its public checkbox, label,
' text box and combo box controls and prepares the form when it loads. On load it picks the
' selection colours, scales the grid's sizes by the form's scaling ratio, shows the form and pumps
' pending messages, then switches the ja-JP culture object to the Japanese era calendar for later
' date formatting.
Imports System.Globalization

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these controls.
    ''' </summary>
    Public WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents KH施術なし As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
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
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents db変形部位_左下肢 As System.Windows.Forms.Label
    Public WithEvents db変形部位_左上肢 As System.Windows.Forms.Label
    Public WithEvents db変形部位_右下肢 As System.Windows.Forms.Label
    Public WithEvents db変形部位_右上肢 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents db施術部位2_左下肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位2_左上肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位2_右下肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位2_右上肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位2_躰幹 As System.Windows.Forms.Label
    Public WithEvents db施術部位_左下肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位_左上肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位_右下肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位_右上肢 As System.Windows.Forms.Label
    Public WithEvents db施術部位_躰幹 As System.Windows.Forms.Label
    Public WithEvents Lbl_初療日 As System.Windows.Forms.Label
    Public WithEvents Btn_連続発行 As System.Windows.Forms.CheckBox
    Public WithEvents Btn_経過所見内容削除 As System.Windows.Forms.Button
    Public WithEvents lbl_経過所見 As System.Windows.Forms.Label

    Private Sub 施術カレンダー入力_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' In high contrast mode the system highlight colours replace the custom selection colours,
        ' so selected cells stay readable.
        If SystemInformation.HighContrast Then
            '選択した際の色（ハイコントラストの場合）
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        '選択した際の色
        Dim style As DataGridViewCellStyle = DataGridView.RowTemplate.DefaultCellStyle
        ' The style belongs to the row template, so only rows created after this point take these
        ' selection colours.
        style.SelectionBackColor = 選択BackColor
        style.SelectionForeColor = 選択ForeColor

        ' The labels are cleared so no placeholder text shows before data is loaded.
        Lbl_初療日.Text = ""

        lbl_施術者番号.Text = ""
        ' Ratio of the design scaling height to 96; for example, a height of 120 gives 1.25.
        aScale率 = Me.AutoScaleDimensions.Height / 96

        With DataGridView
            ' With a ratio of 1.25, a header height of 23 becomes CInt(28.75) = 29.
            .ColumnHeadersHeight = CInt(.ColumnHeadersHeight * aScale率)
            .RowTemplate.Height = CInt(.RowTemplate.Height * aScale率)
            .RowHeadersWidth = CInt(.RowHeadersWidth * aScale率)
            ' Only the first five columns are scaled, so the grid must already have at least five
            ' columns.
            For r As Integer = 0 To 4
                .Columns(r).Width = CInt(.Columns(r).Width * aScale率)
            Next
        End With

        ' The form is shown and pending messages are processed, so it paints before the calendar
        ' change below.
        Me.Show()
        Application.DoEvents()
        ' Dates formatted with this culture then show Japanese era years instead of Gregorian
        ' years.
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar

    End Sub

End Class
