''' <summary>Scanner uitlezen: the port, the stand-in scanner, the trial limit and the import.</summary>
Public Class ScannerTests
    Inherits Proef

    ''' <summary>
    ''' Clicking the main form's read button on the forms' thread does the read. A message box it
    ''' raises is answered by the test timer, which clicks the box's first button unless an answer
    ''' is queued, and its text is added to Meldingen.
    ''' </summary>
    Private Sub Uitlezen()
        Dim venster As frmmain = Hoofdvenster()
        OpUI(Sub() venster.but.PerformClick())
    End Sub

    <Fact>
    Public Sub Uitlezen_voegt_elke_scanregel_toe_na_de_laatste_teller()
        ' Row 40 is seeded so that the expected counters 41, 42 and 43 show that new lines are
        ' numbered after the highest existing counter.
        Sql("INSERT INTO plukscan (teller, plukker_NR, aantalfust) VALUES (40, 1, 1)")
        ' The third line has an empty A# and a non-numeric R#x; both are expected to be stored as
        ' 0. N#007 is expected as 7, and the leading field as recordmode.
        Scanner("1,18-12-2026 08:15:00,P#P01,W#W01,N#105,F#F01,A#4,R#17",
                "1,18-12-2026 09:30:00,P#P02,W#W01,N#007,F#F02,A#2,R#18",
                "2,18-12-2026 09:45:00,P#P01,W#W01,N#007,F#F01,A#,R#x")
        Uitlezen()
        ' The filter on teller > 40 leaves out the seeded row.
        Dim rijen As DataTable = Sql("SELECT teller, datumtijd, Percafd_ID, werk_ID, plukker_NR, fust_ID, aantalfust, rij_NR, recordmode FROM plukscan WHERE teller > 40 ORDER BY teller")
        Assert.Equal({"41|18-12-2026 08:15:00|P01|W01|105|F01|4|17|1",
                      "42|18-12-2026 09:30:00|P02|W01|7|F02|2|18|1",
                      "43|18-12-2026 09:45:00|P01|W01|7|F01|0|0|2"},
                     rijen.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Assert.Contains("Als gegevens goed zijn ingelezen moet u de gegevens in het apparaat wissen (1) All data", Meldingen)
    End Sub

    ''' <summary>
    ''' The first line has text after the quoted date; the second has a non-numeric N#1X5.
    ''' </summary>
    <Theory>
    <InlineData("1,""18-12-2026 08:20:00""x,P#P01")>
    <InlineData("1,18-12-2026 08:20:00,P#P01,W#W01,N#1X5,F#F01,A#3,R#17")>
    Public Sub Een_onleesbare_regel_wordt_overgeslagen_zonder_teller(ByVal regel As String)
        Scanner("1,18-12-2026 08:15:00,P#P01,W#W01,N#105,F#F01,A#4,R#17",
                regel,
                "1,18-12-2026 08:25:00,P#P01,W#W01,N#105,F#F01,A#3,R#17")
        Uitlezen()
        ' The table starts empty. Getting 1 and 2, not 1 and 3, shows that the skipped line uses
        ' up no counter.
        Assert.Equal({1L, 2L}, Sql("SELECT teller FROM plukscan ORDER BY teller").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        Assert.Contains(Meldingen, Function(m) m.EndsWith("is not valid and will be skipped."))
    End Sub

    <Theory>
    <InlineData("2", "Com poort  2 is niet aanwezig sluit craddle aan op u systeem of controleer compoort")>
    <InlineData("", "Stel compoort in A.U.B.")>
    Public Sub Een_poort_die_er_niet_is_of_niet_is_ingesteld_wordt_gemeld(ByVal poort As String, ByVal melding As String)
        ' This overrides the COM1 default that the test setup writes. An empty value is expected
        ' to give the "set the port" message.
        SaveSetting("plukscan", "instellingen", "compoort", poort)
        Scanner("1,18-12-2026 08:15:00,P#P01,W#W01,N#105,F#F01,A#4,R#17")
        Uitlezen()
        Assert.Equal(melding, Meldingen.Last())
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM plukscan").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub De_probeerversie_weigert_meer_dan_tien_regels()
        ' Eleven lines, timed 08:11 to 08:21 with rows 1 to 11, go past the trial limit.
        Scanner(Enumerable.Range(1, 11).Select(Function(i) "1,18-12-2026 08:" & (10 + i) & ":00,P#P01,W#W01,N#105,F#F01,A#1,R#" & i).ToArray())
        Uitlezen()
        Assert.Contains("Dit is een probeerversie u kunt maximaal maar 25 scanregels uit lezen,  Registreer programma ", Meldingen)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM plukscan").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Een_oud_databestand_wordt_eerst_gewist_als_dat_is_ingesteld()
        ' No scanner.txt is written, since the test setup deletes it. With only the old data file
        ' present and set to be wiped, nothing is left to read.
        SaveSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", True)
        IO.File.WriteAllText("plukscan.dat", "1,18-12-2026 08:15:00,P#P01,W#W01,N#105,F#F01,A#4,R#17")
        Uitlezen()
        Assert.Contains("Er zijn geen gegevens om in te lezen,  Controleer scanner en probeer het nog een keer.", Meldingen)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM plukscan").Rows(0)(0))
    End Sub
End Class
