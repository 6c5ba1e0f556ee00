' Declares the controls and per-form state of the 連続印刷 window as a designer-generated partial
' Windows Forms class; construction builds the controls and disposal releases the component
' container before the base form.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal
Imports E_ContinuousPrint.My.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Chk_往療内訳表 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_施術報告書 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_状態記入書 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_チェックON As System.Windows.Forms.Button
    Friend WithEvents Btn_チェックOFF As System.Windows.Forms.Button
    Friend WithEvents Chk_共済 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_組合 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_協会 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_退職者 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_国保 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_施術録表 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_施術録裏 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_後高 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_一部負担金明細書 As System.Windows.Forms.Button
    Friend WithEvents Btn_福祉医療 As System.Windows.Forms.Button
    Friend WithEvents Chk_福祉医療 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_領収書 As System.Windows.Forms.Button
    Friend WithEvents Btn_患者一覧表 As System.Windows.Forms.Button
    Friend WithEvents Btn_診断書 As System.Windows.Forms.Button
    Friend WithEvents Btn_同意書 As Button
    Friend WithEvents Btn_様式用紙福 As Button

	Private w上余白 As Double
	Private w左余白 As Double
	Private w下余白 As Double
	Private w右余白 As Double
	''' <summary>
	''' Field initializers run before the constructor body, so this dialog exists before
	''' InitializeComponent is called.
	''' </summary>
	Private F患者Dialog As New M患者Dialog
	''' <summary>
	''' Being Private, only this class can change this flag; it starts at 0.
	''' </summary>
	Private 連続印刷中断FLG As Integer = 0


	''' <summary>
	''' Unlike the flag above, this one is Public, so code outside the form can set it.
	''' </summary>
	Public K償還払FLG As Integer = 0

	''' <summary>
	''' A class-level Dim is Private in VB, so this counter is visible only inside the form.
	''' </summary>
	Dim Z連続印刷順 As Integer = 0

	Dim wレセプト様式 As Integer = 1             '1:標準版 2:施術版

    ''' <summary>
    ''' Without this call the WithEvents control fields would stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose and is skipped when Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
