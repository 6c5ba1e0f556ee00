Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 印刷シート
    Inherits System.Windows.Forms.Form

    Public WithEvents 備考 As System.Windows.Forms.TextBox
    Public WithEvents 保険外名 As TextBox
    Public WithEvents Chk_申請者名印字FLG As CheckBox
    Public WithEvents Chk_まる福申請者名印字FLG As CheckBox
    Public WithEvents Chk_福祉番号印字FLG As CheckBox

#Region " ================ 共通印刷プロシージャ（様式用紙） ================ "
    Private Sub Btn_様式用紙_Click(sender As Object, e As EventArgs) Handles Btn_様式用紙.Click, Btn_様式用紙福.Click

        Const REP_REC = "Receipt"

        Dim TBL_RecPat As DataTable
        Dim EX_糖 As Double


        Dim Top_mgn = 0.0
        Dim Left_mgn = 0.0
        Dim Bottom_mgn = 0.0
        Dim Right_mgn = 0.0

        Dim Section As String
        Dim Section_Key As String
        Dim return_值 As Short

        Dim REP_NM = REP_REC

        Dim REP_Key As String

        REP_Key = "レセプト様式"
        Section_Key = "TYPE"
        return_值 = 0
        ' A TYPE value of 0 in the レセプト様式 settings forces the OLD_ report layout whatever the
        ' month.
        If 余白設定読込(REP_Key, Section_Key, return_值) = 0 Then
            REP_NM = "OLD_" & REP_REC
        End If
        ' This is a text comparison, so M月度 must use the same zero-padded yyyy/MM/dd form for
        ' earlier months to sort below the cutoff and get the OLD_ layout.
        If M月度 <= "2024/09/01" Then
            REP_NM = "OLD_" & REP_REC
        End If


        ' Btn_様式用紙 writes the receipt name flag; the welfare button writes the まる福 flag instead.
        If sender Is Btn_様式用紙 Then
            If Chk_申請者名印字FLG.Enabled Then
                If Chk_申請者名印字FLG.Checked = True Then
                    repDataSet.tblレセプト患者.Rows(0).Item("委任欄氏名FLG") = 1
                Else
                    repDataSet.tblレセプト患者.Rows(0).Item("委任欄氏名FLG") = 0
                End If
            End If
        Else
            If Chk_まる福申請者名印字FLG.Enabled Then
                If Chk_まる福申請者名印字FLG.Checked = True Then
                    repDataSet.tblレセプト患者.Rows(0).Item("まる福委任欄氏名FLG") = 1
                Else
                    repDataSet.tblレセプト患者.Rows(0).Item("まる福委任欄氏名FLG") = 0
                End If
            End If
        End If

        ' The 連合会FLG row value is saved, cleared for printing, and put back after the preview.
        ' Restoring only when it was nonzero is enough, because clearing a zero changes nothing.
        Dim G_連合会FLG As Integer
        G_連合会FLG = 0
        If Chk_福祉番号印字FLG.Enabled Then
            If Not Chk_福祉番号印字FLG.Checked Then
                G_連合会FLG = repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG")
                repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG") = 0
            End If
        End If

        ' Welfare numbers print whenever the checkbox is disabled; only an enabled, unchecked box
        ' suppresses them.
        If Chk_福祉番号印字FLG.Enabled And Chk_福祉番号印字FLG.Checked = False Then
            repDataSet.tblレセプト患者.Rows(0).Item("連合会福祉番号FLG") = 0
        Else
            repDataSet.tblレセプト患者.Rows(0).Item("連合会福祉番号FLG") = 1
        End If


        Dim Top As Double = 0.0
        Dim Left As Double = 0.0
        Dim Bottom As Double = 0.0
        Dim Right As Double = 0.0
        Dim Zoom As Double = 100.0
        Dim Key1 As String = "" ' INIファイルSECTION内KEY値
        Dim Key2 As String = "" ' INIファイルKEY値
        Dim P_seikyu As Integer

        Key2 = ""

        If sender.Name = "Btn_様式用紙" Then
            Key1 = "レセプト"
        Else
            Key1 = "まる福"
        End If
        Section_Key = "TOPMARGIN"
        return_值 = 0
        Top_mgn = 余白設定読込(Key1, Section_Key, return_值)
        ' -1 is the read-failure result, so a margin of exactly -1 can never be configured.
        If Top_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Top = Top_mgn
        Section_Key = "LEFTMARGIN"
        return_值 = 0
        Left_mgn = 余白設定読込(Key1, Section_Key, return_值)
        If Left_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Left = Left_mgn
        Section_Key = "BOTTOMMARGIN"
        return_值 = 0
        Bottom_mgn = 余白設定読込(Key1, Section_Key, return_值)
        If Bottom_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Bottom = Bottom_mgn
        Section_Key = "RIGHTMARGIN"
        return_值 = 0
        Right_mgn = 余白設定読込(Key1, Section_Key, return_值)
        If Right_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Right = Right_mgn


        ToolStripStatusLabel.Text = "様式用紙／レポート初期化中..."
        ' Repaints the status text before the report load blocks the UI thread.
        Application.DoEvents()
        Dim Cry_Rep As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Cry_Rep
            .FileName = Report_Path & REP_NM & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            Dim Margins As PageMargins = .PrintOptions.PageMargins
            With Margins
                ' Margin settings are read in centimetres: ×10 gives millimetres, and ×56.6929
                ' gives twips (1440 per inch ÷ 25.4), which Crystal margins use. For example, 1.5
                ' gives 15 mm, which is about 850 twips.
                .topMargin = Top * 10 * 56.6929 '１ミリあたり56.6929
                .leftMargin = Left * 10 * 56.6929
                .bottomMargin = Bottom * 10 * 56.6929
                .rightMargin = Right * 10 * 56.6929
            End With
            .PrintOptions.ApplyPageMargins(Margins)
            .SetParameterValue("印刷様式FLG", IIf(sender.Name = "Btn_様式用紙", 0, 1))
            ' The main report and the 摘要 subreport each need their own parameter value.
            .SetParameterValue("印刷様式FLG", IIf(sender.Name = "Btn_様式用紙", 0, 1), "摘要")
            'カスタマイズ
            .SetParameterValue("施術印字FLG", 1)
            ' The same flag is set separately in each named subreport.
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            Using Rview As New Preview_Frm
                CRレポート名 = "様式用紙（" & IIf(sender.Name = "Btn_様式用紙", "レセプト", "福祉医療") & "）"
                Rview.CrystalReportViewer.ReportSource = Cry_Rep
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()
                Rview.CrystalReportViewer.Zoom(Zoom)
                Rview.ShowDialog(Me)
                Rview.Dispose()
            End Using
            .Dispose()
        End With
        If G_連合会FLG <> 0 Then
            repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG") = G_連合会FLG
        End If
        Me.ToolStripStatusLabel.Text = ""
    End Sub
