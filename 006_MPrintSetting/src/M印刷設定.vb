' Declares the designer half of a Windows Forms dialog, whose fields are its controls:
' summary-sheet checkboxes numbered 00 to 17, labels numbered 00 to 19 and number combo boxes
' numbered 00 to 19. The constructor builds those controls through InitializeComponent, and
' Dispose releases the component container. Private arrays group controls by column type (row
' label, CD text box, name label, number combo, delegation combo, summary checkbox and label). A
' MyResult buffer declared with bound 499 holds 500 entries, indexed 0 to 499.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M印刷設定
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every WithEvents control field is
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are disposed only on an explicit Dispose call (disposing True), not on
            ' the finalizer path, where managed objects may already be collected.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in other parts of this partial class bind to these
    ''' controls' events.
    ''' </summary>
    Friend WithEvents chk_総括票17 As CheckBox
    Friend WithEvents chk_総括票16 As CheckBox
    Friend WithEvents chk_総括票15 As CheckBox
    Friend WithEvents chk_総括票14 As CheckBox
    Friend WithEvents chk_総括票13 As CheckBox
    Friend WithEvents chk_総括票12 As CheckBox
    Friend WithEvents chk_総括票11 As CheckBox
    Friend WithEvents chk_総括票10 As CheckBox
    Friend WithEvents chk_総括票09 As CheckBox
    Friend WithEvents chk_総括票08 As CheckBox
    Friend WithEvents chk_総括票07 As CheckBox
    Friend WithEvents chk_総括票06 As CheckBox
    Friend WithEvents chk_総括票05 As CheckBox
    Friend WithEvents chk_総括票04 As CheckBox
    Friend WithEvents chk_総括票03 As CheckBox
    Friend WithEvents chk_総括票02 As CheckBox
    Friend WithEvents chk_総括票01 As CheckBox
    Friend WithEvents lbl_総括票19 As Label
    Friend WithEvents lbl_総括票18 As Label
    Friend WithEvents lbl_総括票17 As Label
    Friend WithEvents lbl_総括票16 As Label
    Friend WithEvents lbl_総括票15 As Label
    Friend WithEvents lbl_総括票14 As Label
    Friend WithEvents lbl_総括票13 As Label
    Friend WithEvents lbl_総括票12 As Label
    Friend WithEvents lbl_総括票11 As Label
    Friend WithEvents lbl_総括票10 As Label
    Friend WithEvents lbl_総括票09 As Label
    Friend WithEvents lbl_総括票08 As Label
    Friend WithEvents lbl_総括票07 As Label
    Friend WithEvents lbl_総括票06 As Label
    Friend WithEvents lbl_総括票05 As Label
    Friend WithEvents lbl_総括票04 As Label
    Friend WithEvents lbl_総括票03 As Label
    Friend WithEvents lbl_総括票02 As Label
    Friend WithEvents lbl_総括票01 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents chk_総括票00 As CheckBox
    Friend WithEvents lbl_総括票00 As Label
    ''' <summary>
    ''' The combo boxes are declared out of numeric order, but the numeric suffix in each name is
    ''' what tells them apart, not the order of declaration.
    ''' </summary>
    Friend WithEvents Cmb_番号01 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Cmb_番号00 As ComboBox
    Friend WithEvents Cmb_番号03 As ComboBox
    Friend WithEvents Cmb_番号02 As ComboBox
    Friend WithEvents Cmb_番号07 As ComboBox
    Friend WithEvents Cmb_番号06 As ComboBox
    Friend WithEvents Cmb_番号05 As ComboBox
    Friend WithEvents Cmb_番号04 As ComboBox
    Friend WithEvents Cmb_番号09 As ComboBox
    Friend WithEvents Cmb_番号08 As ComboBox
    Friend WithEvents Cmb_番号19 As ComboBox
    Friend WithEvents Cmb_番号18 As ComboBox
    Friend WithEvents Cmb_番号17 As ComboBox
    Friend WithEvents Cmb_番号16 As ComboBox
    Friend WithEvents Cmb_番号15 As ComboBox
    Friend WithEvents Cmb_番号14 As ComboBox
    Friend WithEvents Cmb_番号13 As ComboBox
    Friend WithEvents Cmb_番号12 As ComboBox
    Friend WithEvents Cmb_番号11 As ComboBox
    Friend WithEvents Cmb_番号10 As ComboBox

    ''' <summary>
    ''' These arrays have no bounds, so each stays Nothing until it is assigned, and indexing it
    ''' earlier throws a NullReferenceException.
    ''' </summary>
    Private Ctrl_行() As System.Windows.Forms.Label                 '// 行      （ラベル）
    Private Ctrl_CD() As System.Windows.Forms.TextBox               '// CD      （テキスト）
    Private Ctrl_名称() As System.Windows.Forms.Label               '// 名称    （ラベル）
    Private Ctrl_番号() As System.Windows.Forms.ComboBox            '// 番号    （コンボ）
    Private Ctrl_委任() As System.Windows.Forms.ComboBox            '// 委任    （コンボ）
    Private Ctrl_総括票() As System.Windows.Forms.CheckBox          '// 総括票  （チェック）
    Private Ctrl_総括票lbl() As System.Windows.Forms.Label          '// 総括票  （ラベル）

    ''//*********************************************************************
    ''// フィールド宣言
    ''//*********************************************************************
    Private Mデータ(499) As MyResult

End Class
