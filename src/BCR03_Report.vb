''' <summary>
''' Crystal report class bound to the embedded BCR03_Report.rpt layout; assignments to ResourceName
''' are ignored.
''' </summary>
Public Class BCR03_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "BCR03_Report.rpt"
        End Get
        Set
        End Set
    End Property
End Class
