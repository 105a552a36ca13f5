''' <summary>Info shows the program's version, Help opens the help file in the viewer.</summary>
Public Class InfoHelpTests
    Inherits Proef

    <Fact>
    Public Sub Info_toont_titel_en_versie()
        OpUI(Sub()
                 Dim venster As frmAbout = Global.plukscan2011.My.MyProject.Forms.frmAbout
                 venster.Show()
                 Assert.Equal("Info Plukscan", venster.Text)
                 ' The version text is compared as written, so this line must change with the
                 ' program's version.
                 Assert.Equal("Versie 2016.6.6.0.0", venster.LblVersion.Text)
                 venster.butok.PerformClick()
                 ' OK closes the window and disposes it.
                 Assert.True(venster.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub Help_opent_het_helpbestand_in_de_helpviewer()
        Dim kijker As String = Environment.GetEnvironmentVariable("MONO_HELP_VIEWER")
        ' MONO_HELP_VIEWER names the viewer's process. Counting before the click lets the wait
        ' tell a new viewer from one already running, and every viewer found is ended afterwards.
        Dim voor As Integer = Diagnostics.Process.GetProcessesByName(kijker).Length
        OpUI(Sub() Hoofdvenster().Buthelp.PerformClick())
        Assert.True(Wacht(Function() Diagnostics.Process.GetProcessesByName(kijker).Length > voor), "geen " & kijker)
        Assert.True(IO.File.Exists("plukscanhelp.chm"))
        For Each venster As Diagnostics.Process In Diagnostics.Process.GetProcessesByName(kijker)
            venster.Kill()
        Next
    End Sub
End Class
