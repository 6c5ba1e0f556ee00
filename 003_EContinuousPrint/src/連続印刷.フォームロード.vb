' Prepares the continuous-printing form when it loads. It applies high-contrast selection colours,
' resets the sheet-count labels to zero and shows the form early. It then resolves the setup path,
' reads the data-source name from the INI file and opens an OLE DB connection to the Access
' database built from that name. If any of those three steps fails, an error message is shown and
' the program ends. Last, it sets a Japanese calendar on CI_jaJP and wires the checkboxes in
' Panel連続印刷 to one change handler.
Imports System.Text
Imports System.Data.OleDb
Imports System.Globalization
Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    Public WithEvents lbl_枚数_往療内訳表 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_施術報告書 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_状態記入書 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_組合 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_協会 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_退職者 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_共済 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_国保 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_後高 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_施術録裏 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_施術録表 As System.Windows.Forms.Label
    Public WithEvents lbl_まる福 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_福祉医療 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Chk_領収日なし As System.Windows.Forms.CheckBox
    Public WithEvents lbl_印刷順2 As System.Windows.Forms.Label
    Public WithEvents Chk_往療料詳細 As System.Windows.Forms.CheckBox
    Public WithEvents Chk_領収0円 As System.Windows.Forms.CheckBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents lbl_往療料詳細 As System.Windows.Forms.Label
    Public WithEvents lbl_印刷順1 As System.Windows.Forms.Label
    Public WithEvents chk_傷病名 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Selection colours switch to the system highlight pair only under Windows high contrast;
    ''' otherwise they stay as they were.
    ''' </summary>
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '-----------------------------------
        'ハイコントラスト設定
        '-----------------------------------
        If SystemInformation.HighContrast = True Then
            '選択色（Highlight使用）
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        '-----------------------------------
        'Form初期値
        '-----------------------------------
        lbl_枚数_施術録表.Text = "0枚"
        lbl_枚数_施術録裏.Text = "0枚"
        lbl_枚数_往療内訳表.Text = "0枚"
        lbl_枚数_施術報告書.Text = "0枚"
        lbl_枚数_状態記入書.Text = "0枚"
        lbl_枚数_一部負担金明細書.Text = "0枚"
        lbl_枚数_後高.Text = "0枚"
        lbl_枚数_国保.Text = "0枚"
        lbl_枚数_退職者.Text = "0枚"
        lbl_枚数_協会.Text = "0枚"
        lbl_枚数_組合.Text = "0枚"
        lbl_枚数_共済.Text = "0枚"
        lbl_枚数_福祉医療.Text = "0枚"

        ' Showing the form and pumping messages first lets the window and status-bar text appear
        ' while the slow INI and database setup runs.
        Call Me.Show()      '先に表示
        Call Application.DoEvents()
        '-----------------------------------
        'SET UP パス
        '-----------------------------------
        If GetAppPath() = -1 Then
            ' A return of -1 from GetAppPath means no setup path; Close then End stops the whole
            ' program, so nothing below runs.
            Call MessageBox.Show("セットアップパスが取得できません",
                        "セットアップ情報 不正",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Error)        'ｴﾗｰ
            Call Me.Close()
            End      'プログラム終了
        End If

        '-----------------------------------
        'INI読込
        '-----------------------------------
        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Call Application.DoEvents()

        Dim dataSurce As New StringBuilder
        ' Capacity is the buffer size given to the API, so at most 10 characters, terminator
        ' included, are read; an empty result, as with a missing key, aborts startup.
        dataSurce.Capacity = 10
        Call GetPrivateProfileString("DATASOURCE", "NAME", "", dataSurce, dataSurce.Capacity, 環境INI_Path)

        If String.IsNullOrEmpty(dataSurce.ToString) Then
            Call MessageBox.Show("INIファイル初期化に失敗しました。",
                            "初期化失敗",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)        'ｴﾗｰ
            Call Me.Close()
            End      'プログラム終了
        End If

        '-----------------------------------
        'データベース接続
        '-----------------------------------
        ToolStripStatusLabel.Text = "データベース接続中..."
        Call Application.DoEvents()

        Try
            ' The file path is DATA_Path, then the data-source name, then \Data.dat; a failure
            ' here or in Open shows the exception message and ends the program.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" &
                                      "DATA SOURCE=" & DATA_Path & dataSurce.ToString & "\Data.dat;" &
                                      "Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand

        Catch ex As Exception
            Call MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）",
                        "エラー報告",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Error)        'ｴﾗｰ 
            Call Me.Close()
            End      'プログラム終了

        End Try
        ' Dates formatted through CI_jaJP now use Japanese era years.
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar()
        'パネル内のすべてのチェックボックスのCheckedChangedイベントを関連付け
        For Each obj As Control In Me.Panel連続印刷.Controls
            'チェックボックスであれば
            If TypeOf obj Is CheckBox Then
                ' Only direct children of the panel are visited, so a checkbox inside a nested
                ' container gets no handler.
                Dim cb As CheckBox = DirectCast(obj, CheckBox)
                AddHandler cb.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
            End If
        Next
    End Sub
End Class
