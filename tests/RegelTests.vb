''' <summary>The rules the program rests on: the licence check and the cradle's port.</summary>
Public Class RegelTests

    <Fact>
    Public Sub De_licentiecontrole_weigert_codes_die_niet_passen()
        Assert.False(beveiliging.beveiligingcontrole("Kwekerij De Appel", algemeen.programmacode, 1234))
        Assert.False(beveiliging.beveiligingcontrole("Kwekerij De Appel", algemeen.programmacode, 123456789))
    End Sub

    <Theory>
    <InlineData("1", True)>
    <InlineData("2", False)>
    Public Sub Een_poort_is_er_als_Windows_hem_onder_SERIALCOMM_noemt(ByVal poort As String, ByVal aanwezig As Boolean)
        Assert.Equal(aanwezig, algemeen.compoortaanwezig(poort))
    End Sub
End Class
