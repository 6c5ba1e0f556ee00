' Runs a monthly rollover. On load, the form reads a database path, takes a data source name from
' an INI file, opens the Access database over OLE DB and reads the current month from Q_施術者. It
' shows that month and the following one as Japanese-era labels. The start button creates the next
' month's data only if that month's folder does not already exist, then checks that Data.dat was
' produced. The Cnn and Cmd opened at load are released when the form closes.
Option Explicit On
Public Class 月次更新

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    Private Sub MyBase_Load(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles MyBase.Load      'フォーム起動時に発生する

        lbl_更新元.Text = "" : lbl_更新月.Text = ""

        '***** 初期起動処理 *****
        Me.Show()                                                   'フォームを表示する
        ' Lets the form paint before the blocking startup steps that follow.
        Application.DoEvents()                                      'メッセージ出来るようにする
        '「キーセンス」からデータベースパスを読み込む
        If Rockey_READ() = -999 Then Me.Close() : Exit Sub

        'セットアッパーより「セットアップ先」を取得し、INIファイルのパスを取得する
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' End stops the whole application at once, so nothing after the Close runs.
            Me.Close() : End
        End If

        'iniファイルから施術所名を読込み
        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..." : Application.DoEvents()

        Dim Sb As New System.Text.StringBuilder
        ' The capacity is passed as the buffer size, so it caps how many characters of the name
        ' are returned.
        Sb.Capacity = 10    'INIファイル指定のDATA SOURCEは10桁固定
        GetPrivateProfileString("DATASOURCE", "NAME", "", _
            Sb, Sb.Capacity, 環境INI_Path)
        ' A missing key gives the empty default, which stops startup here.
        If String.IsNullOrEmpty(Sb.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        '***** データベース処理 *****
        ToolStripStatusLabel.Text = "データベース接続中..." : Application.DoEvents()
        'データソースをオープンする
        Try
            ' The file opened is DATA_Path, then the INI name, then \Data.dat. For example,
            ' "C:\D\" with "SRC" gives C:\D\SRC\Data.dat.
            Cnn = New System.Data.OleDb.OleDbConnection( _
            "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & _
            DATA_Path & Sb.ToString & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()     'データベースへ接続する
            Cmd = Cnn.CreateCommand()       'コマンドオブジェクトを作成する
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & _
                            "（" & ex.Message & "）", "エラー報告", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End Try

        'カレントカルチャを適用する
        CI_jaJP.DateTimeFormat.Calendar = _
            New System.Globalization.JapaneseCalendar()

        '"Q_施術者テーブルから"データを取得
        ToolStripStatusLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()   'DataReaderオブジェクトを取得
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        ' Only the first record is read. Its 月度 is the month being updated from.
        Rdr.Read()                                          '最初のレコードへ移動する
        '月度を西暦から和暦へ変換
        M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
        ' For example, 2020/03/15 gives 令和2年3月.
        lbl_更新元.Text = Date.Parse(M月度).ToString("ggy", CI_jaJP) _
                            & "年" & Date.Parse(M月度).Month & "月"

        Rdr.Close()                                         'DataReaderオブジェクトを閉じる

        ' AddMonths clamps the day to the month's end. 2020/01/31 becomes 2020/02/29, so the label
        ' shows 令和2年2月.
        z更新月 = Date.Parse(M月度).AddMonths(1)    '更新月を求める
        lbl_更新月.Text = Date.Parse(z更新月).ToString("ggy", CI_jaJP) _
                            & "年" & Date.Parse(z更新月).Month & "月"
        ToolStripStatusLabel.Text = ""

    End Sub

    ''' <summary>
    ''' キーダウン時の処理
    ''' </summary>
    Private Sub MyBase_KeyDown(ByVal Sender As System.Object, _
                               ByVal e As System.Windows.Forms.KeyEventArgs) _
                               Handles MyBase.KeyDown   'キーが押された瞬間に

        'ESCキーで選択処理に戻る
        Select Case e.KeyCode
            Case Keys.Escape
                ' Esc goes through the exit button, so both ways of leaving share one close path.
                Btn_ESC.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' フォームクローズ時の処理
    ''' </summary>
    Private Sub MyBase_Frm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                                      Handles MyBase.FormClosed         'フォームを閉じた時に発生する

        ' The shared command and connection are released here, so later database calls cannot
        ' reuse them.
        If Cmd IsNot Nothing Then Cmd.Dispose()         'オブジェクトを開放する
        If Cnn IsNot Nothing Then                           'データベースが開かれていれば
            Cnn.Close()                                         '閉じる
            Cnn.Dispose()                                       'オブジェクトを開放する
        End If

        Me.Dispose()            'フォームリソースを開放
    End Sub

    ''' <summary>
    ''' 終了ボタンクリック
    ''' </summary>
    Private Sub Btn_ESC_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' 更新開始クリック
    ''' </summary>
    Private Sub Btn_更新開始_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles Btn_更新開始.Click

        If MessageBox.Show("月次更新を開始しますが、よろしいですか？", _
                           "更新開始", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes _
                           Then Exit Sub

        '更新月のフォルダが既にあれば、更新は中止
        If IO.Directory.Exists(DATA_Path & z更新月.ToString("yyyyMM")) = True _
        Then
            MessageBox.Show(lbl_更新月.Text & "分は、既に更新済みです。" & vbCrLf _
                             & "月次更新は出来ません", _
                             "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        更新開始()

        ToolStripStatusLabel.Text = " 月次更新 完了確認中..."
        Application.DoEvents()

        ' Success is judged only by whether Data.dat exists in the new folder.
        If Not IO.File.Exists(DATA_Path & z更新月.ToString("yyyyMM") & "\Data.dat") Then
            ' The incomplete folder is removed recursively, so the check above will not block a
            ' retry.
            IO.Directory.Delete(DATA_Path & z更新月.ToString("yyyyMM"), True)
            MessageBox.Show("月次更新は、失敗しました。（datファイルがありません）" & vbCrLf _
                             & "再度、月次更新を実行して下さい。", _
                            "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The form closes after a failure, so a retry starts from a fresh load.
            Me.Close() : Exit Sub
        End If

        ToolStripStatusLabel.Text = ""
        MessageBox.Show("月次更新は、正常に終了しました。", "更新完了", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()

    End Sub
End Class
