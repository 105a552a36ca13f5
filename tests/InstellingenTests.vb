''' <summary>Instellingen: the settings and the install of a scan program in the scanner.</summary>
Public Class InstellingenTests
    Inherits Proef

    Private Function Instellingen() As frminstellingen
        Dim venster As frminstellingen = Nothing
        OpUI(Sub()
                 ' The main window is opened first because OK below changes the visibility of a
                 ' column in its grid.
                 Hoofdvenster()
                 venster = Global.plukscan2011.My.MyProject.Forms.frminstellingen
                 venster.Show()
             End Sub)
        Return venster
    End Function

    <Fact>
    Public Sub OK_bewaart_de_instellingen_en_toont_de_rijkolom()
        Dim venster As frminstellingen = Instellingen()
        OpUI(Sub()
                 ' Port 1 is the value before any change. It is also the value that Annuleren
                 ' leaves in place.
                 Assert.Equal("1", venster.txtcompoort.Text)
                 venster.txtcompoort.Text = "3"
                 venster.chkrijnummerweergeven.Checked = True
                 venster.chkbegintijdgebruikenvoorkgberekening.Checked = True
                 venster.txtbegintijdgroep.Text = "07:30"
                 venster.Butok.PerformClick()
                 Assert.True(Global.plukscan2011.My.MyProject.Forms.frmmain.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible)
             End Sub)
        ' Five settings are read back in this order. plukscandatfileeerstwissen was not touched
        ' and reads as False.
        Assert.Equal({"3", "True", "False", "True", "07:30"},
                     {"compoort", "rijnummerweergeven", "plukscandatfileeerstwissen", "begintijdgebruikenvoorkgberekening", "begintijdgroep"}.Select(Function(k) GetSetting("plukscan", "instellingen", k)))
    End Sub

    <Fact>
    Public Sub Annuleren_laat_de_instellingen_staan()
        Dim venster As frminstellingen = Instellingen()
        OpUI(Sub()
                 venster.txtcompoort.Text = "3"
                 venster.Butannuleren.PerformClick()
             End Sub)
        ' Cancel drops the typed 3, so the stored port is still 1.
        Assert.Equal("1", GetSetting("plukscan", "instellingen", "compoort"))
    End Sub

    <Fact>
    Public Sub Installeren_laadt_het_gekozen_scanprogramma_in_de_scanner()
        Dim programma As String = IO.Path.Combine(IO.Path.GetTempPath(), "plukscan-" & Guid.NewGuid().ToString("N") & ".AGX")
        IO.File.WriteAllText(programma, "scanprogramma")
        Dim venster As frminstellingen = Instellingen()
        ' Two answers are queued in this order: OK for the first dialog, then the path of the
        ' chosen program for the second.
        Antwoorden.Enqueue(DialogResult.OK)
        Antwoorden.Enqueue(programma)
        OpUI(Sub() venster.Button1.PerformClick())
        Dim inScanner As String = IO.Path.GetFileName(programma)
        ' The program is copied under its own file name into the working folder. The copy shows up
        ' only after a while, hence the wait.
        Assert.True(Wacht(Function() IO.File.Exists(inScanner)))
        Assert.Equal("scanprogramma", IO.File.ReadAllText(inScanner))
        ' ag_load.ini holds the chosen path on its first line, followed by four more values that
        ' are checked exactly as written.
        Assert.Equal({programma, "1", "1", "2", "1"}, IO.File.ReadAllLines("C:/plukscan/ag_load.ini"))
        IO.File.Delete(inScanner)
        IO.File.Delete(programma)
    End Sub

    <Fact>
    Public Sub Installeren_met_een_poort_die_er_niet_is_wordt_gemeld()
        Dim venster As frminstellingen = Instellingen()
        OpUI(Sub()
                 ' RegelTests shows the port check reporting port 2 as absent. The install
                 ' therefore stops, and this message is the only one shown.
                 venster.txtcompoort.Text = "2"
                 venster.Button1.PerformClick()
             End Sub)
        Assert.Equal({"Com poort 2 is niet aanwezig sluit craddle aan op u systeem of controleer compoort"}, Meldingen)
    End Sub
End Class
