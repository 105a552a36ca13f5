''' <summary>
''' The main window: editing the scan table (an edit saved at once, delete and
''' save, the error message), Alles wissen and Opslaan als.
''' </summary>
Public Class HoofdvensterTests
    Inherits Proef

    ''' <summary>
    ''' The main window under test, opened only after the two scans are in the table, so its grid
    ''' starts with both of them.
    ''' </summary>
    Private venster As frmmain

    Public Sub New()
        ' Both scans have the same time: counter 1 is in P01 with 4 crates and counter 2 is in P02
        ' with 2 crates. The tests below edit or delete these rows and check counts against these
        ' numbers.
        Sql("INSERT INTO plukscan (teller, datumtijd, Percafd_ID, werk_ID, plukker_NR, fust_ID, rij_NR, aantalfust, recordmode) VALUES (1, @p0, 'P01', 'W01', 7, 'F01', '3', 4, '1'), (2, @p0, 'P02', 'W01', 8, 'F02', '4', 2, '1')", New Date(2026, 12, 18, 8, 15, 0))
        venster = Hoofdvenster()
    End Sub

    ''' <summary>Edits a cell as a user does: enter it, change it, and leave it.</summary>
    Private Sub Bewerk(ByVal kolom As Integer, ByVal invoer As Action(Of Control))
        OpUI(Sub()
                 Dim raster As DataGridView = venster.PlukscanDataGridView
                 ' Row 0 holds counter 1, so every edit made through this helper lands on that
                 ' scan.
                 raster.CurrentCell = raster.Rows(0).Cells(kolom)
                 raster.BeginEdit(True)
                 invoer(raster.EditingControl)
                 ' Marking the cell dirty and then moving to row 1 stands for the user leaving the
                 ' cell. Leaving the cell is when the grid commits and validates the value.
                 raster.NotifyCurrentCellDirty(True)
                 raster.CurrentCell = raster.Rows(1).Cells(kolom)
             End Sub)
    End Sub

    <Fact>
    Public Sub Een_bewerkte_cel_wordt_meteen_opgeslagen()
        ' Column 7 is aantalfust. The typed 5 comes back from the table as the number 5.0 with no
        ' separate save click.
        Bewerk(7, Sub(c) c.Text = "5")
        Assert.Equal(5.0, Sql("SELECT aantalfust FROM plukscan WHERE teller = 1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Een_keuze_bewaart_de_code_van_de_gekozen_omschrijving()
        ' Column 2 shows descriptions. Index 1 is the second one, Kas 2, and the table stores its
        ' code P02 while the cell still shows the description.
        Bewerk(2, Sub(c) CType(c, ComboBox).SelectedIndex = 1)
        Assert.Equal("P02", Sql("SELECT Percafd_ID FROM plukscan WHERE teller = 1").Rows(0)(0))
        OpUI(Sub() Assert.Equal("Kas 2", venster.PlukscanDataGridView.Rows(0).Cells(2).FormattedValue))
    End Sub

    <Fact>
    Public Sub Een_ongeldige_waarde_geeft_de_foutmelding()
        ' Text that is no number is refused. The grid's error message is shown and the stored 4
        ' stays.
        Bewerk(7, Sub(c) c.Text = "veel")
        Assert.Contains("er is een fout opgetreden in datagrid", Meldingen)
        Assert.Equal(4.0, Sql("SELECT aantalfust FROM plukscan WHERE teller = 1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Verwijderen_en_opslaan_met_de_navigator()
        OpUI(Sub()
                 ' Row 1 is counter 2, so counter 1 is the row that must remain.
                 venster.PlukscanDataGridView.CurrentCell = venster.PlukscanDataGridView.Rows(1).Cells(1)
                 venster.BindingNavigatorDeleteItem.PerformClick()
             End Sub)
        ' The delete changes only the grid's data. The table keeps both rows until the save button
        ' is clicked.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM plukscan").Rows(0)(0))
        OpUI(Sub() venster.ToolStripsavedata.PerformClick())
        Assert.Equal({1L}, Sql("SELECT teller FROM plukscan").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
    End Sub

    <Fact>
    Public Sub Alles_wissen_leegt_de_tabel_pas_na_ja()
        ' The first answer, No, leaves both rows in place. Only the Yes on the second click
        ' empties the table.
        Antwoorden.Enqueue(DialogResult.No)
        OpUI(Sub() venster.Butwissen.PerformClick())
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM plukscan").Rows(0)(0))
        Antwoorden.Enqueue(DialogResult.Yes)
        OpUI(Sub() venster.Butwissen.PerformClick())
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM plukscan").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Opslaan_als_kopieert_de_database()
        Dim kopie As String = IO.Path.Combine(IO.Path.GetTempPath(), "plukscan-kopie-" & Guid.NewGuid().ToString("N") & ".mdb")
        ' The queued answer is the target path for the save dialog. The copy is opened as a SQLite
        ' file whatever its extension, and it must hold both scans.
        Antwoorden.Enqueue(kopie)
        OpUI(Sub() venster.Butopslaanals.PerformClick())
        Using verbinding As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & kopie)
            verbinding.Open()
            Assert.Equal(2L, New Mono.Data.Sqlite.SqliteCommand("SELECT COUNT(*) FROM plukscan", verbinding).ExecuteScalar())
        End Using
        IO.File.Delete(kopie)
    End Sub
End Class
