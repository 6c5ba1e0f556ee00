' A Windows form that disposes its designer components, and declares arrays for per-row label and
' text box controls plus a fixed 500-entry MyResult buffer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still releases its resources even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private Ctrl_行 As Label()
    Private Ctrl_CD As TextBox()
    Private Ctrl_名称 As TextBox()
    Private Ctrl_所在地 As TextBox()
    ''' <summary>
    ''' The upper bound 499 gives 500 elements, indexed 0 to 499.
    ''' </summary>
    Private Mデータ(499) As MyResult

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
