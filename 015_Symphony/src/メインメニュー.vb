''' <summary>
''' The main menu: shows the current month and practitioner and opens the three dialogs.
''' </summary>
Public Class メインメニュー

    ''' <summary>
    ''' Load runs its steps in a fixed order: find the setup path, read the month folder name from
    ''' the INI, set the Japanese era calendar, then load the master through M管理取得. Each step needs
    ''' the one before it, and any failure ends the whole application.
    ''' </summary>
    Private Sub メインメニュー_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Close alone would let the rest of Load keep running, so End stops the process at
            ' once.
            Me.Close() : End
        End If

        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..." : Application.DoEvents()

        Dim Sb As New System.Text.StringBuilder
        ' GetPrivateProfileString counts the terminating null within this size, so a folder name
        ' longer than 9 characters is cut off.
        Sb.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", Sb, Sb.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(Sb.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If
        ' 月度切替Dialog also rewrites this value when it switches months.
        Dataフォルダ = Sb.ToString

        '和暦対応
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        ToolStripStatusLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい" : Application.DoEvents()
        Try
            M管理取得()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf &
                            "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End Try

        見出表示()
        ToolStripStatusLabel.Text = ""

    End Sub

    ''' <summary>
    ''' Shows M月度 and the practitioner that M管理取得 read.
    ''' </summary>
    Private Sub 見出表示()
        ' "ggy" gives the era and era year only because Load has already set the Japanese calendar
        ' on CI_jaJP.
        lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
        If String.IsNullOrEmpty(M施術者名) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            lbl_施術者名.Text = "（施術者） " & M施術者名
        End If
    End Sub

    Private Sub メインメニュー_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Btn_ESC.PerformClick()
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub Btn_月度切替_Click(sender As Object, e As EventArgs) Handles Btn_月度切替.Click
        月度切替FLG = ""
        ' Clearing the flag first stops a value left from an earlier switch from refreshing the
        ' headings after a cancelled dialog.
        Using F As New 月度切替Dialog
            F.ShowDialog(Me)
        End Using
        ' The dialog sets the flag to the new month folder only when it switched.
        If Not String.IsNullOrEmpty(月度切替FLG) Then 見出表示()
    End Sub

    Private Sub Btn_施術者切替_Click(sender As Object, e As EventArgs) Handles Btn_施術者切替.Click
        Using F As New 施術者切替Dialog
            F.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Btn_データ削除_Click(sender As Object, e As EventArgs) Handles Btn_データ削除.Click
        Using F As New データ削除Dialog
            F.ShowDialog(Me)
        End Using
    End Sub

End Class
