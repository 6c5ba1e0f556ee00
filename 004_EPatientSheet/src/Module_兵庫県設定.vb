''' <summary>
''' Holds fixed lookup tables for 兵庫県. One function sorts a case into four result codes from the
''' insurer number and welfare details. The other maps a municipality name to its welfare code. Both
''' are pure lookups over hard-coded literals with no shared state, so adding an insurer or a
''' municipality means editing the lists here.
''' </summary>
Module Module_兵庫県設定
    ''' <summary>
    ''' Returns 1 or 2 when w保険者番号 is in either list, and 3 or 4 otherwise. The odd value of each
    ''' pair means w福祉対象 is non-empty and w福祉償還FLG is not 1. Example: "280024" with w福祉対象 "A" and
    ''' flag 0 gives 1, and with flag 1 gives 2; an unlisted number with an empty w福祉対象 gives 4. The
    ''' ByRef arguments are only read.
    ''' </summary>
    Function 連合会対象判定(ByRef w保険者番号 As String, ByRef w福祉対象 As String, ByRef w福祉償還FLG As Integer) As Integer

        ' Select Case True runs the first Case whose expression is True, so the list test must
        ' stay ahead of the welfare-only test.
        Select Case True
            ' Matching is exact string equality, so a number with spaces or a different length
            ' falls through; Or evaluates both lists every time.
            Case {"280024", "280040", "280057", "280065", "280073", "280081", "280099", "280115", "280131", "280149", "280156", "280164", "280172",
                    "280180", "280198", "280206", "280214", "280222", "280248", "280271", "280313", "280321", "280370", "280396", "280404", "280420",
                    "280438", "280453", "280461", "280503", "280578", "280628", "280651", "280701", "280735", "280792", "280867", "280933", "280958",
                    "283010", "283051", "283069", "283077"}.Contains(w保険者番号) Or {"39281019",
                    "39281027", "39281050", "39281068", "39281076", "39281084", "39281092", "39281100", "39281118", "39281209", "39282017", "39282025",
                    "39282033", "39282041", "39282058", "39282066", "39282074", "39282082", "39282090", "39282108", "39282124", "39282132", "39282140",
                    "39282157", "39282165", "39282173", "39282181", "39282199", "39282207", "39282215", "39282223", "39282231", "39282249", "39282256",
                    "39282264", "39282272", "39282280", "39282298", "39283015", "39283650", "39283817", "39283825", "39284427", "39284435", "39284468",
                    "39284641", "39284815", "39285010", "39285853", "39285861"}.Contains(w保険者番号)
                If Not String.IsNullOrEmpty(w福祉対象) And w福祉償還FLG <> 1 Then
                    Return 1
                Else
                    Return 2
                End If
            ' Reached only for numbers in neither list.
            Case Not String.IsNullOrEmpty(w福祉対象) And w福祉償還FLG <> 1
                Return 3
            Case Else
                Return 4
        End Select
    End Function
    ''' <summary>
    ''' Returns an 8-character code for an exact municipality name. Because of the initial
    ''' assignment, any unlisted name returns "".
    ''' </summary>
    Function 福祉市町コード変換(ByRef wまる福市町村名 As String) As String
        福祉市町コード変換 = ""
        Select Case wまる福市町村名
            Case "姫路市" : 福祉市町コード変換 = "27280023"
            Case "明石市" : 福祉市町コード変換 = "27280049"
            Case "西宮市" : 福祉市町コード変換 = "27280056"
            Case "洲本市" : 福祉市町コード変換 = "27280064"
            Case "芦屋市" : 福祉市町コード変換 = "27280072"
            Case "伊丹市" : 福祉市町コード変換 = "27280080"
            Case "相生市" : 福祉市町コード変換 = "27280098"
            Case "加古川市" : 福祉市町コード変換 = "27280114"
            Case "赤穂市" : 福祉市町コード変換 = "27280130"
            Case "西脇市" : 福祉市町コード変換 = "27280148"
            Case "宝塚市" : 福祉市町コード変換 = "27280155"
            Case "三木市" : 福祉市町コード変換 = "27280163"
            Case "高砂市" : 福祉市町コード変換 = "27280171"
            Case "川西市" : 福祉市町コード変換 = "27280189"
            Case "小野市" : 福祉市町コード変換 = "27280197"
            Case "三田市" : 福祉市町コード変換 = "27280205"
            Case "加西市" : 福祉市町コード変換 = "27280213"
            Case "猪名川町" : 福祉市町コード変換 = "27280221"
            Case "加東市" : 福祉市町コード変換 = "27280247"
            Case "多可町" : 福祉市町コード変換 = "27280270"
            Case "稲美町" : 福祉市町コード変換 = "27280312"
            Case "播磨町" : 福祉市町コード変換 = "27280320"
            Case "市川町" : 福祉市町コード変換 = "27280379"
            Case "福崎町" : 福祉市町コード変換 = "27280395"
            Case "神河町" : 福祉市町コード変換 = "27280403"
            Case "太子町" : 福祉市町コード変換 = "27280429"
            Case "たつの市" : 福祉市町コード変換 = "27280437"
            Case "上郡町" : 福祉市町コード変換 = "27280452"
            Case "佐用町" : 福祉市町コード変換 = "27280460"
            Case "宍粟市" : 福祉市町コード変換 = "27280502"
            Case "香美町" : 福祉市町コード変換 = "27280577"
            Case "新温泉町" : 福祉市町コード変換 = "27280627"
            Case "養父市" : 福祉市町コード変換 = "27280650"
            Case "朝来市" : 福祉市町コード変換 = "27280700"
            Case "丹波市" : 福祉市町コード変換 = "27280734"
            Case "丹波篠山市" : 福祉市町コード変換 = "27280791"
            Case "淡路市" : 福祉市町コード変換 = "27280866"
            Case "南あわじ市" : 福祉市町コード変換 = "27280932"
            Case "豊岡市" : 福祉市町コード変換 = "27280957"
        End Select

    End Function
End Module
