' Stand-in for CrystalDecisions.CrystalReports.Engine (Crystal Reports runtime). A report here is
' a renderer of what the code hands it: printing writes a plain text file
' Reports\Printed\<report>-<time>.txt beside the report file, naming the report, its parameters
' (with subreport), paper and margins, and every row of every non-empty table of its data source.
' The .rpt layouts are not read.

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Implements IDisposable

        Private ReadOnly parameters As New Specialized.OrderedDictionary
        Private dataSource As Object

        ''' <summary>The .rpt file; the printed text goes to Printed\ in its folder.</summary>
        Public Property FileName As String = ""
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property FormatEngine As FormatEngine
        Public ReadOnly Property ReportDefinition As New ReportDefinition

        Public Sub New()
            FormatEngine = New FormatEngine(Me)
        End Sub

        Public Sub SetDataSource(dataSet As Object)
            dataSource = dataSet
        End Sub

        Public Sub Refresh()
        End Sub

        Public Sub SetParameterValue(name As String, val As Object)
            parameters(name) = val
        End Sub

        Public Sub SetParameterValue(name As String, val As Object, subreport As String)
            parameters(name & " (" & subreport & ")") = val
        End Sub

        ''' <summary>Writes the printed text file (copies and page range are not used).</summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            Print()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>The report's name: its file's name.</summary>
        Friend Overridable Function ReportName() As String
            Return Path.GetFileName(FileName.Replace("\", "/"))
        End Function

        ''' <summary>The folder holding the report file.</summary>
        Friend Overridable Function ReportFolder() As String
            Return Path.GetDirectoryName(FileName.Replace("\", "/"))
        End Function

        ''' <summary>The tables of the data source, in order.</summary>
        Friend Function Tables() As List(Of DataTable)
            Dim list As New List(Of DataTable)
            If TypeOf dataSource Is DataSet Then
                For Each t As DataTable In CType(dataSource, DataSet).Tables
                    list.Add(t)
                Next
            ElseIf TypeOf dataSource Is DataTable Then
                list.Add(dataSource)
            End If
            Return list
        End Function

        ''' <summary>The text the report prints and the viewer shows.</summary>
        Friend Function ToText() As String
            Dim sb As New StringBuilder
            sb.AppendLine("Report: " & ReportName())
            sb.AppendLine("Parameters:")
            For Each p As DictionaryEntry In parameters
                sb.AppendLine("  " & p.Key & " = " & Convert.ToString(p.Value))
            Next
            With PrintOptions
                sb.AppendLine("Paper: size " & .PaperSize.ToString() & ", orientation " & .PaperOrientation.ToString() &
                              ", source " & CInt(.PaperSource) & ", printer " & .PrinterName)
                sb.AppendLine("Margins (twips): top " & .PageMargins.topMargin & ", left " & .PageMargins.leftMargin &
                              ", bottom " & .PageMargins.bottomMargin & ", right " & .PageMargins.rightMargin)
            End With
            For Each t In Tables()
                If t.Rows.Count = 0 Then Continue For
                sb.AppendLine("Table " & t.TableName & " (" & t.Rows.Count & " rows)")
                For Each r As DataRow In t.Rows
                    Dim cells As New List(Of String)
                    For Each c As DataColumn In t.Columns
                        cells.Add(c.ColumnName & "=" & Convert.ToString(r(c)))
                    Next
                    sb.AppendLine("  " & String.Join("; ", cells))
                Next
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Writes the text to Printed\&lt;report&gt;-&lt;time&gt;.txt beside the report file; returns its path.</summary>
        Friend Function Print() As String
            Dim folder As String = Path.Combine(ReportFolder(), "Printed")
            Directory.CreateDirectory(folder)
            Dim stem As String = Path.Combine(folder, Path.GetFileNameWithoutExtension(ReportName()) & "-" & Now.ToString("yyyyMMdd-HHmmss-fff"))
            Dim file As String = stem & ".txt"
            ' Copies printed within one millisecond each keep their own file.
            Dim n As Integer = 1
            Do While IO.File.Exists(file)
                n += 1
                file = stem & "-" & n & ".txt"
            Loop
            IO.File.WriteAllText(file, ToText(), New UTF8Encoding(False))
            Return file
        End Function

    End Class

    ''' <summary>A report compiled into the program (no file): named by its ResourceName.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Friend Overrides Function ReportName() As String
            Return ResourceName
        End Function

        ''' <summary>The program's own Report_Path (its Module_ALL, set by GetAppPath).</summary>
        Friend Overrides Function ReportFolder() As String
            For Each t In Me.GetType().Assembly.GetTypes()
                If t.Name = "Module_ALL" Then
                    Dim f = t.GetField("Report_Path", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
                    If f IsNot Nothing Then Return Convert.ToString(f.GetValue(Nothing)).Replace("\", "/")
                End If
            Next
            Return ""
        End Function

    End Class

    Public Class PrintOptions
        Private margins As PageMargins

        Public ReadOnly Property PageMargins As PageMargins
            Get
                Return margins
            End Get
        End Property

        Public Sub ApplyPageMargins(pageMargins As PageMargins)
            margins = pageMargins
        End Sub

        Public Property PrinterName As String = ""
        Public Property PaperSource As PaperSource
        Public Property PaperSize As PaperSize
        Public Property PaperOrientation As PaperOrientation
    End Class

    Public Class FormatEngine
        Private ReadOnly report As ReportDocument

        Friend Sub New(report As ReportDocument)
            Me.report = report
        End Sub

        ''' <summary>One page per row of the main table (the first non-empty table of the data source).</summary>
        Public Function GetLastPageNumber(reqContext As ReportPageRequestContext) As Integer
            For Each t In report.Tables()
                If t.Rows.Count > 0 Then Return t.Rows.Count
            Next
            Return 0
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class Sections
        Private ReadOnly items As New Dictionary(Of Integer, Section)

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                If Not items.ContainsKey(index) Then items(index) = New Section
                Return items(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class

End Namespace
