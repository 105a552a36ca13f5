Module beveiliging

    Public Function beveiligingcontrole(regel As String, code As Long, controlenummer As Long) As Boolean
        ' Appends the last two digits of the C: serial times the current year, so the sum depends
        ' on machine and year.
        regel = regel & Right(CStr((GetVolumeSN("C") * Year(Now))), 2)

        Dim x As Integer
        Dim z As Integer
        Dim y As Integer
        Dim kar As String
        Dim tekst As String

        z = 0
        x = 1
        y = Len(regel)

        For x = x To y
            kar = LCase(Mid(regel, x, 1))
            If kar <> " " Then
                ' Spaces are skipped and letters lowercased, so "Ab c" sums 97+98+99 = 294.
                z = z + Asc(kar)
            End If
        Next

        tekst = Str(controlenummer)

        If Len(tekst) <= 4 Then Return False

        ' Str puts a leading space before positive numbers, so 12345 becomes " 12345"; dropping
        ' its last digit gives 1234, which must equal z times code.
        tekst = Left(tekst, Len(tekst) - 1)
        controlenummer = Val(tekst)

        If Not (z * code) = controlenummer Then Return False

        Return True
    End Function

    Public Function GetVolumeSN(ByVal strDrive As String) As String
        Dim objFSO As Object = CreateObject("Scripting.FileSystemObject")
        Return objFSO.GetDrive(strDrive).SerialNumber
    End Function

End Module
