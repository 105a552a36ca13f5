''' <summary>
''' Koppel tabellen: the three tables are edited and saved, and the barcode sheets show and
''' print their codes and descriptions.
''' </summary>
Public Class KoppeltabellenTests
    Inherits Proef

    ''' <summary>
    ''' Opens the link tables from the main window. DoEvents lets the opened form finish loading
    ''' before the tests touch its grids.
    ''' </summary>
    Private Function Koppeltabellen() As frmkoppeltabelen
        Dim venster As frmkoppeltabelen = Nothing
        OpUI(Sub()
                 Hoofdvenster().Butkoppeltabellen.PerformClick()
                 venster = Global.plukscan2011.My.MyProject.Forms.frmkoppeltabelen
                 Application.DoEvents()
             End Sub)
        Return venster
    End Function

    ''' <summary>
    ''' Clicks the grid's new row in that column, and the grid idles before the typing, as for a user.
    ''' </summary>
    Private Sub NieuweRijAanklikken(ByVal raster As DataGridView, ByVal kolom As Integer)
        ' Setting the cell and raising idle are two separate calls, so the grid has handled the
        ' new current cell before the idle. This matches a user who clicks and pauses before
        ' typing.
        OpUI(Sub() raster.CurrentCell = raster.Rows(raster.NewRowIndex).Cells(kolom))
        OpUI(Sub() Application.RaiseIdle(EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub Afsluiten_bewaart_nieuwe_en_gewijzigde_rijen()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        ' Row 1 of the crates is F02. Its description is changed in place, so a changed row is
        ' saved alongside a new one.
        OpUI(Sub() venster.TabfustDataGridView.Rows(1).Cells(1).Value = "Kist half")
        NieuweRijAanklikken(venster.TabfustDataGridView, 0)
        OpUI(Sub()
                 Dim raster As DataGridView = venster.TabfustDataGridView
                 raster.CurrentRow.Cells(0).Value = "F03"
                 raster.CurrentRow.Cells(1).Value = "Krat"
                 ' The number 8.5 comes back from the table and is joined below with the current
                 ' culture's decimal comma, as 8,5.
                 raster.CurrentRow.Cells(2).Value = 8.5
                 venster.Butafsluiten.PerformClick()
                 ' Afsluiten both saves and closes. The disposed form shows that the close
                 ' happened on the same click.
                 Assert.True(venster.IsDisposed)
             End Sub)
        ' Rows are sorted by code and joined with "|": F01 is unchanged, F02 has its new
        ' description and F03 is new.
        Assert.Equal({"F01|Kist groot|12,5", "F02|Kist half|6", "F03|Krat|8,5"},
                     Sql("SELECT fust_ID, omschrijving, gewicht FROM tabfust ORDER BY fust_ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub De_opslaanknop_bewaart_ook_werk_en_fust()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        OpUI(Sub()
                 venster.TabwerkDataGridView.Rows(0).Cells(1).Value = "Oogsten"
                 venster.TabfustDataGridView.Rows(0).Cells(1).Value = "Kist"
                 ' The one save button on the plot navigator also writes the edits made in the
                 ' work and crate grids.
                 venster.TabPerc_afdBindingNavigatorSaveItem.PerformClick()
             End Sub)
        Assert.Equal({"Oogsten", "Kist"}, {Sql("SELECT [werk omschrijving] FROM tabwerk").Rows(0)(0), Sql("SELECT omschrijving FROM tabfust WHERE fust_ID = 'F01'").Rows(0)(0)})
    End Sub

    <Fact>
    Public Sub Een_nieuwe_rij_zonder_code_wordt_niet_bewaard()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        ' A new row is entered but never gets a code. Moving away and closing must not store it,
        ' so tabwerk keeps its single row.
        NieuweRijAanklikken(venster.TabwerkDataGridView, 0)
        OpUI(Sub()
                 venster.TabwerkDataGridView.CurrentCell = venster.TabwerkDataGridView.Rows(0).Cells(1)
                 venster.Butafsluiten.PerformClick()
             End Sub)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM tabwerk").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Een_waarde_die_de_kolom_niet_neemt_houdt_de_cel_vast_tot_ze_verbeterd_is()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        ' Column 2 is oppervlakte, which takes only numbers.
        NieuweRijAanklikken(venster.TabPerc_afdDataGridView, 2)
        OpUI(Sub()
                 Dim raster As DataGridView = venster.TabPerc_afdDataGridView
                 Dim rij As Integer = raster.CurrentCellAddress.Y
                 raster.BeginEdit(True)
                 raster.EditingControl.Text = "abc"
                 ' The move to the next row is refused while "abc" cannot be taken. The current
                 ' cell stays at column 2 of the new row, and the typed text is kept for
                 ' correction.
                 raster.CurrentCell = raster.Rows(rij + 1).Cells(0)
                 Assert.Equal(New Drawing.Point(2, rij), raster.CurrentCellAddress)
                 Assert.Equal("abc", raster.EditingControl.Text)
                 ' Once the value is 700 the move is allowed. The code P03 is then typed in column
                 ' 0 and committed by moving to column 1 before closing.
                 raster.EditingControl.Text = "700"
                 raster.CurrentCell = raster.Rows(rij).Cells(0)
                 raster.BeginEdit(True)
                 raster.EditingControl.Text = "P03"
                 raster.CurrentCell = raster.Rows(rij).Cells(1)
                 venster.Butafsluiten.PerformClick()
             End Sub)
        Assert.Equal(700.0, Sql("SELECT oppervlakte FROM tabPerc_afd WHERE Percafd_ID = @p0", "P03").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Een_nieuwe_rij_met_een_bestaande_code_houdt_de_cel_vast_en_Escape_laat_haar_vallen()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        ' The code cell of the new row. P01 already exists in this table.
        NieuweRijAanklikken(venster.TabPerc_afdDataGridView, 0)
        OpUI(Sub()
                 Dim raster As DataGridView = venster.TabPerc_afdDataGridView
                 raster.BeginEdit(True)
                 raster.EditingControl.Text = "P01"
                 ' Row 2 is the new row, so the first move stays within it and is allowed. The
                 ' move to row 0 is refused because of the duplicate code, which leaves the
                 ' current cell at column 1 of row 2.
                 raster.CurrentCell = raster.Rows(2).Cells(1)
                 raster.CurrentCell = raster.Rows(0).Cells(1)
                 Assert.Equal(New Drawing.Point(1, 2), raster.CurrentCellAddress)
                 ' Escape is sent through the grid's non-public key handler, since no key can be
                 ' pressed here. It drops the new row, leaving the two stored rows plus the grid's
                 ' empty new row, three in all.
                 GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(raster, {New KeyEventArgs(Keys.Escape)})
                 Assert.Equal(3, raster.Rows.Count)
                 venster.Butafsluiten.PerformClick()
             End Sub)
        ' After closing, the table still holds only its two original rows.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM tabPerc_afd").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Het_barcodevel_toont_titel_codes_en_omschrijvingen()
        Dim venster As frmkoppeltabelen = Koppeltabellen()
        ' No answers the print question, so the sheet is built and shown but not printed.
        Antwoorden.Enqueue(DialogResult.No)
        OpUI(Sub()
                 venster.Barcodesafdrukkenfust.PerformClick()
                 Dim vel As Form = Global.plukscan2011.My.MyProject.Forms.Frmprinformbarcodeskoppeltabbelen
                 ' The labels come in this order: the title, then the code and description of each
                 ' crate. There is one picture box for each of the two crates.
                 Assert.Equal({" Barcodes Fust", "F01", "Kist groot", "F02", "Kist klein"}, vel.Controls.OfType(Of Label).Select(Function(l) l.Text))
                 Assert.Equal(2, vel.Controls.OfType(Of PictureBox).Count())
             End Sub)
        Assert.Contains("Barcode vel afdrukken  ? ", Meldingen)
    End Sub

    <Fact>
    Public Sub Ja_drukt_het_barcodevel_af()
        ' PLUKSCAN_PDF names the folder where printed output is expected as files. The count
        ' before the click lets the wait recognise a new file.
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
                 ' There is one row per worker number from 1 to 105. Row index 104 is the 105th
                 ' row and holds N#105, the same N# prefix a worker has in a scanner line.
                 Assert.Equal(105, raster.Rows.Count)
                 Assert.Equal("N#105", raster.Rows(104).Cells(1).Value)
             End Sub)
    End Sub
End Class
