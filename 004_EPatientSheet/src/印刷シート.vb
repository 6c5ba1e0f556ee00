<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls InitializeComponent first; the control fields declared below have no initializers of
    ''' their own.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when disposing is True, as on an explicit Dispose call,
            ' and only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base Form cleanup still runs even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the partial class bind to these controls' events.
    ''' </summary>
    Friend WithEvents rbtn_標準 As RadioButton
    Friend WithEvents rbtn_施術 As RadioButton
    Friend WithEvents rbtn_データ As RadioButton
    Friend WithEvents Btn_一部負担金明細書 As Button
    Friend WithEvents Btn_一部負担金明細書1日 As Button
    Friend WithEvents Btn_福祉医療 As Button
    Friend WithEvents Btn_診断書 As Button
    Friend WithEvents Btn_同意書 As Button
    Friend WithEvents Btn_同意依頼状 As Button
    Friend WithEvents Btn_施術報告書 As Button
    Friend WithEvents Btn_様式用紙福 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents lbl_往療回 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents lbl_施術回 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label47 As Label
End Class
