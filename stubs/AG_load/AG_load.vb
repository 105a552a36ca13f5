' Stand-in for the scanner maker's AG_load.exe, which loads a scan program into the scanner; neither
' is to be had here. The stand-in scanner is the working folder, the program's own, where
' Data_Read.exe keeps the scan lines in scanner.txt. Called as "AG_load.exe <file>,<port>,1,2,1",
' it copies <file> into that folder.
Module AG_load

    Function Main(ByVal args() As String) As Integer
        Dim bestand As String = System.IO.Path.GetFullPath(String.Join(" ", args).Split(","c)(0).Trim())
        Dim doel As String = System.IO.Path.GetFullPath(System.IO.Path.GetFileName(bestand))
        If bestand <> doel Then System.IO.File.Copy(bestand, doel, True)
        Return 0
    End Function

End Module
