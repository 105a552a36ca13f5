''' <summary>
''' Overzicht KG: the crates and kg per perceel/afdeling, as rptkgoverzicht.rpt defines it.
''' </summary>
Public Class rptkgoverzicht
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptkgoverzicht.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
