''' <summary>
''' Overzicht aantal fust per medewerker: the number of crates per worker and crate, as rptoverzichtpermedewerkervoortrayplant.rpt defines it.
''' </summary>
Public Class rptoverzichtpermedewerkervoortrayplant
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptoverzichtpermedewerkervoortrayplant.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
