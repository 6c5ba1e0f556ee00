''' <summary>
''' Loads and saves print settings for the M余白設定 form through an INI file. These cover top and left
''' margins for two print targets, plus radio-button choices such as receipt size, print pattern,
''' layout type and sort order. INIファイル読込 fills the name and total-margin arrays, then pushes the
''' values returned by 余白設定読込 into the form's text boxes and radio buttons. データ登録 walks the margin
''' entries through the Ctrl_上余白 and Ctrl_左余白 text box arrays and writes every setting back to
''' 余白INI_Path with WritePrivateProfileString. The arrays are shared module state, so データ登録 depends
''' on INIファイル読込 having set Z余白名, Z表示名 and the totals first, and on the Ctrl arrays having been
''' assigned.
''' </summary>
Module Module_余白設定共有

    ''' <summary>
    ''' Index-aligned with Z余白名; データ登録 reads its margins from these, so each must hold at least Z余白数
    ''' + 1 boxes before it runs.
    ''' </summary>
    Public Ctrl_上余白() As TextBox
    Public Ctrl_左余白() As TextBox

    ''' <summary>
    ''' Highest index used by the save loop, not a count: with 1 the loop covers entries 0 and 1.
    ''' </summary>
    Public Z余白数 As Integer = 1
    Public Z表示名(10) As String
    Public Z余白名(10) As String
    ''' <summary>
    ''' Total vertical and horizontal margin per entry; the save splits each total into top/bottom
    ''' and left/right parts.
    ''' </summary>
    Public Z上余白(10) As Decimal
    Public Z左余白(10) As Decimal

    ''' <summary>
    ''' Sets the two entries' names and 1.5 totals, then reads each INI key with a default of 0 and
    ''' reflects it in the form; any value a branch does not recognise falls to its Else button.
    ''' </summary>
    Public Sub INIファイル読込()

        Z表示名(0) = "レセプト"
        Z表示名(1) = "福祉医療"

        Z余白名(0) = "レセプト"
        Z余白名(1) = "まる福"

        Z上余白(0) = 1.5D
        Z左余白(0) = 1.5D
        Z上余白(1) = 1.5D
        Z左余白(1) = 1.5D

        Dim Get_上余白0 As Double
        Dim Get_左余白0 As Double
        Dim Get_上余白1 As Double
        Dim Get_左余白1 As Double
        Dim Get_印刷枚数 As Double
        Dim Get_レセ様式 As Double
        Dim Get_連続印刷順 As Double
        Dim Get_申請欄 As Double
        Dim Get_委任欄 As Double
        Dim Get_施術名 As Double
        Dim Get_Furigana As Double
        Dim Get_Hokken As Double

        With M余白設定
            ' A result of -1 or less leaves the text box holding whatever text it already had.
            Get_上余白0 = 余白設定読込(Z余白名(0), "TOPMARGIN", 0)
            If Get_上余白0 > -1 Then
                ' One decimal with a leading zero, so 0.5 shows as "0.5" rather than ".5".
                .txt_上余白0.Text = FormatNumber(Get_上余白0, 1, TriState.True, TriState.False, TriState.UseDefault)
            End If

            Get_左余白0 = 余白設定読込(Z余白名(0), "LEFTMARGIN", 0)
            If Get_左余白0 > -1 Then
                .txt_左余白0.Text = FormatNumber(Get_左余白0, 1, TriState.True, TriState.False, TriState.UseDefault)
            End If

            Get_上余白1 = 余白設定読込(Z余白名(1), "TOPMARGIN", 0)
            If Get_上余白1 > -1 Then
                .txt_上余白1.Text = FormatNumber(Get_上余白1, 1, TriState.True, TriState.False, TriState.UseDefault)
            End If

            Get_左余白1 = 余白設定読込(Z余白名(1), "LEFTMARGIN", 0)
            If Get_左余白1 > -1 Then
                .txt_左余白1.Text = FormatNumber(Get_左余白1, 1, TriState.True, TriState.False, TriState.UseDefault)
            End If

            ' Only 4 selects A4; 0, 5 or any other value selects A5, and saving writes back 4 or
            ' 5.
            Get_印刷枚数 = 余白設定読込("領収書", "SIZE", 0)
            If Get_印刷枚数 = 4 Then
                .RBtn_領収書A4.Checked = True
            Else
                .RBtn_領収書A5.Checked = True
            End If

            Get_申請欄 = 余白設定読込("申請欄", "NAME", 0)
            If Get_申請欄 = 1 Then
                .RBtn_申請欄する.Checked = True
            Else
                .RBtn_申請欄しない.Checked = True
            End If

            Get_委任欄 = 余白設定読込("委任欄", "NAME", 0)
            If Get_委任欄 = 1 Then
                .RBtn_委任欄する.Checked = True
            Else
                .RBtn_委任欄しない.Checked = True
            End If

            Get_施術名 = 余白設定読込("施術欄", "NAME", 0)
            If Get_施術名 = 1 Then
                .RBtn_施術名する.Checked = True
            Else
                .RBtn_施術名しない.Checked = True
            End If

            ' 1 and 2 pick the data and treatment patterns; every other value, including the
            ' default 0, shows the standard pattern, which saves as 0.
            Get_Hokken = 余白設定読込("印刷様式", "PATTERN", 0)
            If Get_Hokken = 1 Then
                .RBtn_データ様式.Checked = True
            ElseIf Get_Hokken = 2 Then
                .RBtn_施術様式.Checked = True
            Else
                .RBtn_標準様式.Checked = True
            End If

            ' Here 0 means the old layout and any non-zero value the new one, unlike the field
            ' flags where 1 means on.
            Get_レセ様式 = 余白設定読込("レセプト様式", "TYPE", 0)
            If Get_レセ様式 = 0 Then
                .RBtn_レセ旧様式.Checked = True
            Else
                .RBtn_レセ新様式.Checked = True
            End If

            Get_連続印刷順 = 余白設定読込("連続印刷順", "SORT", 0)
            If Get_連続印刷順 = 0 Then
                .RBtn_連続フリガナ順.Checked = True
            Else
                .RBtn_連続保険種別順.Checked = True
            End If

            ' The three sections share one variable because each value is used immediately.
            Get_Furigana = 余白設定読込("まる福申請欄", "NAME", 0)
            If Get_Furigana = 1 Then
                .RBtn_f申請欄する.Checked = True
            Else
                .RBtn_f申請欄しない.Checked = True
            End If

            Get_Furigana = 余白設定読込("まる福委任欄", "NAME", 0)
            If Get_Furigana = 1 Then
                .RBtn_f委任欄する.Checked = True
            Else
                .RBtn_f委任欄しない.Checked = True
            End If

            Get_Furigana = 余白設定読込("まる福施術欄", "NAME", 0)
            If Get_Furigana = 1 Then
                .RBtn_f施術名する.Checked = True
            Else
                .RBtn_f施術名しない.Checked = True
            End If

        End With

    End Sub

    ''' <summary>
    ''' Writes the margins for indices 0 through Z余白数, then the radio-button settings; only the
    ''' margin writes show a message on failure.
    ''' </summary>
    Public Sub データ登録()

        Dim i As Integer

        With M余白設定

            For i = 0 To Z余白数

                ' Double.Parse throws on empty or non-numeric text; the value is stored with two
                ' decimals, so "0.5" becomes "0.50".
                w_RC = WritePrivateProfileString(Z余白名(i), "TOPMARGIN", Format(Double.Parse(Ctrl_上余白(i).Text), "0.00"), 余白INI_Path)

                ' WritePrivateProfileString returns zero on failure; the message names the entry
                ' and key, and the loop carries on with the next key.
                If w_RC = 0 Then
                    MessageBox.Show(Z表示名(i) & vbCrLf & "INIファイル書き込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

                w_RC = WritePrivateProfileString(Z余白名(i), "LEFTMARGIN", Format(Double.Parse(Ctrl_左余白(i).Text), "0.00"), 余白INI_Path)

                If w_RC = 0 Then
                    MessageBox.Show(Z表示名(i) & vbCrLf & "INIファイル書き込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

                ' Bottom margin is the remainder of the total: with Z上余白 at 1.5 and a top of 0.5
                ' this writes "1.00", and a top above 1.5 gives a negative value.
                w_RC = WritePrivateProfileString(Z余白名(i), "BOTTOMMARGIN", Format(Z上余白(i) - Decimal.Parse(Ctrl_上余白(i).Text), "0.00"), 余白INI_Path)

                If w_RC = 0 Then
                    MessageBox.Show(Z表示名(i) & vbCrLf & "INIファイル書き込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

                ' Same split horizontally: a total of 1.5 minus a left margin of 0.3 writes "1.20"
                ' as the right margin.
                w_RC = WritePrivateProfileString(Z余白名(i), "RIGHTMARGIN", Format(Z左余白(i) - Decimal.Parse(Ctrl_左余白(i).Text), "0.00"), 余白INI_Path)

                If w_RC = 0 Then
                    MessageBox.Show(Z表示名(i) & vbCrLf & "INIファイル書き込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)


                End If

            Next

            ' From here each setting is written as a fixed string chosen by the checked button,
            ' and each call overwrites w_RC.
            If .RBtn_領収書A4.Checked Then
                w_RC = WritePrivateProfileString("領収書", "SIZE", "4", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("領収書", "SIZE", "5", 余白INI_Path)
            End If

            If .RBtn_申請欄する.Checked = True Then
                w_RC = WritePrivateProfileString("申請欄", "NAME", "1", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("申請欄", "NAME", "0", 余白INI_Path)
            End If

            If .RBtn_委任欄する.Checked = True Then
                w_RC = WritePrivateProfileString("委任欄", "NAME", "1", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("委任欄", "NAME", "0", 余白INI_Path)
            End If

            If .RBtn_施術名する.Checked = True Then
                w_RC = WritePrivateProfileString("施術欄", "NAME", "1", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("施術欄", "NAME", "0", 余白INI_Path)
            End If

            If .RBtn_データ様式.Checked = True Then
                w_RC = WritePrivateProfileString("印刷様式", "PATTERN", "1", 余白INI_Path)
            ElseIf .RBtn_施術様式.Checked Then
                w_RC = WritePrivateProfileString("印刷様式", "PATTERN", "2", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("印刷様式", "PATTERN", "0", 余白INI_Path)
            End If

            If .RBtn_レセ旧様式.Checked = True Then
                w_RC = WritePrivateProfileString("レセプト様式", "TYPE", "0", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("レセプト様式", "TYPE", "1", 余白INI_Path)
            End If

            If .RBtn_連続フリガナ順.Checked = True Then
                w_RC = WritePrivateProfileString("連続印刷順", "SORT", "0", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("連続印刷順", "SORT", "1", 余白INI_Path)
            End If

            ' IIf returns Object, but both branches are the string literals "1" and "0", so one of
            ' them is written.
            w_RC = WritePrivateProfileString("まる福申請欄", "NAME", IIf(.RBtn_f申請欄する.Checked, "1", "0"), 余白INI_Path)
            w_RC = WritePrivateProfileString("まる福委任欄", "NAME", IIf(.RBtn_f委任欄する.Checked, "1", "0"), 余白INI_Path)
            w_RC = WritePrivateProfileString("まる福施術欄", "NAME", IIf(.RBtn_f施術名する.Checked, "1", "0"), 余白INI_Path)

        End With

    End Sub
End Module