#End Region

#Region "テキストボックス（数値）"
    Private Sub txt_金額_Enter(Sender As Object, e As EventArgs)
        ' Commas are removed on entry so the field is edited as plain digits.
        Sender.Text = Sender.Text.Replace(",", "")
    End Sub

    Private Sub txt_金額_Leave(Sender As Object, e As EventArgs)
        If Not String.IsNullOrEmpty(Sender.Text.Trim) Then
            ' The text must be digits within Integer range, or Parse throws. For example, 12345
            ' becomes "12,345".
            Sender.Text = FormatNumber(Integer.Parse(Sender.Text), 0, TriState.True, TriState.UseDefault, TriState.True)
        End If
    End Sub
#End Region

#Region "テキストボックス（初期化・表示関連"
    ''' <summary>
    ''' Clearing the other two options explicitly keeps the three choices mutually exclusive.
    ''' </summary>
    Private Sub rbtn_標準_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_標準.CheckedChanged
        If Sender.Checked = True Then
            rbtn_データ.Checked = False
            rbtn_施術.Checked = False
        End If
    End Sub
    Private Sub rbtn_施術_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_施術.CheckedChanged
        ' The chosen non-standard option is shown in dark red.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.DarkRed
            rbtn_標準.Checked = False
            rbtn_データ.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
    Private Sub rbtn_データ_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_データ.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.DarkRed
            rbtn_標準.Checked = False
            rbtn_施術.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
#End Region

#Region "テキストボックス入力制限"
    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)
        If Sender.GetType() Is GetType(TextBox) Then

            ' Number fields with the IME disabled select all so typing overwrites; other fields
            ' put the caret at the end.
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub


    Private Sub TextBox_TextChanged(Sender As Object, e As EventArgs)

        Dim byteAmout As Integer
        Dim byteCount As Integer

        Select Case Sender.Name
            Case "備考"
                byteAmout = 60
            Case "保険外名"
                byteAmout = 20
        End Select

        Dim sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        byteCount = sjisEnc.GetByteCount(Sender.Text)
        ' 備考 allows 60 Shift_JIS bytes and 保険外名 allows 20, so a full-width character counts as 2.
        ' For example, 備考 holds 30 full-width characters.
        If byteAmout < byteCount Then
            Dim bSjisBuffer() As Byte
            bSjisBuffer = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
            Sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(bSjisBuffer, 0, byteAmout)
            Sender.SelectionStart = byteAmout
        End If
    End Sub


#End Region

#Region "テキストボックス（数値)"
    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Control characters stay allowed so Backspace and clipboard shortcuts still work. Pasted
        ' text is not filtered here.
        If Char.IsDigit(e.KeyChar) = False AndAlso _
            Char.IsControl(e.KeyChar) = False Then
            '数字やコントロール文字でない時はイベントをキャンセルする
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox数値_Enter(sender As Object, e As EventArgs)
        ' Commas are removed so editing sees raw digits; Validated adds them back.
        sender.Text = sender.Text.Replace(",", "")
    End Sub
    Private Sub TextBox数値_Validated(sender As Object, e As EventArgs)
        If Not String.IsNullOrEmpty(sender.Text.ToString.Trim) Then
            '数値を3位ごとにコンマ区切り
            sender.Text = FormatNumber(sender.Text.Replace(",", ""), 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
    End Sub

#End Region

#Region "チェックボックス"
    Private Sub Check_CheckedChanged(Sender As Object, e As EventArgs)


        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText

        End If


    End Sub

#End Region

End Class
