Option Strict Off

''' <summary>
''' The monthly update: makes the next month's database from the current one.
''' </summary>
Module Module_月次更新

    ''' <summary>
    ''' The month the update makes, the month after M月度.
    ''' </summary>
    Public z更新月 As Date

    ''' <summary>
    ''' Copies the current month's Data.dat into Data\(z更新月) and readies the copy for the new month
    ''' as 患者コピー実行 (016) readies one copied patient: M_管理.月度, each patient's 年齢 and
    ''' 集計月度, the receipt fields and flags, the injury and report resets; the month's
    ''' E_患者シート（施術） rows are not carried over. On an error the new Data.dat is removed, so the
    ''' caller reports the failure.
    ''' </summary>
    Public Sub 更新開始()
        ' The new month's folder is DATA_Path followed by the six digits yyyyMM of z更新月, so each
        ' month gets its own folder beside the current one.
        Dim 更新Path As String = DATA_Path & z更新月.ToString("yyyyMM")
        Dim wk集計月度D As Date = New Date(z更新月.Year, z更新月.Month, 1)
        ' The month's yyyyMM is joined with its day count, giving the last day as a yyyyMMdd
        ' integer. A month with 31 days yields a value ending in 31. Ages are measured to this
        ' day.
        Dim w50号年月 As Integer = CInt(wk集計月度D.ToString("yyyyMM") & DateTime.DaysInMonth(wk集計月度D.Year, wk集計月度D.Month))
        Dim 年齢List As New List(Of KeyValuePair(Of String, Integer))
        Dim wD As String
        Dim wRet As Integer
        Dim wTxn As OleDbTransaction = Nothing

        With 月次更新
            .ToolStripStatusLabel.Text = " 月次更新 データ作成中...しばらくお待ち下さい"
            Application.DoEvents()

            ' CreateDirectory does nothing if the folder already exists. File.Copy is called
            ' without overwrite, so it raises an error if that folder already holds a Data.dat.
            ' That error happens before the Try, so the Catch below neither handles it nor deletes
            ' anything.
            IO.Directory.CreateDirectory(更新Path)
            IO.File.Copy(DATA_Path & Date.Parse(M月度).ToString("yyyyMM") & "\Data.dat", 更新Path & "\Data.dat")

            ' From here on, every statement works on the copy, and the current month's file is
            ' left as it was.
            Dim zCnn As New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & 更新Path & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            zCnn.Open()
            Dim zCmd As OleDbCommand = zCnn.CreateCommand()

            Try
                ' The M_管理 update, the age updates, the resets and the delete all share this
                ' transaction, so they commit together or roll back together.
                wTxn = zCnn.BeginTransaction
                zCmd.Transaction = wTxn

                .ToolStripStatusLabel.Text = " 管理マスタ（月度） 更新中..."
                Application.DoEvents()

                zCmd.CommandText = "UPDATE [M_管理] SET 月度=?"
                zCmd.Parameters.Clear()
                ' 月度 is set to the first day of the new month, the same value later written to
                ' each patient's 集計月度.
                zCmd.Parameters.AddWithValue("@月度", wk集計月度D)
                zCmd.ExecuteNonQuery()

                '********************************
                '　年齢　更新 (生年月日　⇒　更新月の末日)
                '--------------------------------
                .ToolStripStatusLabel.Text = " 患者データ 更新中..."
                Application.DoEvents()

                zCmd.Parameters.Clear()
                zCmd.CommandText = "SELECT * FROM [Q_Z月次更新（年齢更新）]"
                ' Ages are read into 年齢List and the reader is closed before any UPDATE runs,
                ' because zCmd is reused for the updates.
                Dim zRdr As OleDbDataReader = zCmd.ExecuteReader()
                Do While zRdr.Read
                    wRet = 0
                    wD = Format(zRdr("年"), "0000") & "/" & Format(zRdr("月"), "00") & "/" & Format(zRdr("日"), "00")
                    If IsDate(wD) Then
                        ' Both dates are yyyyMMdd integers, so dividing their difference by 10000
                        ' and truncating gives whole years. A difference of 740015 gives 74, and
                        ' 739985 gives 73 because the birthday in that year comes after the month
                        ' end. A birth date that does not parse gives an age of 0.
                        wRet = Math.Truncate((w50号年月 - Integer.Parse(Date.Parse(wD).ToString("yyyyMMdd"))) / 10000)
                    End If
                    年齢List.Add(New KeyValuePair(Of String, Integer)(zRdr("患者ID").ToString, wRet))
                Loop
                zRdr.Close()

                zCmd.CommandText = "UPDATE [E_患者シート] SET 年齢=? WHERE (患者ID=?)"
                ' One UPDATE runs per patient read from the query, keyed by 患者ID.
                For Each w年齢 In 年齢List
                    zCmd.Parameters.Clear()
                    zCmd.Parameters.AddWithValue("@年齢", w年齢.Value)
                    zCmd.Parameters.AddWithValue("@患者ID", w年齢.Key)
                    zCmd.ExecuteNonQuery()
                Next

                zCmd.Parameters.Clear()
                zCmd.Parameters.AddWithValue("@集計月度", wk集計月度D)
                ' This UPDATE has no WHERE, so every patient row gets the new 集計月度 and has its
                ' receipt fields and both flags cleared.
                zCmd.CommandText = "UPDATE [E_患者シート] SET " &
                                   "集計月度=?," &
                                   "[領収書（年号）]=''," &
                                   "[領収書（年）]=''," &
                                   "[領収書（月）]=''," &
                                   "[領収書（日）]=''," &
                                   "[領収書（保険外名）]=''," &
                                   "[領収書（保険外料金）]=0," &
                                   "[領収書（備考）]=''," &
                                   "[返戻FLG]=0," &
                                   "[初検料FLG]=0"
                zCmd.ExecuteNonQuery()
                zCmd.Parameters.Clear()

                ' Every injury row is reset, because this UPDATE has no WHERE either.
                zCmd.CommandText = "UPDATE [E_患者シート（傷病）] SET " &
                                   "施術経過所見=''," &
                                   "加療期間許可FLG=0"
                zCmd.ExecuteNonQuery()

                zCmd.CommandText = "UPDATE [E_患者シート（報告書）] SET " &
                                   "施術報告書交付FLG=0," &
                                   "[施術報告書（平均）]=''," &
                                   "[交付日（年号）]=''," &
                                   "[交付日（年）]=0, " &
                                   "[交付日（月）]=0, " &
                                   "[交付日（日）]=0," &
                                   "[評価日（年号）]=''," &
                                   "[評価日（年）]=0, " &
                                   "[評価日（月）]=0, " &
                                   "[評価日（日）]=0 "
                zCmd.ExecuteNonQuery()

                ' The new month starts with no treatment days.
                zCmd.CommandText = "DELETE FROM [E_患者シート（施術）]"
                zCmd.ExecuteNonQuery()

                ' The copy is complete only after this Commit. An error in any earlier statement
                ' reaches the Catch instead.
                wTxn.Commit()

            Catch ex As Exception
                ' After rolling back, the command and connection are released before the delete,
                ' because the file cannot be deleted while the connection still has it open. The
                ' new folder itself is kept.
                If wTxn IsNot Nothing Then wTxn.Rollback()
                MessageBox.Show("エラーが発生しました。月次更新を中断します。" & vbCrLf & ex.Message, "更新エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                zCmd.Dispose()
                zCnn.Close()
                zCnn.Dispose()
                IO.File.Delete(更新Path & "\Data.dat")
                Exit Sub
            End Try

            ' On success the connection is closed, so Data.dat in the new month is free for other
            ' code to open.
            zCmd.Dispose()
            zCnn.Close()
            zCnn.Dispose()
        End With

    End Sub

End Module
