''' <summary>
''' Barcodes medewerkers: the worker numbers 1 to 105 that the worker barcode sheets cover, with their scan codes, as rptbarcodesplukkers.rpt defines it.
''' </summary>
Public Class rptbarcodesplukkers
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptbarcodesplukkers.rpt"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
End Class
