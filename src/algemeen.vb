''' <summary>
''' Shared state of the program: the trial and registration flags that frmregistratie sets and
''' frmmain and frmafdrukform read, the program's own number for beveiligingcontrole, and the
''' check that the scanner's cradle is on a COM port of this machine.
''' </summary>
Module algemeen

    ''' <summary>
    ''' The trial is in force from the start; frmregistratie_Load lifts it for a registered name.
    ''' </summary>
    Public probeerversie As Boolean = True

    Public registratie As Boolean = False

    Public Const programmacode As Long = 1957

    ''' <summary>
    ''' True when COM plus the port number is one of the serial ports Windows lists under
    ''' HKLM\HARDWARE\DEVICEMAP\SERIALCOMM, for example "1" when COM1 is there.
    ''' </summary>
    Public Function compoortaanwezig(ByVal compoort As String) As Boolean
        Dim sleutel As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DEVICEMAP\SERIALCOMM")
        If sleutel Is Nothing Then Return False
        Using sleutel
            For Each naam As String In sleutel.GetValueNames()
                If String.Equals(CStr(sleutel.GetValue(naam)), "COM" & Trim(compoort), StringComparison.OrdinalIgnoreCase) Then Return True
            Next
        End Using
        Return False
    End Function

End Module
