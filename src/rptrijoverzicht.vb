''' <summary>
''' Overzicht per rij: the crates and kg per row, as rptrijoverzicht.rpt defines it.
''' </summary>
Public Class rptrijoverzicht
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptrijoverzicht.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
