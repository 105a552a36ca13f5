Public Class frmafdrukform

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    Private Sub frmafdrukform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Trial mode hides the viewer's own export and print buttons before the form is shown.
        If probeerversie = True Then CrystalReportViewer1.ShowExportButton = False
        If probeerversie = True Then CrystalReportViewer1.ShowPrintButton = False
    End Sub

    Private Sub Butopslaanexcel_Click(sender As Object, e As EventArgs) Handles Butopslaanexcel.Click
        ' Opens the viewer's export dialog for the loaded report; this button stays visible even
        ' when trial mode hides the toolbar export.
        CrystalReportViewer1.ExportReport()


    End Sub
End Class
