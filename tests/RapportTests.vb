''' <summary>
''' The reports and their viewer: each report button shows rows computed from the scans, the trial
''' hides the viewer's own export and print buttons, and Opslaan als Excel bestand writes the rows.
''' Two workers pick in two plots with crates of 12,5 and 6 kg.
''' </summary>
Public Class RapportTests
    Inherits Proef

    Private venster As frmmain

    Public Sub New()
        ' Each scan lists counter, time, plot, worker, crate, row and crates. With 12,5 kg for F01
        ' and 6 kg for F02, worker 7 picks 4×12,5+2×6=62 kg in P01 on row 3, and worker 9 picks
        ' 4×12,5=50 kg in P02 on row 5.
        Dim scans As Object()() = {
            ({1, "08:00", "P01", 7, "F01", "3", 4}),
            ({2, "09:00", "P01", 7, "F02", "3", 2}),
            ({3, "08:30", "P02", 9, "F01", "5", 3}),
            ({4, "10:00", "P02", 9, "F01", "5", 1})}
        For Each scan As Object() In scans
            Sql("INSERT INTO plukscan (teller, datumtijd, Percafd_ID, werk_ID, plukker_NR, fust_ID, rij_NR, aantalfust, recordmode) VALUES (@p0, @p1, @p2, 'W01', @p3, @p4, @p5, @p6, '1')",
                scan(0), Date.Parse("18-12-2026 " & scan(1)), scan(2), scan(3), scan(4), scan(5), scan(6))
        Next
        venster = Hoofdvenster()
    End Sub

    ''' <summary>Clicks the button and returns the title and the rows the viewer shows.</summary>
    Private Function Rapport(ByVal knop As Func(Of frmmain, Button)) As String()
        Dim regels As New List(Of String)
        OpUI(Sub()
                 ' With no button given, Buttijdreport_Click is called through reflection instead,
                 ' for the report whose button is hidden.
                 Dim klik As Reflection.MethodInfo = GetType(frmmain).GetMethod("Buttijdreport_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                 If knop Is Nothing Then klik.Invoke(venster, {Nothing, EventArgs.Empty}) Else knop(venster).PerformClick()
                 Dim kijker As Control = Global.plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1
                 ' The viewer's first label holds the report title and its first grid holds the
                 ' rows. Each row becomes its formatted cells joined with "|".
                 regels.Add(kijker.Controls.OfType(Of Label).First().Text)
                 For Each rij As DataGridViewRow In kijker.Controls.OfType(Of DataGridView).First().Rows
                     regels.Add(String.Join("|", rij.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue)))
                 Next
             End Sub)
        Return regels.ToArray()
    End Function

    <Fact>
    Public Sub Overzicht_KG_per_perceel()
        ' Each plot shows code, description, crates (6 and 4) and kg (62 and 50).
        Assert.Equal({"Overzicht KG", "P01|Kas 1|6|62", "P02|Kas 2|4|50"}, Rapport(Function(v) v.Butoverzichten))
    End Sub

    <Fact>
    Public Sub Overzicht_per_medewerker()
        Assert.Equal({"Overzicht per medewerker", "7|6|62", "9|4|50"}, Rapport(Function(v) v.Butoverzichtpermedewerker))
    End Sub

    <Fact>
    Public Sub Overzicht_aantal_fust_per_medewerker_en_fust()
        ' Worker 9's two F01 scans, 3 and 1 crates, are summed into one row of 4.
        Assert.Equal({"Overzicht aantal fust per medewerker", "7|F01|Kist groot|4", "7|F02|Kist klein|2", "9|F01|Kist groot|4"}, Rapport(Function(v) v.Butoverzichtpermedewerkeraantalfust))
    End Sub

    <Fact>
    Public Sub Overzicht_KG_per_fust()
        ' F01 has 4+3+1=8 crates, so 8×12,5=100 kg. F02 has 2 crates, so 12 kg.
        Assert.Equal({"Overzicht KG per fust", "F01|Kist groot|12,5|8|100", "F02|Kist klein|6|2|12"}, Rapport(Function(v) v.butoverzichtperfust))
    End Sub

    <Fact>
    Public Sub Overzicht_per_rij()
        Assert.Equal({"Overzicht per rij", "3|6|62", "5|4|50"}, Rapport(Function(v) v.Butoverzichtperrij))
    End Sub

    <Fact>
    Public Sub KG_per_uur_rekent_vanaf_de_vorige_scan_van_dezelfde_medewerker()
        ' A worker's first scan has no previous scan, so its kg do not count towards the rate.
        ' Worker 7 picks 2×6=12 kg in the one hour from 08:00 to 09:00. Worker 9 picks 12,5 kg in
        ' 1,5 hours, which is 8,33 kg an hour. Each scan stores the previous scan's time as
        ' stoptijd, and a first scan stores none.
        Assert.Equal({"KG per uur", "7|62|1|12", "9|50|1,5|8,33"}, Rapport(Function(v) v.butkgperuur))
        Assert.Equal({"", "18-12-2026 08:00:00", "", "18-12-2026 08:30:00"},
                     Sql("SELECT stoptijd FROM plukscan ORDER BY teller").Rows.Cast(Of DataRow).Select(Function(r) Convert.ToString(r(0))))
    End Sub

    ''' <summary>A start time that is no time is left out, as the message says.</summary>
    <Theory>
    <InlineData("07:00", "KG per uur;7|62|2|31;9|50|3|16,67")>
    <InlineData("7 uur", "KG per uur;7|62|1|12;9|50|1,5|8,33")>
    Public Sub KG_per_uur_met_begintijd_laat_de_groep_om_die_tijd_beginnen(ByVal begintijd As String, ByVal rapport As String)
        ' With 07:00, each worker's first scan counts from that time. Worker 7 then has 62 kg in 2
        ' hours, 31 an hour, and worker 9 has 50 kg in 3 hours, 16,67 an hour. "7 uur" is not a
        ' time and gives the same rates as having no start time.
        SaveSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", True)
        SaveSetting("plukscan", "instellingen", "begintijdgroep", begintijd)
        Assert.Equal(rapport.Split(";"c), Me.Rapport(Function(v) v.butkgperuur))
    End Sub

    <Fact>
    Public Sub KG_per_uur_na_het_uitlezen_bewaart_ook_de_begintijd_van_de_eerste_rij()
        SaveSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", True)
        SaveSetting("plukscan", "instellingen", "begintijdgroep", "07:00")
        ' One more scan line in the cradle's format is supplied and read in through but before the
        ' report runs. Counter 1 must still get the start time as its stoptijd.
        Scanner("1,18-12-2026 10:30:00,P#P02,W#W01,N#011,F#F02,A#1,R#5")
        OpUI(Sub() venster.but.PerformClick())
        Rapport(Function(v) v.butkgperuur)
        Assert.Equal("18-12-2026 07:00:00", Convert.ToString(Sql("SELECT stoptijd FROM plukscan WHERE teller = 1").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Tijd_overzicht_onder_de_verborgen_knop()
        ' Each scan is listed with the previous time, its own time and the minutes between them.
        ' That gives 60 for worker 7 and 90 for worker 9, and nothing for a first scan.
        Assert.Equal({"Tijd overzicht", "7||18-12-2026 08:00|", "7|18-12-2026 08:00|18-12-2026 09:00|60", "9||18-12-2026 08:30|", "9|18-12-2026 08:30|18-12-2026 10:00|90"}, Rapport(Nothing))
    End Sub

    <Fact>
    Public Sub De_probeerversie_verbergt_exporteren_en_afdrukken_van_de_kijker()
        ' No registration is made in this test, so the viewer is checked in its trial state.
        Rapport(Function(v) v.Butoverzichten)
        OpUI(Sub()
                 Assert.False(Global.plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1.ShowExportButton)
                 Assert.False(Global.plukscan2011.My.MyProject.Forms.frmafdrukform.CrystalReportViewer1.ShowPrintButton)
             End Sub)
    End Sub

    <Fact>
    Public Sub Opslaan_als_Excel_bestand_schrijft_de_rijen()
        Rapport(Function(v) v.Butoverzichten)
        Dim bestand As String = IO.Path.Combine(IO.Path.GetTempPath(), "overzicht-" & Guid.NewGuid().ToString("N") & ".csv")
        ' The queued answer is the file path for the save dialog. The file holds the title, a
        ' header line and the rows, separated by commas.
        Antwoorden.Enqueue(bestand)
        OpUI(Sub() Global.plukscan2011.My.MyProject.Forms.frmafdrukform.Butopslaanexcel.PerformClick())
        Assert.Equal({"Overzicht KG", "Perceel/afdeling,Omschrijving,Aantal fust,KG", "P01,Kas 1,6,62", "P02,Kas 2,4,50"}, IO.File.ReadAllLines(bestand))
        IO.File.Delete(bestand)
    End Sub
End Class
