' Stand-in for CrystalDecisions.Shared (Crystal Reports runtime): the page and paper settings the
' code hands to a report. Enum values are the documented ones.
Namespace CrystalDecisions.[Shared]

    ''' <summary>Page margins in twips.</summary>
    Public Structure PageMargins
        Public topMargin As Integer
        Public leftMargin As Integer
        Public bottomMargin As Integer
        Public rightMargin As Integer
    End Structure

    Public Enum PaperSize
        DefaultPaperSize = 0
        PaperLetter = 1
        PaperA3 = 8
        PaperA4 = 9
        PaperA5 = 11
        PaperB4 = 12
        PaperB5 = 13
    End Enum

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum PaperSource
        Upper = 1
        Lower = 2
        Middle = 3
        Manual = 4
        Envelope = 5
        EnvManual = 6
        Auto = 7
        Tractor = 8
        SmallFormat = 9
        LargeFormat = 10
        LargeCapacity = 11
        Cassette = 14
        FormSource = 15
    End Enum

    Public Class ReportPageRequestContext
    End Class

End Namespace
