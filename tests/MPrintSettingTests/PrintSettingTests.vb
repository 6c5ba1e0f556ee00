''' <summary>
''' Drives the print-setting form M印刷設定 through its controls, keys and buttons. Each test first
''' calls MakeLayout, which makes a fresh layout, stores the month database path in db and seeds
''' both insurer-number tables and one M_印刷設定 row. It then opens the form with Open, acts on it, and
''' checks either the controls or the table read back by Saved. Saved needs db, which only
''' MakeLayout sets, so MakeLayout must run first in every test.
''' </summary>
Public Class PrintSettingTests

    Private db As String

    ''' <summary>A new layout with two insurers (one in each number master) and one print setting.</summary>
    Private Sub MakeLayout()
        ' Make returns the layout root, and the month's database lies at Data/<Month>/Data.dat
        ' under it. Every Query in this class and Saved use this path.
        db = TestLayout.Make() & "Data/" & TestLayout.Month & "/Data.dat"
        TestLayout.Query(db, "INSERT INTO [M_保険者番号] VALUES('138016','全国健康保険協会長野支部','長野市')")
        TestLayout.Query(db, "INSERT INTO [M_保険者番号（後期高齢者）] VALUES('39202010','長野県後期高齢者医療広域連合','長野市','長野市')")
        ' Read back by Saved as "138016:3:2:1". The fourth value, 2, shows in the combo as 償還払い,
        ' and the last value, 1, shows as a ticked 総括票 box.
        TestLayout.Query(db, "INSERT INTO [M_印刷設定] VALUES('138016',3,2,1)")
    End Sub

    Private Function Open() As M印刷設定
        ' The project's default instance, as the program would get it. Once it has been closed,
        ' the next access yields a new form, which the reopen in the F12 test relies on.
        Dim f = M_PrintSetting.My.MyProject.Forms.M印刷設定
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    Private Function Saved() As String
        ' The || concatenation gives one "number:施術者番号:委任代理人:支給申請総括票" string per row, and rowid
        ' order gives the order the rows were written in. The tests expect that order to follow
        ' the form's rows top to bottom.
        Return String.Join(",", TestLayout.Query(db, "SELECT 保険者番号 || ':' || 施術者番号 || ':' || 委任代理人 || ':' || 支給申請総括票 FROM [M_印刷設定] ORDER BY rowid"))
    End Function

    <Fact>
    Public Sub OpensWithTheSavedSettingsListed()
        MakeLayout()
        Dim f = Open()
        Assert.Equal("138016", f.txt_CD00.Text)
        Assert.Equal("全国健康保険協会長野支部", f.lbl_名称00.Text)
        Assert.Equal("償還払い", f.Cmb_委任00.Text)
        Assert.True(f.chk_総括票00.Checked)
        Assert.Equal("", f.txt_CD01.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub F1SearchFillsTheNumberAndItsName()
        MakeLayout()
        Dim f = Open()
        f.txt_CD01.Focus()
        ' The F1 search dialog holds Press until it closes. This timer ticks on the same message
        ' loop while the dialog is up, so it can drive the dialog from inside.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim d = Application.OpenForms.OfType(Of Mm保険者番号Dialog)().FirstOrDefault()
                ' Keeps waiting until the dialog exists, is visible and has at least two rows,
                ' because the second row (index 1) is the one picked.
                If d Is Nothing OrElse Not d.Visible OrElse d.DataGridView.RowCount < 2 Then Return
                t.Stop()
                d.DataGridView.CurrentCell = d.DataGridView.Rows(1).Cells(1)
                ' OnCellDoubleClick is protected, so reflection calls it to raise CellDoubleClick
                ' as a real double-click on cell (1,1) would. The test expects this to choose the
                ' row and close the dialog.
                GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(d.DataGridView, {New DataGridViewCellEventArgs(1, 1)})
            End Sub
        t.Start()
        Press(f.txt_CD01, Keys.F1)
        t.Dispose()
        Assert.Equal("39202010", f.txt_CD01.Text)
        ' The name label is checked only after ValidateChildren, so the name with its city in
        ' parentheses comes from validating the number box, not from the search.
        f.ValidateChildren()
        Assert.Equal("長野県後期高齢者医療広域連合(長野市)", f.lbl_名称01.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnUnknownNumberIsRefusedOnLeavingTheBox()
        MakeLayout()
        Dim f = Open()
        f.txt_CD01.Focus()
        f.txt_CD01.Text = "99999999"
        ' Leaving the box is what runs the check, so the focus move must happen while the answerer
        ' is alive to record the message.
        Using a As New MessageBoxAnswerer(DialogResult.OK)
            f.Cmb_委任01.Focus()
            TestLayout.Pump()
            Assert.Equal({"該当する[保険者番号]は登録されていません。"}, a.Texts)
        End Using
        ' A refused number keeps focus in its box and leaves the name label empty.
        Assert.Same(f.txt_CD01, f.ActiveControl)
        Assert.Equal("", f.lbl_名称01.Text)
        f.txt_CD01.Text = ""        ' else closing asks again
        f.Close()
    End Sub

    <Fact>
    Public Sub ARowWithoutAgentOrADuplicateNumberIsRefusedOnSave()
        MakeLayout()
        Dim f = Open()
        f.txt_CD01.Text = "39202010"
        ' Only the last recorded text is checked, because other message boxes may come before the
        ' row check.
        Using a As New MessageBoxAnswerer(DialogResult.OK, {DialogResult.Yes})
            f.Btn_F12.PerformClick()
            Assert.Equal("[代理人（委任先）]を確認してください。(2行目)", a.Texts.Last())
        End Using
        f.txt_CD01.Text = "138016"
        ' Row 2 now repeats row 1's number and has an agent chosen. The agent check therefore
        ' passes, and the duplicate check is the one reached.
        f.Cmb_委任01.SelectedIndex = 1
        Using a As New MessageBoxAnswerer(DialogResult.OK, {DialogResult.Yes})
            f.Btn_F12.PerformClick()
            Assert.StartsWith("[印刷設定]が重複しています。", a.Texts.Last())
        End Using
        Assert.False(f.IsDisposed)
        ' Neither refusal writes anything: the table still holds only the seeded row.
        Assert.Equal("138016:3:2:1", Saved())
        f.Close()
    End Sub

    <Fact>
    Public Sub EscapeOnALowerPageKeepsItsRowsForTheSave()
        MakeLayout()
        Dim f = Open()
        ' With the scroll bar at 20, the boxes show a lower page, so txt_CD00 edits a row below
        ' the seeded one.
        f.VScrollBar.Value = 20
        f.txt_CD00.Text = "39202010" : f.Cmb_委任00.SelectedIndex = 1
        f.ValidateChildren()
        f.ActiveControl = f.txt_CD00
        Press(f, Keys.Escape)                       ' from the first box
        ' The same lower row is edited again after Escape. The saved agent, 2 rather than 1, shows
        ' that the second edit replaced the first.
        f.VScrollBar.Value = 20
        f.Cmb_委任00.SelectedIndex = 2
        f.ActiveControl = f.Cmb_委任00
        Press(f, Keys.Escape)                       ' from another box
        Using a As New MessageBoxAnswerer(DialogResult.OK, {DialogResult.Yes})
            Press(f, Keys.F12)
        End Using
        ' The seeded row comes first, then the lower-page row with agent 2 and 総括票 0. None of the
        ' empty rows between them are saved.
        Assert.Equal("138016:3:2:1,39202010:3:2:0", Saved())
    End Sub

    <Fact>
    Public Sub RowDeleteRemovesTheRowAndMovesTheNextUp()
        MakeLayout()
        ' A second setting with agent 1, which the combo shows as 代理人.
        TestLayout.Query(db, "INSERT INTO [M_印刷設定] VALUES('39202010',3,1,0)")
        Dim f = Open()
        f.ActiveControl = f.txt_CD00
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_行削除.PerformClick()
        End Using
        ' Deleting row 1 moves the second setting up into row 1 and leaves row 2 empty.
        Assert.Equal("39202010", f.txt_CD00.Text)
        Assert.Equal("代理人", f.Cmb_委任00.Text)
        Assert.Equal("", f.txt_CD01.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub F12SavesTheWholeTableAndClosesAndReopenShowsIt()
        MakeLayout()
        Dim f = Open()
        f.txt_CD00.Text = "39202010"
        f.Cmb_委任00.SelectedIndex = 1
        f.chk_総括票00.Checked = False
        f.txt_CD01.Text = "138016"
        f.Cmb_委任01.SelectedIndex = 2
        Using a As New MessageBoxAnswerer(DialogResult.OK, {DialogResult.Yes})
            f.Btn_F12.PerformClick()
            Assert.Contains("保存が完了しました。", a.AllText)
        End Using
        ' A completed save closes the form, so this Open gets a fresh default instance.
        Assert.True(f.IsDisposed)
        Assert.Equal("39202010:3:1:0,138016:3:2:0", Saved())
        f = Open()
        ' The reopened list puts 138016 first although it was saved second, so the form does not
        ' list the rows in rowid order.
        Assert.Equal("138016", f.txt_CD00.Text)
        Assert.Equal("償還払い", f.Cmb_委任00.Text)
        Assert.Equal("39202010", f.txt_CD01.Text)
        Assert.Equal("長野県後期高齢者医療広域連合(長野市)", f.lbl_名称01.Text)
        f.Close()
    End Sub

End Class
