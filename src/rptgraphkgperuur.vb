''' <summary>
''' KG per uur: per worker the kg, the hours worked (datumtijd less stoptijd) and the kg per hour of the timed scans, as rptgraphkgperuur.rpt defines it.
''' </summary>
Public Class rptgraphkgperuur
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptgraphkgperuur.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
