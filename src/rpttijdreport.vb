''' <summary>
''' Tijd overzicht: per scan the worker, its begin (stoptijd), its end (datumtijd) and the minutes between, as rpttijdreport.rpt defines it.
''' </summary>
Public Class rpttijdreport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rpttijdreport.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
