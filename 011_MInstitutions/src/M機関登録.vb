' Designer-side part of a Windows Forms form: the constructor builds the form's controls, and
' Dispose frees the component container before disposing the base form.
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel_従事施術者 As System.Windows.Forms.Panel
    Friend WithEvents Panel_師会名 As System.Windows.Forms.Panel

    Private Z県番号 As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block still disposes the base form if freeing the components throws.
        Try
            ' The container is freed only when disposing is True and it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
