' Designer half of a calendar entry form: it declares per-cell arrays of labels, check boxes,
' combo boxes and text boxes, one dialog instance and a month-end day value, and releases designer
' components on disposal.
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on the disposing pass, and only when the designer
            ' created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is released even if the container's disposal
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Created with the form, so one dialog instance lasts as long as the form.
    ''' </summary>
    Private F患者Dialog As New M患者Dialog

    Public Ctrl_日() As System.Windows.Forms.Label               '日 0~30
    Public Ctrl_施術A() As System.Windows.Forms.CheckBox         '施術A      1×7×5(日×曜日×行）
    Public Ctrl_施術B() As System.Windows.Forms.CheckBox         '施術B      1×7×5(日×曜日×行）
    Public Ctrl_施術C() As System.Windows.Forms.CheckBox         '施術C      1×7×5(日×曜日×行）
    Public Ctrl_訪問() As System.Windows.Forms.CheckBox          '訪問       1×7×5(日×曜日×行）
    Public Ctrl_前患家名() As System.Windows.Forms.ComboBox      '前患家名   1×7×5(日×曜日×行）
    Public Ctrl_施術者番号() As System.Windows.Forms.TextBox     '施術者番号 1×7×5(日×曜日×行）
    Public Ctrl_施術FLG() As Label                                   '施術FLG
    Private w末日 As Integer                                        '当月度の最終日

    'KH(KeyHit)     ：五十音での入力行指定の場合の行の値(2～10,99)
    '               ：99の時は、ヘッダーへの入力を示し、2～10の場合は行の値

    Private w_ActiveCtl As Control

    Private aScale率 As Decimal = 1

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the designer-built controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
