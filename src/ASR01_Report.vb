''' <summary>
''' The report class of ASR01_Report.rpt, in the shape of the class the report designer generates.
''' </summary>
Public Class ASR01_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "ASR01_Report.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
