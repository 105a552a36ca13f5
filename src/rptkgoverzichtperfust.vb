''' <summary>
''' Overzicht KG per fust: the crates and kg per crate, as rptkgoverzichtperfust.rpt defines it.
''' </summary>
Public Class rptkgoverzichtperfust
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptkgoverzichtperfust.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
