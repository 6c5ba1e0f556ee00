' Declares part of the 施術シート Windows Forms form: the override that disposes its designer
' components, fields for eight grid text columns, public arrays of labels, check boxes, combo
' boxes and text boxes, and two private values. The constructor does nothing but call
' InitializeComponent.
Imports Crystal = CrystalDecisions.CrystalReports.Engine        'クリスタル
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True) and only if the
            ' container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 住所 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 距離 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 回数 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ﾚｾﾌﾟﾄ患家名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents レセ距離 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents レセ回数 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 行 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 同料金FLG As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These arrays are declared without a size, so each is Nothing until it is assigned an array.
    ''' </summary>
    Public Ctrl_日() As Label
    Public Ctrl_施術A() As CheckBox
    Public Ctrl_施術B() As CheckBox
    Public Ctrl_施術C() As CheckBox
    Public Ctrl_訪問() As CheckBox
    Public Ctrl_前患家名() As ComboBox
    Public Ctrl_施術者番号() As TextBox
    Public Ctrl_施術FLG() As Label

    Private w末日 As Integer


    ''' <summary>
    ''' Starts at 1, and nothing in this part changes it.
    ''' </summary>
    Dim aScale率 As Decimal = 1

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
