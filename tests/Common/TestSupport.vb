' Shared by every part's test project (linked as source): lays out the installed folder the code
' expects in a temporary folder (design.md, "The installed layout") and answers the message boxes
' the code shows.

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestLayout

    ''' <summary>The checkout's root (the folder holding setup/).</summary>
    Public Function RepoRoot() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do While d IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(d, "setup"))
            d = Path.GetDirectoryName(d)
        Loop
        Return d
    End Function

    ''' <summary>The month folder that setup/Exe/Z_Configuration.INI names.</summary>
    Public ReadOnly Property Month As String
        Get
            For Each line In File.ReadAllLines(Path.Combine(RepoRoot(), "setup", "Exe", "Z_Configuration.INI"))
                If line.StartsWith("NAME=") Then Return line.Substring(5).Trim()
            Next
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Makes a new installed layout (Exe INI files, Data\yyyyMM\Data.dat, Exe\Zipcode.dat, Reports)
    ''' and points the registry's ApplicationPath (Symphony and Symphony_Nagano) at it.
    ''' Returns the folder, ending with a slash.
    ''' </summary>
    Public Function Make() As String
        Dim root As String = RepoRoot()
        Dim app As String = Path.Combine(Path.GetTempPath(), "symphony-test-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(app & "Exe")
        Directory.CreateDirectory(app & "Reports")
        Directory.CreateDirectory(app & "SysRestore")
        Directory.CreateDirectory(app & "Data/" & Month)
        For Each f In Directory.GetFiles(Path.Combine(root, "setup", "Exe"))
            File.Copy(f, app & "Exe/" & Path.GetFileName(f))
        Next
        RunSql(Path.Combine(root, "setup", "Data.sql"), app & "Data/" & Month & "/Data.dat")
        RunSql(Path.Combine(root, "setup", "Zipcode.sql"), app & "Exe/Zipcode.dat")
        SetRegistry(app)
        Return app
    End Function

    Public Sub SetRegistry(app As String)
        ' One registry store per test process, so test runs side by side don't share the key.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "symphony-registry-" & Process.GetCurrentProcess().Id))
        For Each key In {"SOFTWARE\FOREST\Symphony", "SOFTWARE\FOREST\Symphony_Nagano"}
            Using k = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(key)
                k.SetValue("ApplicationPath", app)
            End Using
        Next
    End Sub

    ''' <summary>Runs a SQL script file on a SQLite database file (made when missing).</summary>
    Public Sub RunSql(script As String, database As String)
        If Not File.Exists(script) Then Return
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & database)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = File.ReadAllText(script)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Runs one query on a database file and returns the first column of each row.</summary>
    Public Function Query(database As String, sql As String) As List(Of Object)
        Dim result As New List(Of Object)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & database)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        result.Add(r.GetValue(0))
                    End While
                End Using
            End Using
        End Using
        Return result
    End Function

    ''' <summary>Raises a key on a control as the user's key press does (its KeyDown handlers).</summary>
    Public Sub Press(c As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>The texts the report stand-in printed under the layout's Reports\Printed, oldest first.</summary>
    Public Function Printed(app As String) As List(Of String)
        Dim dir = Path.Combine(app, "Reports", "Printed")
        If Not Directory.Exists(dir) Then Return New List(Of String)
        Return Directory.GetFiles(dir).OrderBy(Function(x) File.GetLastWriteTimeUtc(x)).ThenBy(Function(x) x).Select(Function(x) File.ReadAllText(x)).ToList()
    End Function

    ''' <summary>The report a printed text names in its first line, without the file extension.</summary>
    Public Function ReportOf(text As String) As String
        Return Path.GetFileNameWithoutExtension(text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)(0).Substring("Report: ".Length))
    End Function

    ''' <summary>Pumps the form's messages for a while so Load/Shown and paints run.</summary>
    Public Sub Pump(Optional times As Integer = 5)
        For i = 1 To times
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

End Module

''' <summary>
''' Answers the message boxes the code shows while an action runs. Under Mono a message box is a
''' Form (MessageBoxForm) run modally on the same thread, so a WinForms timer finds it and presses
''' the button the test wants. Each text shown is kept in Texts.
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    ''' <summary>An answer that presses the Escape key instead of a button.</summary>
    Public Const Escape As DialogResult = DialogResult.None
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly defaultAnswer As DialogResult
    Private WithEvents timer As New Timer With {.Interval = 50}

    ''' <param name="answers">The button to press for each box in turn (Escape: the Escape key); after the last, defaultAnswer.</param>
    Public Sub New(Optional defaultAnswer As DialogResult = DialogResult.OK, Optional answers As DialogResult() = Nothing)
        Me.defaultAnswer = defaultAnswer
        If answers IsNot Nothing Then
            For Each a In answers
                Me.answers.Enqueue(a)
            Next
        End If
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Texts.Add(If(fld IsNot Nothing, CStr(fld.GetValue(f)), f.Text))
            Dim want As DialogResult = If(answers.Count > 0, answers.Dequeue(), defaultAnswer)
            If want = Escape Then
                f.GetType().GetMethod("ProcessDialogKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Keys.Escape})
                Continue For
            End If
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim b = buttons.FirstOrDefault(Function(x) x.DialogResult = want)
            If b Is Nothing Then b = buttons.FirstOrDefault()
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub

    ''' <summary>All texts shown, joined with new lines.</summary>
    Public ReadOnly Property AllText As String
        Get
            Return String.Join(vbLf, Texts)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' Drives a form the code shows modally (ShowDialog): a WinForms timer finds the first visible open
''' form of the given class name and runs the action on it once.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Public Done As Boolean
    Private Shared ReadOnly shownRaised As FieldInfo = GetType(Form).GetField("shown_raised", BindingFlags.Instance Or BindingFlags.NonPublic)
    Private ReadOnly typeName As String
    Private ReadOnly action As Action(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(typeName As String, action As Action(Of Form))
        Me.typeName = typeName
        Me.action = action
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        ' A form whose Load runs DoEvents is visible before Load ends: act only once Mono has raised
        ' its Shown event.
        Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = typeName AndAlso x.Visible AndAlso CBool(shownRaised.GetValue(x)))
        If f Is Nothing Then Return
        timer.Stop()
        Done = True
        action(f)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' Handles each Preview_Frm the code shows: keeps the text its viewer shows, prints it with the
''' preview's own 印刷 button (answering its question) when asked, and closes it.
''' </summary>
Public Class PreviewCloser
    Implements IDisposable
    Private ReadOnly shown As List(Of String)
    Private ReadOnly print As Boolean
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(Optional shown As List(Of String) = Nothing, Optional print As Boolean = False)
        Me.shown = If(shown, New List(Of String))
        Me.print = print
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        timer.Stop()
        For Each p In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "Preview_Frm" AndAlso x.Visible).ToList()
            shown.Add(FirstTextBox(p).Text)
            If print Then
                Using a As New MessageBoxAnswerer(DialogResult.Yes)
                    CType(p.Controls.Find("Btn_印刷", True)(0), Button).PerformClick()
                End Using
            End If
            CType(p.Controls.Find("Btn_閉じる", True)(0), Button).PerformClick()
        Next
        timer.Start()
    End Sub

    ''' <summary>The first text box in the control tree, depth first (the viewer's page).</summary>
    Private Shared Function FirstTextBox(c As Control) As TextBox
        For Each child As Control In c.Controls
            If TypeOf child Is TextBox Then Return CType(child, TextBox)
            Dim t = FirstTextBox(child)
            If t IsNot Nothing Then Return t
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
