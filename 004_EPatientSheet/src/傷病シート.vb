' Windows Forms window, marked as designer-generated, that holds a toolbar with three labels, four
' integer fields preset to fixed values and an empty string field; the constructor builds the
' controls, and Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 傷病シート
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents lbl_当月度 As ToolStripLabel
    Friend WithEvents lbl_施術者名 As ToolStripLabel

    Dim レセ摘要Height As Integer = 316
    Dim 依頼書症状Height As Integer = 288
    Dim 依頼書施術内容Height As Integer = 288
    Dim 紹介状Height As Integer = 218
    Dim s傷病名 As String = ""

    ''' <summary>
    ''' InitializeComponent runs first, so the WithEvents controls exist before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the component
        ' container throws; components is released only when disposing is True and it is not
        ' Nothing.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
