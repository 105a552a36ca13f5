''' <summary>The start: the scan table, the title, the row column and the start-date check.</summary>
Public Class StartTests
    Inherits Proef

    <Fact>
    Public Sub Start_toont_de_scans_uit_de_database()
        ' The date is passed as parameter @p0.
        Sql("INSERT INTO plukscan (teller, datumtijd, Percafd_ID, werk_ID, plukker_NR, fust_ID, rij_NR, aantalfust, recordmode) VALUES (1, @p0, 'P01', 'W01', 7, 'F01', '3', 4, '1')", New Date(2026, 12, 18, 8, 15, 0))
        Dim venster As frmmain = Hoofdvenster()
        OpUI(Sub()
                 ' The setup turns on trial mode, so the title is expected to show the
                 ' unregistered demo text.
                 Assert.Equal("Plukscan - Niet geregistreerd ( Demo ).", venster.Text)
                 ' The grid's empty new-row placeholder is not counted.
                 Assert.Equal(1, venster.PlukscanDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                 ' Cell 2 is expected to show 'Kas 1', the name that the setup seeds for P01,
                 ' rather than the code itself.
                 Assert.Equal("Kas 1", venster.PlukscanDataGridView.Rows(0).Cells(2).FormattedValue)
                 Assert.Equal(7S, venster.PlukscanDataGridView.Rows(0).Cells(5).Value)
             End Sub)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Rijnummerkolom_volgt_de_instelling(ByVal weergeven As Boolean)
        ' The setting is written before the form is loaded, and the column's visibility is
        ' expected to follow it.
        SaveSetting("plukscan", "instellingen", "rijnummerweergeven", weergeven)
        Dim venster As frmmain = Hoofdvenster()
        OpUI(Sub() Assert.Equal(weergeven, venster.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible))
    End Sub

    <Fact>
    Public Sub Opgeslagen_startdatum_na_vandaag_sluit_het_programma()
        ' A start date two days ahead is expected to close the form and report the registration as
        ' expired.
        SaveSetting("pword", "instpword", "previousps", FormatDateTime(Now.AddDays(2), DateFormat.ShortDate))
        Dim venster As frmmain = Hoofdvenster()
        OpUI(Sub() Assert.False(venster.Visible))
        Assert.Contains("Registratie is verlopen", Meldingen)
    End Sub
End Class
