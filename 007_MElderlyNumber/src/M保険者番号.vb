' A Windows Forms form that declares its text box fields, unsized arrays for grouping its labels
' and text boxes, and a fixed 500-slot array of MyResult values. The constructor builds the
' controls through InitializeComponent, and Dispose releases the components container before
' handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numbered text boxes are declared out of numeric order; WithEvents lets any Handles
    ''' clauses stay attached when a field is reassigned.
    ''' </summary>
    Friend WithEvents txt_市町村名03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名15 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名00 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_市町村名14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名06 As System.Windows.Forms.TextBox

    '項目コントロール配列化
    Private Ctrl_行() As Label
    ''' <summary>
    ''' The control arrays have no size and stay Nothing until something assigns them.
    ''' </summary>
    Private Ctrl_CD() As TextBox
    Private Ctrl_名称() As TextBox
    Private Ctrl_市町村名() As TextBox
    Private Ctrl_所在地() As TextBox
    ''' <summary>
    ''' VB gives an upper bound here, so indices 0 through 499 make 500 elements.
    ''' </summary>
    Private Mデータ(499) As MyResult

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then those
    ''' fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure MyBase.Dispose runs even if disposing the components
        ' throws.
        Try
            ' The components container is released only on an explicit Dispose, not on a finalizer
            ' pass.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
