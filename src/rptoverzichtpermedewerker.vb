''' <summary>
''' Overzicht per medewerker: the crates and kg per worker, as rptoverzichtpermedewerker.rpt defines it.
''' </summary>
Public Class rptoverzichtpermedewerker
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptoverzichtpermedewerker.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
