''' <summary>
''' Typed wrapper for the embedded report R_PatientList.rpt (患者一覧表 of 連続印刷, data set DataSet_連続印刷).
''' </summary>
Public Class R_PatientList
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' The setters on these properties ignore the value, so the names are fixed.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "R_PatientList.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' This must equal the namespace plus the file name of the embedded resource.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "E_ContinuousPrint.R_PatientList.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
