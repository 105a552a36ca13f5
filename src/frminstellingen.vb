''' <summary>
''' Load and OK read and write the same keys under application "plukscan", section "instellingen",
''' so each control shows the value last saved with OK.
''' </summary>
Public Class frminstellingen

    ''' <summary>
    ''' The scanner install runs in order: check the port, confirm the user has read out the scan
    ''' data, pick an .AGX file, write the loader's ini, then start the loader.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strShell As String, returnValue
        Dim reply As Integer
        Dim OutFile As System.IO.StreamWriter

        If Not compoortaanwezig(txtcompoort.Text) Then
            MsgBox("Com poort " & txtcompoort.Text & " is niet aanwezig sluit craddle aan op u systeem of controleer compoort")
            Exit Sub
        End If

        reply = MsgBox("Zorg ervoor dat u de scangegevens uitgelezen heeft voordat u een nieuw scanprogramma installeerd ! .    Doorgaan ?", MsgBoxStyle.Information + vbOKCancel, "Scan programma installeren op apparaat.    Doorgaan ?")
        If reply <> vbOK Then Exit Sub

        OpenFileDialog1.Title = "Selecteer scanprogramma om in scanner te laden"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        OpenFileDialog1.Filter = "AGX plukscan files (*.AGX)|*.AGX|All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MsgBox("Selecter op scanner (3) Utilities en daarna (6) load prog. om scan programma te uploaden naar apparaat. Als er dan scherm komt met wait for connection  zet dan pas het apparaat in de houder", MsgBoxStyle.Exclamation)
            ' The comma-separated arguments (file, port, 1, 2, 1) match, in the same order, the
            ' five lines written to ag_load.ini below.
            strShell = "C:\plukscan\AG_load.exe " & OpenFileDialog1.FileName & "," & txtcompoort.Text & ",1,2,1"

            ' The StreamWriter constructor overwrites any existing ag_load.ini on each install.
            OutFile = New System.IO.StreamWriter("C:\plukscan\ag_load.ini")
            'Write to the output file.
            OutFile.WriteLine(OpenFileDialog1.FileName)
            OutFile.WriteLine(txtcompoort.Text)
            OutFile.WriteLine("1")
            OutFile.WriteLine("2")
            OutFile.WriteLine("1")
            OutFile.Close()
            ' With Wait set to False, Shell returns as soon as the loader starts. The keystrokes
            ' below wait until the loader waits for input, and go to its window.
            returnValue = Shell(strShell, vbHide, False, -1)
            Process.GetProcessById(returnValue).WaitForInputIdle()
            AppActivate(returnValue)
            SendKeys.Send("C")
            SendKeys.Send("{ENTER}")

        Else
            MsgBox("Er is geen nieuw programma geladen in Scanner", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Cancel closes without writing any setting, so the values saved earlier stay in force.
    ''' </summary>
    Private Sub Butannuleren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butannuleren.Click
        Me.Close()
    End Sub

    Private Sub Butok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butok.Click

        SaveSetting("plukscan", "instellingen", "compoort", txtcompoort.Text)

        ' The Boolean is saved as the text "True" or "False". The next line reads it back and
        ' converts it to set the row-number column on frmmain's grid straight away.
        SaveSetting("plukscan", "instellingen", "rijnummerweergeven", chkrijnummerweergeven.Checked)
        If GetSetting("plukscan", "instellingen", "rijnummerweergeven", False) Then
            frmmain.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible = True
        Else
            frmmain.PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible = False
        End If

        SaveSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", chkplukscandatfileeerstwissen.Checked)

        SaveSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", chkbegintijdgebruikenvoorkgberekening.Checked)

        ' The start time is saved as typed, with no check against the UU:MM format the label asks
        ' for.
        SaveSetting("plukscan", "instellingen", "begintijdgroep", txtbegintijdgroep.Text)


        Me.Close()
    End Sub

    Private Sub frminstellingen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing key gives an empty port or an unchecked box. Saved "True" and "False" text is
        ' converted back to Boolean for Checked.
        Me.txtcompoort.Text = GetSetting("plukscan", "instellingen", "compoort", "")

        chkrijnummerweergeven.Checked = GetSetting("plukscan", "instellingen", "rijnummerweergeven", False)

        chkplukscandatfileeerstwissen.Checked = GetSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", False)

        chkbegintijdgebruikenvoorkgberekening.Checked = GetSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", False)

        txtbegintijdgroep.Text = GetSetting("plukscan", "instellingen", "begintijdgroep", "")
    End Sub
End Class
