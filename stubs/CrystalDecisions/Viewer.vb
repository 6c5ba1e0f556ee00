' Stand-in for CrystalDecisions.Windows.Forms (Crystal Reports viewer control). It shows the text
' the report prints (Engine.vb) in a PageView holding a TabControl, as the real control's inner
' controls are named; its print button (and PrintReport) writes the printed text file.
Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
        ParameterPanel = 2
    End Enum

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control

        Private source As Object
        Private ReadOnly page As New PageView
        Private ReadOnly toolbar As New Panel With {.Dock = DockStyle.Top, .Height = 52}
        Private WithEvents printButton As New Button With {.Text = "印刷", .Location = New Point(3, 3), .Size = New Size(80, 46)}

        Public Property ActiveViewIndex As Integer
        Public Property BorderStyle As BorderStyle
        Public Property EnableDrillDown As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowCopyButton As Boolean
        Public Property ShowExportButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowLogo As Boolean
        Public Property ShowParameterPanelButton As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property ToolPanelView As ToolPanelViewType

        Public Sub New()
            toolbar.Controls.Add(printButton)
            Controls.Add(page)
            Controls.Add(toolbar)
        End Sub

        ''' <summary>The report shown; setting it shows the report's text.</summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                page.Sheet.Text = If(TypeOf value Is CrystalReports.Engine.ReportDocument, CType(value, CrystalReports.Engine.ReportDocument).ToText(), "")
            End Set
        End Property

        ''' <summary>The text has one size; the zoom factor is not used.</summary>
        Public Sub Zoom(zoomLevel As Integer)
        End Sub

        Public Sub PrintReport()
            CType(source, CrystalReports.Engine.ReportDocument).Print()
        End Sub

        Private Sub printButton_Click(sender As Object, e As EventArgs) Handles printButton.Click
            PrintReport()
        End Sub

    End Class

    ''' <summary>The page area: a TabControl whose first tab holds the report's text.</summary>
    Public Class PageView
        Inherits System.Windows.Forms.Control

        Friend ReadOnly Sheet As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill}

        Public Sub New()
            Dock = DockStyle.Fill
            Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
            tabs.TabPages.Add("メイン レポート")
            tabs.TabPages(0).Controls.Add(Sheet)
            Controls.Add(tabs)
        End Sub
    End Class

End Namespace
