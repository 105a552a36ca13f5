''' <summary>
''' Job 7, Koppel tabellen: the three tables are edited and saved, and the barcode sheets show and
''' print their codes and descriptions.
''' </summary>
Public Class KoppeltabellenTests
    Inherits Proef

    Private Function Koppeltabellen() As frmkoppeltabelen
        Dim venster As frmkoppeltabelen = Nothing
        OpUI(Sub()
                 Hoofdvenster().Butkoppeltabellen.PerformClick()
                 venster = Global.plukscan2011.My.MyProject.Forms.frmkoppeltabelen
                 Application.DoEvents()
             End Sub)
        Return venster
    End Function

    <Fact>
    Public Sub Afsluiten_bewaart_nieuwe_en_gewijzigde_rijen()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        OpUI(Sub()
                 Dim raster As DataGridView = venster.TabfustDataGridView
                 raster.Rows(1).Cells(1).Value = "Kist half"
                 raster.CurrentCell = raster.Rows(raster.NewRowIndex).Cells(0)
             End Sub)
        OpUI(Sub()
                 ' The grid idles between the click and the typing, as for a user.
                 Application.RaiseIdle(EventArgs.Empty)
                 Dim raster As DataGridView = venster.TabfustDataGridView
                 raster.CurrentRow.Cells(0).Value = "F03"
                 raster.CurrentRow.Cells(1).Value = "Krat"
                 raster.CurrentRow.Cells(2).Value = 8.5
                 venster.Butafsluiten.PerformClick()
                 Assert.True(venster.IsDisposed)
             End Sub)
        Assert.Equal({"F01|Kist groot|12,5", "F02|Kist half|6", "F03|Krat|8,5"},
                     Sql("SELECT fust_ID, omschrijving, gewicht FROM tabfust ORDER BY fust_ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub Een_nieuwe_rij_zonder_code_wordt_niet_bewaard()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        OpUI(Sub()
                 Dim raster As DataGridView = venster.TabwerkDataGridView
                 raster.CurrentCell = raster.Rows(raster.NewRowIndex).Cells(0)
             End Sub)
        OpUI(Sub()
                 Application.RaiseIdle(EventArgs.Empty)
                 venster.TabwerkDataGridView.CurrentCell = venster.TabwerkDataGridView.Rows(0).Cells(1)
                 venster.Butafsluiten.PerformClick()
             End Sub)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM tabwerk").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Het_barcodevel_toont_titel_codes_en_omschrijvingen()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        Antwoorden.Enqueue(DialogResult.No)
        OpUI(Sub()
                 venster.Barcodesafdrukkenfust.PerformClick()
                 Dim vel As Form = Global.plukscan2011.My.MyProject.Forms.Frmprinformbarcodeskoppeltabbelen
                 Assert.Equal({" Barcodes Fust", "F01", "Kist groot", "F02", "Kist klein"}, vel.Controls.OfType(Of Label).Select(Function(l) l.Text))
                 Assert.Equal(2, vel.Controls.OfType(Of PictureBox).Count())
             End Sub)
        Assert.Contains("Barcode vel afdrukken  ? ", Meldingen)
    End Sub

    <Fact>
    Public Sub Ja_drukt_het_barcodevel_af()
        Dim map As String = Environment.GetEnvironmentVariable("PLUKSCAN_PDF")
        Dim voor As Integer = If(IO.Directory.Exists(map), IO.Directory.GetFiles(map).Length, 0)
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        Antwoorden.Enqueue(DialogResult.Yes)
        OpUI(Sub() venster.Butbarcodeafdrukkenkoppeltabellen.PerformClick())
        Assert.True(Wacht(Function() IO.Directory.Exists(map) AndAlso IO.Directory.GetFiles(map).Length > voor), "geen PDF in " & map)
    End Sub

    <Fact>
    Public Sub Barcodes_medewerkers_toont_de_nummers_1_tot_105()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        OpUI(Sub()
                 venster.butbarcodesmederwerkersafdrukken.PerformClick()
                 Dim raster As DataGridView = Global.plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1.Controls.OfType(Of DataGridView).First()
                 Assert.Equal(105, raster.Rows.Count)
                 Assert.Equal("N#105", raster.Rows(104).Cells(1).Value)
             End Sub)
    End Sub
End Class
