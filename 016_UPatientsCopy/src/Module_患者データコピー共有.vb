' Copies one patient's sheet records from the source ID m患者ID to the target ID z患者ID, then resets
' the monthly fields on the copy, all inside one transaction on zCnn. 患者コピー実行 reads the current
' month from M_管理 and clears the target's rows from seven sheet tables. It calls レコート追加 once per
' table to re-insert the source rows under the target ID, recomputes the age, and blanks the
' receipt, progress-note and report fields before committing. Source rows are read through Cmd
' from Module_ALL and all writes go through zCmd, so both need open connections beforehand.
Option Strict Off

Imports System.Data.OleDb
Module Module_患者データコピー共有

   Public zCnn As OleDbConnection
   Public zCmd As OleDbCommand

   Public m患者ID As String
   Public z患者ID As String

   Public Sub 患者コピー実行()
      Dim Ret As Integer
      Dim wk集計月度 As String
      Dim wk集計月度D As Date
      Dim 年齢 As Integer
      Dim wD As String
      Dim w50号年月 As Integer

      With 患者コピー
         '********************************
         '　集計月度　更新
         '--------------------------------
         .ToolStripStatusLabel.Text = " 管理マスタ（月度）取得中..."
         ' DoEvents lets the status label repaint before the blocking query runs.
         Application.DoEvents()

         zCmd.CommandText = "SELECT 月度 FROM [M_管理]"
         ' This read and the parse below run before the Try, so a failure here reaches the caller
         ' instead of the error dialog; Convert.ToString turns a null result into an empty string.
         wk集計月度 = Convert.ToString(zCmd.ExecuteScalar())
         ' The formatted string is converted back to Date implicitly under Option Strict Off, so
         ' only the date part is kept.
         wk集計月度D = Date.Parse(wk集計月度).ToString("yyyy/MM/dd")

         '********************************
         '　データ　連鎖更新
         '--------------------------------
         'Begin Trans
         Try

            ' zCmd runs the deletes, inserts and updates, and ADO.NET requires a command on a connection
            ' with a pending transaction to carry that transaction.
            OLETxn = zCnn.BeginTransaction
            zCmd.Transaction = OLETxn

            .ToolStripStatusLabel.Text = " 患者データ 追加中..."
            Application.DoEvents()

            zCmd.Parameters.Clear()
            ' One parameter serves all seven DELETEs, since each has a single placeholder.
            zCmd.Parameters.AddWithValue("@患者ID", If(z患者ID, ""))

            zCmd.CommandText = "DELETE FROM [E_患者シート] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "DELETE FROM [E_患者シート（往療）] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            ' The target's （施術） rows are deleted here, but this table is not among those refilled
            ' below, so it ends up with no rows for the target ID.
            zCmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "DELETE FROM [E_患者シート（傷病）] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "DELETE FROM [E_患者シート（人体図）] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "DELETE FROM [E_患者シート（保険証）] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "DELETE FROM [E_患者シート（報告書）] WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            レコート追加("E_患者シート")
            レコート追加("E_患者シート（往療）")
            レコート追加("E_患者シート（傷病）")
            レコート追加("E_患者シート（人体図）")
            レコート追加("E_患者シート（保険証）")
            レコート追加("E_患者シート（報告書）")

            '********************************
            '　年齢　更新
            '--------------------------------
            '　生年月日　⇒　次月　施術開始年月日
            Ret = 0
            ' レコート追加 clears zCmd's parameters for every row, so the ID parameter has to be added
            ' again.
            zCmd.Parameters.Clear()
            zCmd.Parameters.AddWithValue("@患者ID", If(z患者ID, ""))
            zCmd.CommandText = "SELECT * FROM [Q_Z月次更新（年齢更新）] WHERE (患者ID=?)"
            Rdr = zCmd.ExecuteReader()

            If Rdr.HasRows Then
               Rdr.Read()

               '次月算出
               w50号年月 = CInt(wk集計月度D.ToString("yyyyMM") & DateTime.DaysInMonth(wk集計月度D.Year, wk集計月度D.Month))

               ' If the stored year, month or day does not form a valid date, IsDate fails and the
               ' age stays 0.
               wD = Format(Rdr("年"), "0000") & "/" & Format(Rdr("月"), "00") & "/" & Format(Rdr("日"), "00")
               If IsDate(wD) Then
                  Ret = w50号年月 - Integer.Parse(Date.Parse(wD).ToString("yyyyMMdd"))
                  ' Subtracting yyyyMMdd integers and dropping the last four digits counts whole
                  ' years, e.g. 20240331 - 19900410 = 339921, which truncates to 33.
                  Ret = Math.Truncate(Ret / 10000)
               End If
            End If
            ' The reader is closed before the next command on zCmd's connection, which cannot run
            ' while a reader is still open on it.
            Rdr.Close()

            .ToolStripStatusLabel.Text = " 患者データ 更新中..."
            Application.DoEvents()

            ' Age and month are concatenated into the SQL text, while the ID still binds to the
            ' parameter added above; the date is rendered with the current culture's default
            ' format.
            zCmd.CommandText = "UPDATE [E_患者シート] SET " & _
                               "年齢=" & Ret & "," & _
                               "集計月度='" & wk集計月度D & "'," & _
                               "[領収書（年号）]=''," & _
                               "[領収書（年）]=''," & _
                               "[領収書（月）]=''," & _
                               "[領収書（日）]=''," & _
                               "[領収書（保険外名）]=''," & _
                               "[領収書（保険外料金）]=0," & _
                               "[領収書（備考）]=''," & _
                               "[返戻FLG]=0," & _
                               "[初検料FLG]=0 " & _
                               "WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "UPDATE [E_患者シート（傷病）] SET " & _
                               "施術経過所見=''," & _
                               "加療期間許可FLG=0 " & _
                                "WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            zCmd.CommandText = "UPDATE [E_患者シート（報告書）] SET " & _
                               "施術報告書交付FLG=0," & _
                               "[施術報告書（平均）]=''," & _
                               "[交付日（年号）]=''," & _
                               "[交付日（年）]=0, " & _
                               "[交付日（月）]=0, " & _
                               "[交付日（日）]=0," & _
                               "[評価日（年号）]=''," & _
                               "[評価日（年）]=0, " & _
                               "[評価日（月）]=0, " & _
                               "[評価日（日）]=0 " & _
                               "WHERE (患者ID=?)"
            zCmd.ExecuteNonQuery()

            ' Commits only once the deletes, inserts and resets have all succeeded.
            OLETxn.Commit()

         Catch ex As Exception     'エラー時の処理
            ' A failure mid-read can leave the reader open; the rollback also undoes the deletes,
            ' so the target's earlier rows survive.
            If Not Rdr Is Nothing AndAlso Not Rdr.IsClosed Then Rdr.Close()
            If Not OLETxn Is Nothing Then OLETxn.Rollback()
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Err.Clear()
            ' Exit Sub skips the success message below.
            Exit Sub
         End Try
       
         MessageBox.Show("患者データをコピーしました。" & vbCrLf & vbCrLf & " 【患者IDは " & z患者ID & " です】", "患者コピー", MessageBoxButtons.OK, MessageBoxIcon.Information)

      End With

   End Sub

   Private Sub レコート追加(ByVal Tbll名 As String)
      Dim wFL1 As String
      Dim wFL2 As String
      Dim i As Integer

      wFL1 = ""
      wFL2 = ""
      ' Reads the source rows through Cmd; the reader stays open while zCmd writes one INSERT per
      ' source row.
      Cmd.Parameters.Clear()
      Cmd.Parameters.AddWithValue("@患者ID", If(m患者ID, ""))
      Cmd.CommandText = "SELECT * FROM [" & Tbll名 & "] WHERE (患者ID=?)"
      Rdr = Cmd.ExecuteReader()
      Do While Rdr.Read

         wFL1 = ""
         wFL2 = ""
         zCmd.Parameters.Clear()
         ' Column names, placeholders and parameters are built in the same order, because OleDb
         ' binds ? positionally and ignores the @P names.
         For i = 0 To Rdr.FieldCount - 1
            wFL1 = wFL1 & Rdr.GetName(i)
            wFL2 = wFL2 & "?"
            ' The key column takes the target ID, so each copied row belongs to z患者ID; every other
            ' value is carried over unchanged.
            If Rdr.GetName(i) = "患者ID" Then
               zCmd.Parameters.AddWithValue("@P" & i, If(z患者ID, ""))
            ElseIf IsDBNull(Rdr(i)) Then
               ' DBNull is passed on as NULL whatever the column type.
               zCmd.Parameters.AddWithValue("@P" & i, DBNull.Value)
            Else
               zCmd.Parameters.AddWithValue("@P" & i, Rdr(i))
            End If

            ' Separators go only between items, so neither list ends with a comma.
            If i < Rdr.FieldCount - 1 Then
               wFL1 = wFL1 & ","
               wFL2 = wFL2 & ","
            End If
         Next

         ' A source with no rows produces no INSERT at all, leaving that table empty for the
         ' target ID after the earlier delete.
         zCmd.CommandText = "INSERT INTO [" & Tbll名 & "](" & wFL1 & ") VALUES(" & wFL2 & ")"
         zCmd.ExecuteNonQuery()

      Loop

      ' The shared reader is closed so 患者コピー実行 can run its next command and open its own reader.
      Rdr.Close()

   End Sub
End Module
