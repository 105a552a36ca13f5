' Stand-in for the report engine of Crystal Reports, which is not to be had here: only the members
' that the program calls. A report is a plain-text definition embedded beside its class, named by
' ResourceName: a line "titel: ...", a line "database: <connection string>" and then one SELECT.
' Its rows are read from that database when a viewer shows the report.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Private gegevens As System.Data.DataTable
        Private regels As String()

        Public Overridable Property ResourceName As String

        Public ReadOnly Property Titel As String
            Get
                Return Waarde("titel")
            End Get
        End Property

        ''' <summary>Drops the rows read before, so that the next showing reads them again.</summary>
        Public Sub Refresh()
            gegevens = Nothing
        End Sub

        Public Function Rijen() As System.Data.DataTable
            If gegevens Is Nothing Then
                gegevens = New System.Data.DataTable()
                Using verbinding As New Mono.Data.Sqlite.SqliteConnection(Waarde("database"))
                    Dim opdracht As String = String.Join(vbLf, Array.FindAll(Definitie(), Function(r) Not r.StartsWith("titel:") AndAlso Not r.StartsWith("database:")))
                    Call New Mono.Data.Sqlite.SqliteDataAdapter(opdracht, verbinding).Fill(gegevens)
                End Using
            End If
            Return gegevens
        End Function

        ''' <summary>The lines of the definition, read once from the resource that ResourceName names.</summary>
        Private Function Definitie() As String()
            If regels Is Nothing Then
                Dim assembly As System.Reflection.Assembly = [GetType]().Assembly
                Dim bron As String = Array.Find(assembly.GetManifestResourceNames(), Function(n) n = ResourceName OrElse n.EndsWith("." & ResourceName))
                Using lezer As New System.IO.StreamReader(assembly.GetManifestResourceStream(bron))
                    regels = lezer.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.None)
                End Using
            End If
            Return regels
        End Function

        ''' <summary>The value of the definition's line "naam: waarde".</summary>
        Private Function Waarde(ByVal naam As String) As String
            Dim kop As String = naam & ":"
            Return Array.Find(Definitie(), Function(r) r.StartsWith(kop)).Substring(kop.Length).Trim()
        End Function
    End Class

End Namespace
