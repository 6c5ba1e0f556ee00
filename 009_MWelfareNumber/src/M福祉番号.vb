' A Windows Forms form that lays out numbered rows of paired text boxes (a CD box and a 名称 box
' sharing a suffix), row labels named lbl_行 with the same kind of suffix, and tool strip buttons
' for inserting and deleting rows. Untyped arrays hold the per-row controls, and a fixed 480-slot
' MyResult array holds record data alongside them. Dispose releases the container's components
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M福祉番号
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls pair up by their numeric suffix, so txt_CD39 and txt_名称39 belong to the same row.
    ''' </summary>
    Friend WithEvents txt_名称21 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD20 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD39 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称39 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD38 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称38 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD37 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称37 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD36 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行30 As System.Windows.Forms.Label
    Friend WithEvents txt_名称36 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行31 As System.Windows.Forms.Label
    Friend WithEvents txt_CD35 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行32 As System.Windows.Forms.Label
    Friend WithEvents txt_名称35 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行33 As System.Windows.Forms.Label
    Friend WithEvents txt_CD34 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行34 As System.Windows.Forms.Label
    Friend WithEvents txt_名称34 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行35 As System.Windows.Forms.Label
    Friend WithEvents txt_CD33 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行36 As System.Windows.Forms.Label
    Friend WithEvents txt_名称33 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行37 As System.Windows.Forms.Label
    Friend WithEvents txt_CD32 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行38 As System.Windows.Forms.Label
    Friend WithEvents txt_名称32 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行39 As System.Windows.Forms.Label
    Friend WithEvents txt_CD31 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称30 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称31 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD30 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to the Click events of the insert and delete buttons.
    ''' </summary>
    Friend WithEvents Btn_行挿入 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_行削除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' These arrays have no size and stay Nothing until assigned, so indexing them earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim Ctrl_行() As System.Windows.Forms.Label
    Dim Ctrl_CD() As System.Windows.Forms.TextBox
    Dim Ctrl_名称() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The upper bound of 479 gives 480 slots, indexed 0 to 479.
    ''' </summary>
    Dim Mデータ(479) As MyResult

    ''' <summary>
    ''' Any setup that uses the control fields must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if components.Dispose throws.
        Try
            ' When disposing is False, managed components are left alone. components may also be
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
