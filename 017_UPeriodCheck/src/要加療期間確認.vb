Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Text.Encoding

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_行04 As Label
    Friend WithEvents lbl_行05 As Label
    Friend WithEvents lbl_行06 As Label
    Friend WithEvents lbl_行07 As Label
    Friend WithEvents lbl_行08 As Label
    Friend WithEvents lbl_行09 As Label
    Friend WithEvents lbl_行19 As Label
    Friend WithEvents lbl_行18 As Label
    Friend WithEvents lbl_行10 As Label
    Friend WithEvents lbl_行17 As Label
    Friend WithEvents lbl_行16 As Label
    Friend WithEvents lbl_行11 As Label
    Friend WithEvents lbl_行15 As Label
    Friend WithEvents lbl_行12 As Label
    Friend WithEvents lbl_行13 As Label
    Friend WithEvents lbl_行14 As Label

    ''' <summary>
    ''' Class-level Dim makes these arrays Private, and they hold Nothing until assigned; indexing
    ''' one before that throws NullReferenceException.
    ''' </summary>
    Dim Ctrl_行() As Label
    ''' <summary>
    ''' Every Ctrl_ array should hold twenty controls, with the row's suffix 00-19 as its index, so
    ''' that one index reaches all the cells of a row.
    ''' </summary>
    Dim Ctrl_ID() As Label
    Dim Ctrl_患者名() As Label
    Dim Ctrl_前回交付() As Label
    Dim Ctrl_月平均() As Label
    Dim Ctrl_期間S() As Label
    Dim Ctrl_期間E() As Label
    Dim Ctrl_不正() As Label

    ''' <summary>
    ''' Each approval cell has both a checkbox and a label, kept in two parallel arrays that must
    ''' use the same index for the same row.
    ''' </summary>
    Dim Ctrl_許可() As CheckBox
    Dim Ctrl_許可lbl() As Label

    ''' <summary>
    ''' Rows 0 to 999, one per patient, matching the scroll bar's Maximum of 999; its length and the
    ''' twenty visible rows are separate numbers, so a scroll position must be range-checked against
    ''' it.
    ''' </summary>
    Private Mデータ(999) As MyResult

    ''' <summary>
    ''' These are Public, so other code can use the same connection; while zRdr is open, ADO.NET
    ''' does not let another reader run on that connection, so close zRdr before the next command
    ''' executes.
    ''' </summary>
    Public zCnn As OleDbConnection
    Public zCmd As OleDbCommand
    Public zRdr As OleDbDataReader

End Class
