' Stand-in for the scanner maker's Data_Read.exe and for the scanner in its cradle, which are not to
' be had here. The scanner's memory is the text file scanner.txt in the working folder, the
' program's folder where this stand-in lies too, one scan a line as the device sends it. Called as
' "Data_Read.exe <file>,2, <port>,...", it writes those lines into <file> in that folder; with no
' scanner.txt it writes nothing.
Module Data_Read

    Function Main(ByVal args() As String) As Integer
        Dim bestand As String = String.Join(" ", args).Split(","c)(0).Trim()
        If Not System.IO.File.Exists("scanner.txt") Then Return 1
        System.IO.File.WriteAllLines(bestand, System.IO.File.ReadAllLines("scanner.txt"))
        Return 0
    End Function

End Module
