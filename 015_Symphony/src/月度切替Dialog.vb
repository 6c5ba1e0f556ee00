' Lets the user pick a working month from the month folders under DATA_Path and switch to it. On
' load, folder names are turned into "yyyy/MM/01" strings, and up to seven months before the
' current M月度 and six after it are gathered. They are bound to Cmb_月度 newest first, labelled with
' Japanese era years. On confirm, the chosen month is written to the INI file as yyyyMM, and the
' global month variables are updated before M管理取得 reloads the management data.
Imports System.IO

Public Class 月度切替Dialog

    '*************************************************************************************************
    'プロシージャ名　：フォームロード時処理
    'プロシージャID　：
    '機能　　　　　　：月度リスト編集 (前後６ヶ月分)
    '*************************************************************************************************
    Private Sub 月度切替_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim ディレクト As DirectoryInfo
        Dim DirList() As DirectoryInfo
        Dim 月度List() As String
        Dim 開始 As Integer
        Dim 月度カウント As Integer

        ディレクト = New DirectoryInfo(DATA_Path)

        DirList = ディレクト.GetDirectories()
        ' Ordinal sort puts the yyyyMM folder names in date order, so array neighbours are
        ' adjacent months.
        Array.Sort(DirList, Function(a, b) String.CompareOrdinal(a.Name, b.Name))

        ' With no folders the combo stays unbound, so the switch button later exits on a Nothing
        ' selection.
        If DirList.Length = 0 Then
            Exit Sub
        End If

        Dim 月度月日(DirList.Length - 1) As String
        Dim 連番 As Integer
        Dim 開始位置 As Integer

        For 連番 = 0 To DirList.Length - 1
            ' The "000000" folder gets no month string; its slot stays Nothing and is dropped when
            ' rows are built.
            If Not DirList(連番).Name = "000000" Then
                月度月日(連番) = DirList(連番).Name.Substring(0, 4) & "/" & DirList(連番).Name.Substring(4, 2) + "/01"
            End If

        Next

        ReDim 月度List(12)
        月度カウント = 0
        開始 = 0
        開始位置 = Array.IndexOf(月度月日, M月度)

        ' If M月度 is not among the folders, the newest (last sorted) month is used as the centre.
        If 開始位置 < 0 Then
            開始位置 = DirList.Length - 1
        End If

        Dim Loop連番 As Integer
        For Loop連番 = 開始位置 To 0 Step -1
            月度List(開始) = 月度月日(Loop連番)
            開始 += 1
            月度カウント += 1
            ' The count reaches 7 after the seventh item, so the centre month plus six earlier
            ' ones are taken; e.g. centre index 10 takes indices 10 down to 4.
            If 月度カウント > 6 Then
                Exit For
            End If
        Next

        月度カウント = 1

        For Loop連番 = 開始位置 + 1 To 月度月日.Length - 1
            月度List(開始) = 月度月日(Loop連番)
            開始 += 1
            月度カウント += 1
            ' Starting the count at 1 takes at most six later months, keeping the total within the
            ' 13 slots.
            If 月度カウント > 6 Then
                Exit For
            End If
        Next

        ' Unused slots are Nothing, which sorts first, so walking down from index 12 lists months
        ' newest first.
        Array.Sort(月度List)

        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(String))
        dt.Columns.Add("月度", GetType(String))

        For Loop連番 = 12 To 0 Step -1
            If 月度List(Loop連番) IsNot Nothing Then
                Dim drow As DataRow
                drow = dt.NewRow()
                drow("ID") = 月度List(Loop連番)
                drow("月度") = Date.Parse(月度List(Loop連番)).ToString("ggy", CI_jaJP) & "年" & Date.Parse(月度List(Loop連番)).Month & "月度"
                dt.Rows.Add(drow)
            End If
        Next
        dt.AcceptChanges()

        '▼月度コンボ
        Me.Cmb_月度.DataSource = dt
        Me.Cmb_月度.DisplayMember = "月度"
        Me.Cmb_月度.ValueMember = "ID"

        If Not String.IsNullOrEmpty(M月度) Then
            Me.Cmb_月度.SelectedValue = M月度
        End If

    End Sub

    '*************************************************************************************************
    'プロシージャ名　：処理区分選択 (画面クローズ)
    'プロシージャID　：
    '機能　　　　　　：処理区分選択 (画面クローズ)
    '*************************************************************************************************
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    '*************************************************************************************************
    'プロシージャ名　：月度切替
    'プロシージャID　：
    '機能　　　　　　：月度切替
    '*************************************************************************************************
    Private Sub Btn_月度切替_Click(sender As Object, e As EventArgs) Handles Btn_月度切替.Click

        Dim w月度 As String

        '▼月度切替
        If Cmb_月度.SelectedValue Is Nothing Then
            Exit Sub
        End If
        ' The ID is "yyyy/MM/01", so this yields the yyyyMM folder name.
        w月度 = Date.Parse(Cmb_月度.SelectedValue).ToString("yyyyMM")

        '▼ INI(NAME)
        ToolStripStatusLabel.Text = "INIファイル（DATASOURCE・NAME)変更中..."

        w_RC = -1
        w_RC = WritePrivateProfileString("DATASOURCE", "NAME", w月度, 環境INI_Path)
        ' A return of 0 means the INI write failed; exiting here leaves the globals unchanged.
        If w_RC = 0 Then
            MessageBox.Show("月度切替(INIファイル更新)にてエラーが発生しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        月度切替FLG = w月度

        Dataフォルダ = 月度切替FLG

        '▼月度切替  
        M管理取得()

        ToolStripStatusLabel.Text = ""

        Me.Close()

    End Sub

End Class
