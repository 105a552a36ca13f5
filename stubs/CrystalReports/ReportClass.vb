' Stand-in for the report engine of Crystal Reports, which is not to be had here: only the members
' that the program calls. A report is a plain-text definition embedded beside its class, named by
' ResourceName: a line "titel: ...", a line "database: <connection string>" and then one SELECT.
' Its rows are read from that database when a viewer shows the report.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Private gegevens As System.Data.DataTable

        Public Overridable Property ResourceName As String

        Public ReadOnly Property Titel As String
            Get
                Return Definitie("titel")
            End Get
        End Property

        ''' <summary>Drops the rows read before, so that the next showing reads them again.</summary>
        Public Sub Refresh()
            gegevens = Nothing
        End Sub

        Public Function Rijen() As System.Data.DataTable
            If gegevens Is Nothing Then
                gegevens = New System.Data.DataTable()
                Using verbinding As New Mono.Data.Sqlite.SqliteConnection(Definitie("database"))
                    Call New Mono.Data.Sqlite.SqliteDataAdapter(Definitie("select"), verbinding).Fill(gegevens)
                End Using
            End If
            Return gegevens
        End Function

        ''' <summary>Returns the value of a "naam: waarde" line; "select" returns the rest of the text.</summary>
        Private Function Definitie(ByVal naam As String) As String
            Dim assembly As System.Reflection.Assembly = [GetType]().Assembly
            Dim bron As String = Array.Find(assembly.GetManifestResourceNames(), Function(n) n = ResourceName OrElse n.EndsWith("." & ResourceName))
            Dim regels As New List(Of String)
            Using lezer As New System.IO.StreamReader(assembly.GetManifestResourceStream(bron))
                regels.AddRange(lezer.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.None))
            End Using
            Dim kop As String = naam & ":"
            If naam = "select" Then Return String.Join(vbLf, regels.FindAll(Function(r) Not r.StartsWith("titel:") AndAlso Not r.StartsWith("database:")))
            Return regels.Find(Function(r) r.StartsWith(kop)).Substring(kop.Length).Trim()
        End Function
    End Class

End Namespace
