' Lets the user pick a practitioner from the M_機関 table and make that choice the current one. Load
' opens the shared connection, fills the combo box and preselects M機関ID. The switch button then
' keeps that connection and command open for its work: it writes the new ID to the INI file,
' updates M_管理 and refreshes the main menu label. FormClosed releases the connection and command.
Imports System.Data.OleDb
Public Class  施術者切替Dialog
    Inherits System.Windows.Forms.Form

    Private Sub 施術者切替_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim w_DataTable As New DataTable

        ' Because ID is the primary key, a duplicate 機関ID from the query makes Rows.Add throw.
        Dim wkColumn As DataColumn = w_DataTable.Columns.Add("ID", Type.GetType("System.Int32"))
        'フィールド名定義
        w_DataTable.Columns.Add("施術者名", Type.GetType("System.String"))
        Dim wkRow As DataRow

        w_DataTable.PrimaryKey = New DataColumn() {wkColumn}

        'DB OLEオープン
        Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" &
                                  "DATA SOURCE=" & DATA_Path & Dataフォルダ & "\Data.dat;" &
                                  "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        ' The connection stays open while the dialog is shown so the switch button can reuse Cmd.
        Cnn.Open()

        'レコードセット
        Cmd = Cnn.CreateCommand

        Cmd.CommandText = "SELECT 機関ID,施術者名 FROM [M_機関] ORDER BY 機関ID"

        Rdr = Cmd.ExecuteReader()
        While Rdr.Read
            wkRow = w_DataTable.NewRow
            wkRow("ID") = Rdr("機関ID")
            wkRow("施術者名") = CType(Rdr("施術者名").ToString(), String)
            w_DataTable.Rows.Add(wkRow)
        End While
        Rdr.Close()

        'DataTableに対して変更が加えられたことを保存する
        ' （データベースに反映されない）
        w_DataTable.AcceptChanges()

        Cmb_施術者.DataSource = w_DataTable
        Cmb_施術者.DisplayMember = "施術者名"
        Cmb_施術者.ValueMember = "ID"

        Cmb_施術者.SelectedValue = M機関ID

    End Sub

    ''' <summary>
    ''' Cmd and Cnn are only set in Load, so this relies on Load having run.
    ''' </summary>
    Private Sub 施術者切替_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        'レコードセットのクローズ
        Cmd.Dispose()

        'DBクローズ
        Cnn.Close()
        Cnn.Dispose()

    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()

    End Sub

    Private Sub Btn_施術者切替_Click(sender As Object, e As EventArgs) Handles Btn_施術者切替.Click
        ' The old ID is kept so a failed INI write can restore M機関ID.
        Dim w_旧機関ID = M機関ID
        M機関ID = Integer.Parse(Cmb_施術者.SelectedValue)

        '/** INIファイル書き込み
        Me.ToolStripStatusLabel.Text = "INIファイル（PERSON・NO)変更中..."

        w_RC = -1
        w_RC = WritePrivateProfileString("PERSON", "NO", M機関ID, 環境INI_Path)

        ' WritePrivateProfileString returns zero on failure, and the database is then left
        ' untouched.
        If w_RC = 0 Then
            M機関ID = w_旧機関ID
            MessageBox.Show("施術者切替(INIファイル更新)にてエラーが発生しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.ToolStripStatusLabel.Text = " 管理マスタ・施術情報 更新中...しばらくお待ち下さい"

        ' DoEvents lets the status text repaint before the UPDATE blocks.
        System.Windows.Forms.Application.DoEvents()

        '--- 管理マスタ ---------------------------------------------
        Cmd.CommandText = "UPDATE [M_管理]" &
                    " SET 機関ID=" & M機関ID

        ' The UPDATE has no WHERE clause, so every M_管理 row gets the new 機関ID.
        Cmd.ExecuteNonQuery()

        メインメニュー.lbl_施術者名.Text = "（施術者） " & Cmb_施術者.Text

        Me.Close()

    End Sub
End Class
