' Saves one patient's monthly treatment calendar and resets the form. データ保存 runs a chain of checks
' over the per-day control arrays (Ctrl_日, Ctrl_施術A/B/C, Ctrl_訪問, Ctrl_前患家名, Ctrl_施術者番号). It stops
' at the first failure with a message and returns False. Only after every check passes does it
' open a transaction on Cnn and write through the shared Cmd: two UPDATEs, then a DELETE and an
' INSERT that replace the patient's single 31-day 施術 row. 画面クリア puts every control and hidden db
' field back to its empty state, and the delete button clears only the progress notes.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    '■基礎データ保存処理
    Function データ保存() As Boolean

        '終了時の施術確認
        Dim i As Integer

        '初検料チェック時
        Dim 初検料日 As Date = Date.Parse(db初療日.Text)
        ' Stays 0 when no day has 施術A or 施術B checked, so the first-visit date checks below are
        ' skipped.
        Dim 初検料項目 As Integer

        ' Only applies when the first-visit date falls in the month being entered. For example,
        ' 初療日 2021/03/05 with a March 月度 and day 3 as the first checked day is refused, while day
        ' 7 asks for confirmation.
        If 初検料日.ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") Then

            '終了時の施術確認
            For i = 0 To Ctrl_日.Length - 1

                ' A day counts as treated when either 施術A or 施術B is checked; 施術C alone never
                ' counts, here or in the later first/last-day scans.
                If Ctrl_施術A(i).Checked = True OrElse _
                   Ctrl_施術B(i).Checked = True Then
                    初検料項目 = i + 1
                    Exit For
                End If
            Next

            If 初検料項目 > 0 Then

                ' Day index i maps to calendar day i+1, so this compares the first treated day
                ' directly with the day-of-month of 初療日.
                If 初検料項目 < 初検料日.Day Then
                    '初検料
                    MessageBox.Show("[施術日]を確認してください。" & vbCrLf & _
                                    "[初療年月日]より以前の日付が選択されています。" _
                                    , "入力エラー", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                ElseIf 初検料項目 <> 初検料日.Day Then
                    If MessageBox.Show("[初療年月日]と[施術日]が一致しません。" & vbCrLf & _
                                    "このまま保存してもよろしいですか？" & vbCrLf & _
                                    "[はい]で保存、[いいえ]で戻ります。", _
                                    "入力確認", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
                        Return False
                    End If
                End If
            End If

        Else
            ' A first visit in another month cannot carry the first-visit fee, so the box is
            ' cleared and locked.
            Chk_初検料.Checked = False
            Chk_初検料.Enabled = False
        End If

        ' Index 0 is the current month. Both returned-claim boxes are dropped because a return
        ' only applies to a later 集計月度.
        If 集計月度.SelectedIndex = 0 Then
            Chk_返戻会.Checked = False
            Chk_返戻保.Checked = False
        End If

        'レセプト回数
        Dim レセプト回数 As Integer = 0
        ' A failed parse leaves 0, which the range check below rejects along with anything outside
        ' 1 to 999.
        Integer.TryParse(提出回数.Text, レセプト回数)
        If レセプト回数 < 1 OrElse 999 < レセプト回数 Then
            MessageBox.Show("[提出回数]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            提出回数.Focus()
            Return False
        End If


        '20150811 往療時の前患家名必須チェック変更
        If db往療.Text = "1" Then

            For i = 0 To Ctrl_日.Length - 1
                ' Under home-visit mode every treated day must have a previous-visit location
                ' chosen; an untreated day may leave it empty.
                If Ctrl_前患家名(i).SelectedIndex = -1 Then
                    If Ctrl_施術A(i).Checked = True OrElse _
                       Ctrl_施術B(i).Checked = True Then
                        MessageBox.Show("[前患家名]を確認してください。" & vbCrLf & _
                                        "（" & Ctrl_日(i).Text & "日 前患家名が選択されていません）", "入力エラー", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' The red background stays until the form is cleared or recolored
                        ' elsewhere, marking the first offending day.
                        Ctrl_前患家名(i).BackColor = Color.IndianRed
                        Ctrl_前患家名(i).Focus()
                        Return False
                    End If
                End If
            Next

        End If

        ' Applies only when db施術別 is "0" and the month, with slashes removed, compares as text at
        ' or after "20201201", e.g. "2020/12/01" becomes "20201201".
        If db施術別.Text = "0" Then
            If Replace(M月度, "/", "") >= "20201201" Then
                For i = 0 To Ctrl_日.Length - 1
                    ' 施術B needs 施術A on the same day, and 施術B may not be combined with 施術C.
                    If Ctrl_施術B(i).Checked AndAlso Not Ctrl_施術A(i).Checked Then
                        MessageBox.Show("[変形徒手矯正術]を確認してください。（" & Ctrl_日(i).Text & "日）" & vbCrLf &
                                        "※マッサージが選択されていません。", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ctrl_施術A(i).Focus()
                        Return False
                    ElseIf Ctrl_施術B(i).Checked AndAlso Ctrl_施術C(i).Checked Then
                        MessageBox.Show("[温罨法]を確認してください。（" & Ctrl_日(i).Text & "日）" & vbCrLf &
                                        "※変形徒手矯正術と温罨法の併施は認められません。", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ctrl_施術C(i).Focus()
                        Return False
                    End If
                Next
            End If
        End If

        Dim 施術開始日 As Integer = 0
        ' Finds the earliest treated day (1-based), or 0 when nothing is checked.
        For i = 0 To Ctrl_日.Length - 1
            If Ctrl_施術A(i).Checked = True OrElse _
               Ctrl_施術B(i).Checked = True Then
                施術開始日 = i + 1
                Exit For
            End If
        Next

        If 施術開始日 > 0 Then
            '要加療開始期間
            Dim 要加療期間S As Date
            ' A blank or unparsable start date leaves the Date default, which equals Nothing here,
            ' so only the presence of the start date is enforced.
            Date.TryParse(db要加療日S.Text, 要加療期間S)
            If 要加療期間S = Nothing Then
                MessageBox.Show("[施術日]が [要加療期間]未満です。" & vbCrLf & _
                                "確認して下さい。" & vbCrLf & _
                                "（要加療期間が入力されていません）", _
                                "入力エラー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

        End If

        Dim 施術最終日 As Integer = 0
        ' Scans backwards to find the latest treated day; 施術最終日 is reused later for the receipt
        ' date and the report-fee check.
        For i = Ctrl_日.Length - 1 To 0 Step -1

            If Ctrl_施術A(i).Checked = True OrElse _
               Ctrl_施術B(i).Checked = True Then
                施術最終日 = i + 1
                Exit For
            End If
        Next

        If 施術最終日 > 0 Then
            '要加療終了期間
            Dim 要加療期間E As Date
            Date.TryParse(db要加療日E.Text, 要加療期間E)
            If 要加療期間E = Nothing Then
                MessageBox.Show(" [施術日]が [要加療期間]を超えています。" & vbCrLf & _
                                "確認して下さい。" & vbCrLf & _
                                "（要加療期間が入力されていません）", _
                                "入力エラー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            ElseIf Date.Parse(M月度).ToString("yyyyMM") & String.Format("{0:D2}", 施術最終日) > Date.Parse(db要加療日E.Text).ToString("yyyyMMdd") Then
                If MessageBox.Show(" [施術日]が [要加療期間]を超えています。" & vbCrLf & _
                                "このまま保存してもよろしいですか？" & vbCrLf & _
                                "※要加療期間は " & Date.Parse(db要加療日E.Text).ToString("ggy年M月d日", CI_jaJP) & "です。", _
                                "入力確認", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then

                    Return False
                End If
            End If

        End If

        '交付料チェック
        If (施術最終日 = 0) AndAlso (db交付料.Text = "1") Then
            ' Reached when no day has 施術A or 施術B yet the report-delivery flag is "1"; such a save
            ' is refused.
            MessageBox.Show("[施術報告書]を確認してください。" & vbCrLf & _
                            "（交付されているため、施術無しの登録は出来ません）", _
                            "入力エラー", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If


        '施術者番号チェック
        Dim 施術者番号 As Integer

        For i = 0 To Ctrl_日.Length - 1
            ' An empty practitioner box is allowed for any day.
            If String.IsNullOrEmpty(Ctrl_施術者番号(i).Text) Then
            Else
                Integer.TryParse(Ctrl_施術者番号(i).Text, 施術者番号)
                ' The number 9 is accepted without lookup. Any other value, including an
                ' unparsable one read as 0, must index a non-empty name in M従事施術者名 from 1 up to
                ' its upper bound.
                If 施術者番号 <> 9 Then
                    If 施術者番号 < 1 OrElse M従事施術者名.Length - 1 < 施術者番号 OrElse _
                        M従事施術者名(施術者番号) = "" Then
                        MessageBox.Show("[施術者番号]を確認してください。" & vbCrLf & _
                                        "（" & (i + 1) & "日の施術者番号が不正です）", _
                                        "入力エラー", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ctrl_施術者番号(i).Focus()
                        Return False
                    End If

                End If
            End If
        Next

        '前患家名チェック
        '　[前患家名]は複数行を選択することが可能だが７パターンを超えるとエラーになる
        '　前患家名を判定する際に「S_往療料一覧」を使用するため、ここでのチェックは冗長。
        Dim 前患家数 As Integer
        ' Seven slots (indexes 0 to 6). Unfilled slots are Nothing, which VB string comparison
        ' treats as equal to "".
        Dim 前患家名(6) As String

        For i = 0 To Ctrl_日.Length - 1
            If Not String.IsNullOrEmpty(Ctrl_前患家名(i).Text) Then
                ' Scans every row of 往療Gd内容. A name already held stops the scan, and a new name
                ' takes the first empty slot and moves to the next day. With no empty slot left
                ' the save is refused.
                For k = 0 To 往療Gd内容.Length - 1
                    ' A name that matches no row of 往療Gd内容 is never counted toward the seven-name
                    ' limit.
                    If Ctrl_前患家名(i).Text = 往療Gd内容(k).前患家名 Then

                        If 前患家名(0) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        ElseIf 前患家名(1) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        ElseIf 前患家名(2) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        ElseIf 前患家名(3) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        ElseIf 前患家名(4) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        ElseIf 前患家名(5) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        ElseIf 前患家名(6) = 往療Gd内容(k).前患家名 Then
                            Exit For
                        Else
                            For z = 0 To 前患家名.Length - 1
                                If 前患家名(z) = "" Then
                                    前患家名(z) = 往療Gd内容(k).前患家名
                                    ' Jumps to the end of the outer loop so that one new name per
                                    ' day is recorded.
                                    GoTo Next_i
                                End If
                            Next

                            MessageBox.Show("[前患家]を確認してください。" & vbCrLf & _
                                            "選択された前患家が、７パターンを超えています。", _
                                            "入力エラー", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    End If
                Next
            End If
Next_i:
        Next

        ' Every statement from here runs in one transaction, so any failure rolls back all tables
        ' together.
        Try
            'トランザクション開始
            OLETxn = Cnn.BeginTransaction()
            ' Cmd must be bound to the transaction, or OleDb refuses to execute it while a
            ' transaction is open on the connection.
            Cmd.Transaction = OLETxn

            ToolStripStatusLabel.Text = " 患者シート 更新中..."
            ' Lets the status bar repaint before the blocking database call.
            Windows.Forms.Application.DoEvents()


            '転帰
            Dim 転帰 As Integer = 0
            ' Maps list positions 0 to 3 onto stored codes 1 to 4; no selection stores 0.
            If Me.転帰.SelectedIndex = 0 Then
                転帰 = 1
            ElseIf Me.転帰.SelectedIndex = 1 Then
                転帰 = 2
            ElseIf Me.転帰.SelectedIndex = 2 Then
                転帰 = 3
            ElseIf Me.転帰.SelectedIndex = 3 Then
                転帰 = 4
            End If

            '集計月度
            Dim 集計年月 As Date

            ' The selected index is a month offset from M月度; for example, index 2 with M月度
            ' 2021/03/01 stores 2021/05/01.
            If 集計月度.SelectedIndex = 0 Then
                集計年月 = Date.Parse(M月度)
            Else
                集計年月 = Date.Parse(M月度).AddMonths(集計月度.SelectedIndex)
            End If

            '領収書発行年月日
            Dim 領収書_年号 As String = ""
            ' Receipt fields stay empty when no day was treated. Otherwise they hold the era and
            ' year formatted through CI_jaJP (leading zero removed, e.g. "03" becomes "3"), the
            ' month, and the last treated day.
            Dim 領収書_年 As String = ""
            Dim 領収書_月 As String = ""
            Dim 領収書_日 As String = ""
            If (施術最終日 <> 0) Then

                領収書_年号 = Date.Parse(M月度).ToString("gg", CI_jaJP)
                領収書_年 = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart(CChar("0"))
                領収書_月 = Date.Parse(M月度).Month
                領収書_日 = 施術最終日

            End If

            ' Apart from 患者ID, every value here is a number or a formatted date built by this
            ' method, so it is concatenated directly. 返戻FLG is 1 for 返戻会, else 2 for 返戻保, else 0.
            Cmd.CommandText = "UPDATE [E_患者シート] SET " & _
                                "転帰=" & 転帰 & "," & _
                                "集計月度='" & 集計年月.ToString("yyyy/MM/dd") & "'," & _
                                "レセプト回数=" & レセプト回数 & "," & _
                                "返戻FLG=" & IIf(Chk_返戻会.Checked, 1, IIf(Chk_返戻保.Checked, 2, 0)) & "," & _
                                "初検料FLG=" & IIf(Chk_初検料.Checked, 1, 0) & "," & _
                                "連続発行FLG=" & IIf(Btn_連続発行.Checked, 1, 0) & "," & _
                                "施術終了FLG=" & IIf(Chk_施術終了.Checked, 1, 0) & "," & _
                                "[領収書（年号）]='" & 領収書_年号 & "'," & _
                                "[領収書（年）]='" & 領収書_年 & "'," & _
                                "[領収書（月）]='" & 領収書_月 & "'," & _
                                "[領収書（日）]='" & 領収書_日 & "'" & _
                            " WHERE 患者ID=@患者ID"
            ' Cmd is shared by every statement, so its parameters are cleared before each new
            ' command.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@患者ID", OleDbType.VarChar).Value = 患者ID.Text
            Cmd.ExecuteNonQuery()

            ToolStripStatusLabel.Text = " 患者シート（傷病） 更新中..."
            Windows.Forms.Application.DoEvents()

            Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET " & _
                                    "施術経過所見=@経過所見" & _
                                " WHERE (患者ID=@患者ID)"
            ' OleDb binds parameters by position, so @経過所見 must be added before @患者ID to match
            ' their order in the SQL.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@経過所見", OleDbType.VarChar).Value = 経過所見.Text.Trim
            Cmd.Parameters.Add("@患者ID", OleDbType.VarChar).Value = 患者ID.Text
            Cmd.ExecuteNonQuery()

            ToolStripStatusLabel.Text = " 患者シート（施術） 更新中..."
            Windows.Forms.Application.DoEvents()

            ' The 施術 row is replaced rather than updated: it is deleted here and reinserted below.
            Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=@患者ID)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@患者ID", OleDbType.VarChar).Value = 患者ID.Text
            Cmd.ExecuteNonQuery()

            ' Each string collects one leading-comma value per day and is spliced straight into
            ' the VALUES list.
            Dim 施術A As String = ""
            Dim 施術B As String = ""
            Dim 施術C As String = ""
            Dim 施術訪問 As String = ""
            Dim 前患家 As String = ""
            Dim 施術者 As String = ""
            ' z is declared outside the loop, so after it ends z equals Ctrl_日.Length and the
            ' padding below starts from there.
            Dim z As Integer
            '○施術の内容は全部保持する。
            '　施術項目を６日分集めて１レコードとする。
            For z = 0 To Ctrl_日.Length - 1

                施術A = 施術A & "," & IIf(Ctrl_施術A(z).Checked, Integer.Parse(Ctrl_施術FLG(z).Text), 0)
                施術B = 施術B & "," & IIf(Ctrl_施術B(z).Checked, 1, 0)
                施術C = 施術C & "," & IIf(Ctrl_施術C(z).Checked, 1, 0)

                '訪問
                If Ctrl_訪問(z).Checked = False Then
                    施術訪問 = 施術訪問 & "," & 0
                Else

                    Select Case Ctrl_訪問(z).Text
                        Case "訪１"
                            施術訪問 = 施術訪問 & "," & 1
                        Case "訪２"
                            施術訪問 = 施術訪問 & "," & 2
                        Case "訪３"
                            施術訪問 = 施術訪問 & "," & 3
                        Case "訪４"
                            施術訪問 = 施術訪問 & "," & 4
                        Case Else
                            施術訪問 = 施術訪問 & "," & 0
                    End Select
                End If

                前患家 = 前患家 & ",@前患家名" & z
                施術者 = 施術者 & "," & IIf(Not String.IsNullOrEmpty(Ctrl_施術者番号(z).Text), Ctrl_施術者番号(z).Text, 0)

            Next

            ' Pads every group to 31 values. For example, a 28-day month leaves z at 28, and m
            ' runs from 29 to 31, adding 3 zeros per group. 前患家 padding uses a literal '' instead
            ' of a parameter.
            For m = z + 1 To 31
                施術A = 施術A & ",0"
                施術B = 施術B & ",0"
                施術C = 施術C & ",0"
                施術訪問 = 施術訪問 & ",0"
                前患家 = 前患家 & ",''"
                施術者 = 施術者 & ",0"
            Next

            ' No column list is given, so the table's columns must be 患者ID followed by 31 values
            ' each of A, B, C, 前患家, 施術者 and 訪問, in exactly that order.
            Cmd.CommandText = _
                "INSERT INTO [E_患者シート（施術）] " & _
                "VALUES(@患者ID" & 施術A & 施術B & 施術C & 前患家 & 施術者 & 施術訪問 & ")"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@患者ID", OleDbType.VarChar).Value = 患者ID.Text

            ' Adds one value per day in day order to fill the @前患家名 placeholders positionally. A
            ' day without 施術A or 施術B stores an empty name even if one is selected.
            For i = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(i).Checked OrElse Ctrl_施術B(i).Checked Then
                    Cmd.Parameters.Add("@前患家名" & z, OleDbType.VarChar).Value = Ctrl_前患家名(i).Text
                Else
                    Cmd.Parameters.Add("@前患家名" & z, OleDbType.VarChar).Value = ""
                End If
            Next

            Cmd.ExecuteNonQuery()

            'トランザクションコミット
            OLETxn.Commit()

            ' Clears the progress text only on success; on failure the last status message stays
            ' visible behind the error box.
            ToolStripStatusLabel.Text = ""

        Catch ex As Exception
            'トランザクションロールバック
            If Not OLETxn Is Nothing Then
                ' Undoes every write made since BeginTransaction, including the DELETE, so the old
                ' 施術 row survives a failed INSERT.
                OLETxn.Rollback()
            End If

            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, _
                           "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Err.Clear()
            Return False
        End Try
        Return True

    End Function


    ''' <summary>
    ''' Returns the form to its no-patient state: labels, checkboxes, the 31 day columns, the grid
    ''' and all hidden db fields.
    ''' </summary>
    Public Sub 画面クリア()

        lbl_患者名.Text = ""
        lbl_傷病名.Text = ""
        転帰.SelectedIndex = -1
        集計月度.SelectedIndex = -1
        Chk_返戻会.Checked = False
        Chk_返戻保.Checked = False
        Chk_施術終了.Checked = False
        Chk_初検料.Checked = False
        Chk_初検料.Enabled = False
        提出回数.Text = ""
        経過所見.Text = ""
        Btn_連続発行.Checked = False
        lbl_施術日数.Text = ""
        lbl_往療日数.Text = ""
        Lbl_初療日.Text = ""
        画面制御FLG.Text = "1"

        Dim i As Integer

        For i = 0 To Ctrl_日.Length - 1

            ' All per-day widths, fonts and colors take KH施術 as their template control.
            Ctrl_施術A(i).Width = KH施術.Width
            Ctrl_施術A(i).Checked = False
            Ctrl_施術B(i).Checked = False
            Ctrl_施術C(i).Checked = False
            Ctrl_訪問(i).Checked = False

            'ST ガイドコントロール用に値をクリア
            Ctrl_施術A(i).Text = ""
            Ctrl_施術B(i).Text = ""
            Ctrl_施術C(i).Text = ""

            Ctrl_訪問(i).Text = "訪問"
            ' Must stay numeric: the save path calls Integer.Parse on this text for every day,
            ' because IIf evaluates both branches.
            Ctrl_施術FLG(i).Text = "0"

            ' Day controls are hidden until a patient is loaded, which presumably shows only the
            ' valid days.
            Ctrl_施術A(i).Visible = False
            Ctrl_施術B(i).Visible = False
            Ctrl_施術C(i).Visible = False
            Ctrl_訪問(i).Visible = False

            'i 前患家名
            Ctrl_前患家名(i).SelectedIndex = -1
            ' Removes the options as well as the selection, so each 前患家名 list must be refilled
            ' before it can be chosen again.
            Ctrl_前患家名(i).Items.Clear()
            Ctrl_前患家名(i).Visible = False

            Ctrl_施術者番号(i).Text = ""
            Ctrl_施術者番号(i).Visible = False

            Ctrl_日(i).BackColor = System.Drawing.SystemColors.Window
            Ctrl_施術A(i).BackColor = System.Drawing.SystemColors.Control
            Ctrl_施術B(i).BackColor = System.Drawing.SystemColors.Control
            Ctrl_施術C(i).BackColor = System.Drawing.SystemColors.Control
            Ctrl_訪問(i).BackColor = System.Drawing.SystemColors.Control

            Ctrl_施術A(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Ctrl_施術B(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Ctrl_施術C(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Ctrl_訪問(i).Font = New Font(KH施術.Font.Name, 10, FontStyle.Regular)

            '施術Aだけ　毎回クリア
            Ctrl_施術A(i).Width = KH施術.Width


            ' Restores 施術B to template width and places it just right of 施術A, overlapping by one
            ' pixel; for example, A at X=100 with width 30 puts B at 129.
            If Ctrl_施術B(i).Width <> KH施術.Width Then


                Ctrl_施術B(i).Width = KH施術.Width
                Ctrl_施術B(i).Left = Ctrl_施術A(i).Location.X + KH施術.Width - 1
            End If

        Next

        '施術過料
        If DataGridView.RowCount <> 0 Then
            DataGridView.Rows.Clear()
        End If

        ' Resets the grid to its collapsed height, paired with the vertical caption of the expand
        ' button below.
        DataGridView.Height = 113
        ' CR/LF between the characters stacks the caption vertically on the narrow button.
        Btn_拡大表示.Text = "拡" & Chr(13) & Chr(10) & "大" & Chr(13) & Chr(10) & "表" & Chr(13) & Chr(10) & "示" & Chr(13) & Chr(10) & " "

        経過所見.Top = lbl_経過所見.Top

        経過所見.Height = lbl_経過所見.Height

        経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)

        ' Hidden db fields feed the save checks, e.g. db往療 "1", db施術別 "0" and db交付料 "1"; cleared
        ' values keep those rules off until a patient is loaded.
        db保険種別.Text = ""
        db負担割合.Text = ""
        db施術別.Text = ""

        dbマ部位数1.Text = ""
        dbマ部位数2.Text = ""
        db変肢数.Text = ""
        db温罨.Text = ""
        db鍼灸.Text = ""
        ' Counters and part flags reset to "0" rather than empty, unlike the text fields above.
        db電気針.Text = "0"
        db電気温灸器.Text = "0"
        db電気光線器具.Text = "0"

        db施術部位_躰幹.Text = "0"
        db施術部位_右上肢.Text = "0"
        db施術部位_右下肢.Text = "0"
        db施術部位_左上肢.Text = "0"
        db施術部位_左下肢.Text = "0"
        db施術部位2_躰幹.Text = "0"
        db施術部位2_右上肢.Text = "0"
        db施術部位2_右下肢.Text = "0"
        db施術部位2_左上肢.Text = "0"
        db施術部位2_左下肢.Text = "0"
        db変形部位_右上肢.Text = "0"
        db変形部位_右下肢.Text = "0"
        db変形部位_左上肢.Text = "0"
        db変形部位_左下肢.Text = "0"

        ' "0" turns off the home-visit location check in データ保存.
        db往療.Text = "0"
        db初療日.Text = ""
        db要加療日S.Text = ""
        db要加療日E.Text = ""

        db傷病名.Text = ""
        db傷病名他.Text = ""
        db主要症状.Text = ""
        db交付料.Text = "0"

    End Sub

    ''' <summary>
    ''' Clears only the on-screen progress notes; nothing is saved until データ保存 writes 経過所見 to the 傷病
    ''' table.
    ''' </summary>
    Private Sub Btn_経過所見内容削除_Click(sender As Object, e As EventArgs) Handles Btn_経過所見内容削除.Click

        ' The default button is No, so pressing Enter does not wipe the notes.
        If MessageBox.Show("施術経過所見の内容を全削除しますが、よろしいですか？", "施術シート",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Me.経過所見.Text = ""
        End If
        ' Focus returns to the notes whichever answer is chosen.
        Me.経過所見.Focus()

    End Sub


End Class
