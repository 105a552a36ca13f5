''' <summary>
''' Registratie: the form's values, the refusal of a code that does not fit, Code opvragen
''' with the registration server, which refuses, and the link to the maker.
''' </summary>
Public Class RegistratieTests
    Inherits Proef

    ''' <summary>
    ''' The company name shown while the program is not registered.
    ''' </summary>
    Private Const Demo As String = "Niet geregistreerd ( Demo )."

    Private Function Registratie() As frmregistratie
        Dim venster As frmregistratie = Nothing
        OpUI(Sub()
                 Hoofdvenster().Butregistratie.PerformClick()
                 venster = Global.plukscan2011.My.MyProject.Forms.frmregistratie
             End Sub)
        Return venster
    End Function

    <Fact>
    Public Sub Laden_toont_naam_code_en_returncode_en_houdt_de_probeerversie()
        ' A stored code is shown in the form but does not register the program, as the assertions
        ' after loading show.
        SaveSetting("plukscan", "instellingen", "registratiecode", "777777")
        Dim venster As frmregistratie = Registratie()
        OpUI(Sub()
                 Assert.Equal(Demo, venster.txtBedrijfsnaam.Text)
                 Assert.Equal("777777", venster.txtregistratiecode.Text)
                 ' Only the form of the return code is checked, one to eight digits, not its
                 ' value.
                 Assert.Matches("^[0-9]{1,8}$", venster.lblreturncode.Text)
             End Sub)
        Assert.True(algemeen.probeerversie)
        Assert.False(algemeen.registratie)
    End Sub

    <Fact>
    Public Sub Registreren_met_een_code_die_niet_past_weigert()
        Dim venster As frmregistratie = Registratie()
        ' Yes to "try again" keeps the form open for another code. No on the second attempt closes
        ' it.
        Antwoorden.Enqueue(DialogResult.Yes)
        OpUI(Sub()
                 venster.txtBedrijfsnaam.Text = "Kwekerij De Appel"
                 venster.txtregistratiecode.Text = "123456789"
                 venster.Butregistreren.PerformClick()
                 Assert.False(venster.IsDisposed)
             End Sub)
        Antwoorden.Enqueue(DialogResult.No)
        OpUI(Sub()
                 venster.Butregistreren.PerformClick()
                 Assert.True(venster.IsDisposed)
             End Sub)
        Assert.Contains("Toegangs code komt niet overeen met bedrijfsnaam.       Nog eens proberen", Meldingen)
        ' After the refusal, the stored name is expected to be the demo text, except in January
        ' when the typed name is expected. The code is stored as typed in either case, and the
        ' program stays unregistered.
        Assert.Equal(If(Month(Now) > 1, Demo, "Kwekerij De Appel"), GetSetting("Plukscan", "instellingen", "bedrijfsnaam"))
        Assert.Equal("123456789", GetSetting("Plukscan", "instellingen", "registratiecode"))
        Assert.False(algemeen.registratie)
    End Sub

    <Fact>
    Public Sub Code_opvragen_vraagt_eerst_een_eigen_bedrijfsnaam()
        Dim venster As frmregistratie = Registratie()
        OpUI(Sub() venster.codeopvragen.PerformClick())
        ' With no company name of its own typed, the request stops at this message.
        Assert.Contains("Bedrijfsnaam is niet ingevuld vul hier de naam in van je eigen bedrijf. en probeer het daarna opnieuw.  ", Meldingen)
    End Sub

    <Fact>
    Public Sub Code_opvragen_krijgt_de_weigering_van_de_registratieserver()
        Dim venster As frmregistratie = Registratie()
        Dim antwoord As String = Nothing
        ' The handler is set up before the click that opens the web form. It checks that the name
        ' and return code were passed on, sends the request and keeps the reply.
        InVenster("frmwebregistratie", Sub(web As frmwebregistratie)
                                           Assert.Equal("Kwekerij De Appel", web.lblbedrijfsnaam.Text)
                                           Assert.Equal(venster.lblreturncode.Text, web.lblreturncode.Text)
                                           web.Butversturen.PerformClick()
                                           antwoord = web.txtantwoord.Text
                                           web.Butsluiten.PerformClick()
                                       End Sub)
        OpUI(Sub()
                 venster.txtBedrijfsnaam.Text = "Kwekerij De Appel"
                 venster.codeopvragen.PerformClick()
             End Sub)
        ' The reply is the refusal text that the registration server returns with status 403 for
        ' every request.
        Assert.Equal("Registratie geweigerd: deze server geeft geen toegangscodes uit.", antwoord)
    End Sub

    <Fact>
    Public Sub Uitstellen_sluit_het_venster()
        Dim venster As frmregistratie = Registratie()
        OpUI(Sub()
                 venster.Butregistratieuitstellen.PerformClick()
                 Assert.True(venster.IsDisposed)
             End Sub)
    End Sub

    ''' <summary>The processes of this machine whose command line opens the maker's address.</summary>
    Private Shared Function Browsers() As Integer()
        ' A process matches when its folder under /proc is all digits and its command line, whose
        ' arguments are separated by NUL characters, starts with x-www-browser followed by the
        ' maker's address.
        Return IO.Directory.GetDirectories("/proc").Where(Function(d) IO.Path.GetFileName(d).All(AddressOf Char.IsDigit) AndAlso IO.File.Exists(d & "/cmdline")) _
            .Where(Function(d) IO.File.ReadAllText(d & "/cmdline").StartsWith("x-www-browser" & ChrW(0) & "http://www.Jalvolor.example")) _
            .Select(Function(d) CInt(IO.Path.GetFileName(d))).ToArray()
    End Function

    <Fact>
    Public Sub De_link_opent_het_adres_van_de_maker()
        Dim venster As frmregistratie = Registratie()
        Dim voor As Integer = Browsers().Length
        ' The link's click handler is called through reflection with the label's first link, as a
        ' real click would call it.
        OpUI(Sub() GetType(frmregistratie).GetMethod("LinkLabel1_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(venster, {venster.LinkLabel1, New LinkLabelLinkClickedEventArgs(venster.LinkLabel1.Links(0))}))
        ' The browser starts as a separate process, so the test waits until there are more matches
        ' than before, then ends every match.
        Assert.True(Wacht(Function() Browsers().Length > voor))
        For Each browser As Integer In Browsers()
            Diagnostics.Process.GetProcessById(browser).Kill()
        Next
    End Sub
End Class
