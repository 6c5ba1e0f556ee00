' Declares fields for part of a Windows Forms form: a dialog object created along with the form,
' arrays of per-row labels, text boxes and check boxes, and one reference to a single control.
Imports System.Data.OleDb

Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '***宣言******************************************************************
    Private F患者Dialog As New M患者Dialog

    ''' <summary>
    ''' Declared without bounds, so each array stays Nothing until an array is assigned to it.
    ''' </summary>
    Private Ctrl_行() As Windows.Forms.Label
    Private Ctrl_往療ID() As Windows.Forms.TextBox
    ''' <summary>
    ''' Public, unlike the other row arrays, so code outside the form can reach it.
    ''' </summary>
    Public Ctrl_前患家名() As Windows.Forms.TextBox
    Private Ctrl_住所() As Windows.Forms.TextBox
    Private Ctrl_距離() As Windows.Forms.TextBox
    Private Ctrl_特別地域() As Windows.Forms.CheckBox
    Private w_ActiveCtl As Windows.Forms.Control

End Class
