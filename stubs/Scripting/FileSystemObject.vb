' Stand-in for Scripting.FileSystemObject of Windows, which has no COM here: CreateObject finds
' this class by its ProgId. Only the members that the program calls: GetDrive(...).SerialNumber,
' which is this machine's root file system id, folded to 32 bits as a Windows volume serial is.
Namespace Global.Scripting

    <System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        Public Function GetDrive(ByVal drive As String) As Drive
            Return New Drive()
        End Function
    End Class

    Public Class Drive

        Public ReadOnly Property SerialNumber As Long
            Get
                Dim gegevens As Mono.Unix.Native.Statvfs
                If Mono.Unix.Native.Syscall.statvfs("/", gegevens) <> 0 Then Throw New System.IO.IOException("statvfs /")
                Return CLng(gegevens.f_fsid And &HFFFFFFFFUL)
            End Get
        End Property
    End Class

End Namespace
