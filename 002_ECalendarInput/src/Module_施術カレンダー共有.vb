''' <summary>
''' Turns the calendar input form's current state into printable receipt data. レセプト印刷データ作成 first
''' resets the shared F_ flags, Z_ counters and the Z_往療明細 and Z_施術明細 arrays, and clears repDataSet.
''' It then reads 施術カレンダー入力 in a fixed order: treatment kind and parts, flags and fees, the
''' insurance fee flag from M_保険種別, the burden code, the first-treatment day, the visit places from
''' 往療Gd内容, and each calendar day. Only after all of these are filled does it call 施術明細集計 and
''' レセプト内訳データ作成. It then adds one patient row, one disease row and one treatment row to repDataSet.
''' </summary>
Friend Module Module_施術カレンダー共有
    '【往療】
    Public 往療Gd内容(16) As 往療内容
    ''' <summary>
    ''' One row of the visit grid. 往療Gd内容 is declared with upper bound 16, so it has 17 rows,
    ''' indexed 0 to 16: the clinic and up to 16 visit places.
    ''' </summary>
    Structure 往療内容
        Public 行 As Integer
        Public 前患家名 As String
        Public 住所 As String
        ''' <summary>
        ''' Held as Decimal in the grid but converted with CDbl when copied into Z_往療明細.
        ''' </summary>
        Public 距離 As Decimal
        Public 回数 As Integer
        Public 特別地域 As Integer
    End Structure
    ''' <summary>
    ''' Must run on the UI thread while 施術カレンダー入力 is loaded, because every value is read straight
    ''' from its controls; any Integer.Parse below throws on non-numeric text.
    ''' </summary>
    Public Sub レセプト印刷データ作成()
        Dim i, ix As Integer

        ' Every flag and counter is zeroed first because the branches below only ever set them, so
        ' values from an earlier call would otherwise remain.
        F_マッサージFLG = 0
        F_変形徒手FLG = 0
        F_温罨法FLG = 0
        F_鍼FLG = 0
        F_灸FLG = 0
        F_電療FLG = 0
        F_電気鍼FLG = 0
        F_電気温灸器FLG = 0
        F_電気光線器具FLG = 0
        F_往療FLG = 0

        Z_料金FLG = 0
        Z_初療日 = 0
        Z_初検料FLG = 0
        Z_部位数 = 0
        Z_部位数2 = 0
        Z_肢数 = 0
        Z_鍼灸 = 0
        Z_術数 = 0
        Z_マ躰幹 = 0
        Z_マ右上肢 = 0
        Z_マ左上肢 = 0
        Z_マ右下肢 = 0
        Z_マ左下肢 = 0
        Z_マ躰幹2 = 0
        Z_マ右上肢2 = 0
        Z_マ左上肢2 = 0
        Z_マ右下肢2 = 0
        Z_マ左下肢2 = 0
        Z_変右上肢 = 0
        Z_変左上肢 = 0
        Z_変右下肢 = 0
        Z_変左下肢 = 0

        Z_施術報告書交付料 = 0

        ' The copy loop below writes only rows whose grid name is non-empty, so stale rows must be
        ' blanked here.
        For ix = 0 To Z_往療明細.Length - 1
            With Z_往療明細(ix)
                .前患家名 = ""
                .住所 = ""
                .距離 = 0
                .特別地域 = 0
            End With
        Next
        '施術明細初期化
        For ix = 0 To Z_施術明細.Length - 1
            ' Each day's 施術A/B/C and visit fields are set only when the control is checked or
            ' selected, so all are reset beforehand.
            With Z_施術明細(ix)
                .日 = 0
                .施術A = 0
                .施術B = 0
                .施術C = 0
                .前患家名 = ""
                .往療距離 = 0
                .往療住所 = ""
                .特別地域 = 0
                .施術者番号 = 0
                .訪問FLG = 0
            End With
        Next
        ' Leaves exactly one row per receipt table after this run.
        repDataSet.Clear()
        Dim rs As System.Data.DataRow
        With 施術カレンダー入力
            '---------------
            Z_施術別 = 0
            ' Text "0" selects the massage and deformity branch; any other text selects the
            ' acupuncture and moxibustion branch.
            If .db施術別.Text = "0" Then
                Z_施術別 = 0
                ' An empty part count leaves both the flag and the count at 0; the second count is
                ' read only when the first is filled.
                If Not String.IsNullOrEmpty(.dbマ部位数1.Text) Then
                    F_マッサージFLG = 1
                    Z_部位数 = Integer.Parse(.dbマ部位数1.Text)
                    If Not String.IsNullOrEmpty(.dbマ部位数2.Text) Then
                        Z_部位数2 = Integer.Parse(.dbマ部位数2.Text)
                    End If
                End If
                If Not String.IsNullOrEmpty(.db変肢数.Text) Then
                    F_変形徒手FLG = 1
                    Z_肢数 = Integer.Parse(.db変肢数.Text)
                End If
                ' Only "1" and "2" are kept; any other text leaves 0.
                If .db温罨.Text = "1" Then
                    F_温罨法FLG = 1
                ElseIf .db温罨.Text = "2" Then
                    F_温罨法FLG = 2
                End If

                ' These part fields are parsed without an empty check, so they must hold integer
                ' text whenever this branch runs.
                Z_マ躰幹 = Integer.Parse(.db施術部位_躰幹.Text)
                Z_マ右上肢 = Integer.Parse(.db施術部位_右上肢.Text)
                Z_マ左上肢 = Integer.Parse(.db施術部位_左上肢.Text)
                Z_マ右下肢 = Integer.Parse(.db施術部位_右下肢.Text)
                Z_マ左下肢 = Integer.Parse(.db施術部位_左下肢.Text)

                Z_マ躰幹2 = Integer.Parse(.db施術部位2_躰幹.Text)
                Z_マ右上肢2 = Integer.Parse(.db施術部位2_右上肢.Text)
                Z_マ左上肢2 = Integer.Parse(.db施術部位2_左上肢.Text)
                Z_マ右下肢2 = Integer.Parse(.db施術部位2_右下肢.Text)
                Z_マ左下肢2 = Integer.Parse(.db施術部位2_左下肢.Text)

                Z_変右上肢 = Integer.Parse(.db変形部位_右上肢.Text)
                Z_変左上肢 = Integer.Parse(.db変形部位_左上肢.Text)
                Z_変右下肢 = Integer.Parse(.db変形部位_右下肢.Text)
                Z_変左下肢 = Integer.Parse(.db変形部位_左下肢.Text)
            Else
                Z_施術別 = 1
                Z_鍼灸 = Integer.Parse(.db鍼灸.Text)
                Z_施術別 = 1
                Z_鍼灸 = Integer.Parse(.db鍼灸.Text)
                ' 1 means acupuncture only and 2 means moxibustion only, each with one technique;
                ' any other value, such as 3, sets both flags and a technique count of 2.
                Select Case Z_鍼灸
                    Case 1
                        F_鍼FLG = 1
                        Z_術数 = 1
                    Case 2
                        F_灸FLG = 1
                        Z_術数 = 1
                    Case Else
                        F_鍼FLG = 1
                        F_灸FLG = 1
                        Z_術数 = 2
                End Select
                ' Each electric device flag is set only by the exact text "1".
                If .db電気針.Text = "1" Then
                    F_電気鍼FLG = 1
                End If
                If .db電気温灸器.Text = "1" Then
                    F_電気温灸器FLG = 1
                End If

                If .db電気光線器具.Text = "1" Then
                    F_電気光線器具FLG = 1
                End If
            End If
            '往療----------------------
            If .db往療.Text = "1" Then
                F_往療FLG = 1
            End If

            If .Chk_初検料.Checked = True Then
                Z_初検料FLG = 1
            End If

            ' The fee amount itself is stored, not a flag; otherwise it stays 0.
            If .db交付料.Text = "1" Then
                Z_施術報告書交付料 = T_施術報告書交付料
            End If
            '保険料金-----------------------
            Cmd.CommandText = "SELECT 料金FLG,料金端数処理 FROM [M_保険種別] " &
                                  "WHERE 保険種別ｺｰﾄﾞ=" & Integer.Parse(.db保険種別.Text)

            ' The type code is parsed before it goes into the SQL text, so non-numeric input
            ' throws. With no matching row, Z_料金FLG keeps 0; only the first row is read, and
            ' 料金端数処理 is not used here.
            Rdr = Cmd.ExecuteReader
            If (Rdr.HasRows) Then
                Rdr.Read()
                Z_料金FLG = Rdr("料金FLG")
            End If
            ' The shared reader is closed before the calls further down use the database.
            Rdr.Close()
            '-----------------------------
            Z_負担割合 = 0
            ' Maps the form code to the stored value: "0"→1, "1" or "2"→3, "3" or "4"→2, "9"→0,
            ' and any other text stays 0. For example, "4" stores 2.
            If .db負担割合.Text = "0" Then
                Z_負担割合 = 1
            End If
            If .db負担割合.Text = "1" Then
                Z_負担割合 = 3
            End If
            If .db負担割合.Text = "2" Then
                Z_負担割合 = 3
            End If
            If .db負担割合.Text = "3" Then
                Z_負担割合 = 2
            End If
            If .db負担割合.Text = "4" Then
                Z_負担割合 = 2
            End If
            If .db負担割合.Text = "9" Then
                Z_負担割合 = 0
            End If

            ' Keeps only the day of the month, and only when the first treatment falls in the same
            ' year and month as M月度. A date on the 15th of that month gives 15, while one in an
            ' earlier month leaves 0. M月度 must parse as a date.
            If IsDate(.db初療日.Text) Then
                Dim ksDate As DateTime = DateTime.Parse(.db初療日.Text)
                Dim GFDate As DateTime = DateTime.Parse(M月度)
                If ksDate.ToString("yyyy/MM") = GFDate.ToString("yyyy/MM") Then
                    Z_初療日 = DateTime.Parse(.db初療日.Text).Day
                End If
            End If

            '--------------------------------------------------------------
            ''【往療】------------------------------------------------------------
            For i = 0 To Z_往療明細.Length - 1
                ' Indexes 往療Gd内容 by the length of Z_往療明細, so that array must have no more than 17
                ' rows; rows with an empty place name are skipped.
                If Not String.IsNullOrEmpty(往療Gd内容(i).前患家名) Then
                    With Z_往療明細(i)
                        .前患家名 = 往療Gd内容(i).前患家名
                        .住所 = 往療Gd内容(i).住所
                        .距離 = CDbl(往療Gd内容(i).距離)
                        .特別地域 = 往療Gd内容(i).特別地域
                    End With
                End If
            Next
            '--------------------------------------------------------------
            ''【施術】------------------------------------------------------------
            For i = 0 To .Ctrl_日.Length - 1
                ' Control index 0 is day 1, so Z_施術明細 needs at least as many rows as there are day
                ' controls.
                Z_施術明細(i).日 = i + 1
                If .Ctrl_施術A(i).Checked = True Then
                    ' Stores the text of the day's 施術FLG control rather than a fixed 1, unlike B
                    ' and C.
                    Z_施術明細(i).施術A = .Ctrl_施術FLG(i).Text
                End If
                If .Ctrl_施術B(i).Checked = True Then
                    Z_施術明細(i).施術B = 1
                End If
                If .Ctrl_施術C(i).Checked = True Then
                    Z_施術明細(i).施術C = 1
                End If
                ' An empty practitioner box becomes 0; otherwise the text is converted to the
                ' field's type.
                Z_施術明細(i).施術者番号 = IIf(String.IsNullOrEmpty(.Ctrl_施術者番号(i).Text), 0, .Ctrl_施術者番号(i).Text)
                ' Selection index 0 counts as "no visit", so the place name and visit flag are set
                ' only from index 1 upward.
                If .Ctrl_前患家名(i).SelectedIndex > 0 Then '訪問FLG
                    Z_施術明細(i).前患家名 = .Ctrl_前患家名(i).Text
                    With .Ctrl_訪問(i)
                        ' Matches the full-width labels 訪１ to 訪４ onto 1 to 4; any other label
                        ' gives 0.
                        Select Case .Text
                            Case "訪１"
                                Z_施術明細(i).訪問FLG = 1
                            Case "訪２"
                                Z_施術明細(i).訪問FLG = 2
                            Case "訪３"
                                Z_施術明細(i).訪問FLG = 3
                            Case "訪４"
                                Z_施術明細(i).訪問FLG = 4
                            Case Else
                                Z_施術明細(i).訪問FLG = 0
                        End Select
                    End With
                    '------------------------------------------------
                    For j = 0 To Z_往療明細.Length - 1
                        ' The first visit row with the same place name supplies distance, address
                        ' and special-area flag; with no match, those keep their reset values.
                        If Z_施術明細(i).前患家名 = Z_往療明細(j).前患家名 Then
                            Z_施術明細(i).往療距離 = Z_往療明細(j).距離
                            Z_施術明細(i).往療住所 = Z_往療明細(j).住所
                            Z_施術明細(i).特別地域 = Z_往療明細(j).特別地域
                            Exit For
                        End If
                    Next
                End If
            Next
            施術明細集計(.患者ID.Text, M月度)
            レセプト内訳データ作成(.患者ID.Text)
            '-----------------------------------
            rs = repDataSet.tblレセプト患者.NewRow
            rs("患者ID") = .患者ID.Text
            rs("患者名") = .lbl_患者名.Text
            rs("施術種別") = Z_施術別
            rs("負担割合") = Z_負担割合
            repDataSet.tblレセプト患者.Rows.Add(rs)
            'レセプト傷病
            Dim 傷病名 As String = ""
            傷病名 = .db傷病名.Text
            ' The main and other disease names are joined with "、"; "A" and "B" give "A、B", and an
            ' empty main name gives just "B".
            If Not String.IsNullOrEmpty(.db傷病名他.Text) Then
                If Not String.IsNullOrEmpty(傷病名) Then
                    傷病名 = 傷病名 & "、"
                End If
                傷病名 = 傷病名 & .db傷病名他.Text
            End If
            rs = repDataSet.tblレセプト傷病.NewRow
            rs("患者ID") = .患者ID.Text
            rs("傷病名") = 傷病名
            ' Each category flag is 1 when the main disease text contains the keyword, so one text
            ' can set several flags; both 頸 and 頚 spellings are accepted.
            rs("傷病種別1") = IIf(.db傷病名.Text.Contains("神経痛"), 1, 0)
            rs("傷病種別2") = IIf(.db傷病名.Text.Contains("リウマチ"), 1, 0)
            rs("傷病種別3") = IIf(.db傷病名.Text.Contains("頸腕症候群") Or .db傷病名.Text.Contains("頚腕症候群"), 1, 0)
            rs("傷病種別4") = IIf(.db傷病名.Text.Contains("五十肩"), 1, 0)
            rs("傷病種別5") = IIf(.db傷病名.Text.Contains("腰痛症"), 1, 0)
            rs("傷病種別6") = IIf(.db傷病名.Text.Contains("頸椎捻挫後遺症") Or .db傷病名.Text.Contains("頚椎捻挫後遺症"), 1, 0)
            ' The free-text other disease goes into slot 7; when it is empty, slot 7 is left
            ' unset.
            If Not String.IsNullOrEmpty(.db傷病名他.Text) Then
                rs("傷病種別7") = 1
                rs("傷病種別名7") = .db傷病名他.Text
            End If
            rs("主要症状") = .db主要症状.Text
            repDataSet.tblレセプト傷病.Rows.Add(rs)
            'レセプト施術
            rs = repDataSet.tblレセプト施術.NewRow
            rs("患者ID") = .患者ID.Text
            rs("施術報告書交付料") = Z_施術報告書交付料
            ' Totals come from Z_施術総金額 and Z_一部負担金, which this method does not assign itself.
            rs("施術合計額") = Z_施術総金額
            rs("一部負担金") = Z_一部負担金
            repDataSet.tblレセプト施術.Rows.Add(rs)
        End With

    End Sub

End Module
