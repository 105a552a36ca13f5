Namespace plukscanDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of plukscanDataSet from the database that My.Settings.plukscanConnectionString
    ''' names, and writes its changed rows back for TableAdapterManager.UpdateAll. The database is
    ''' SQLite; each typed adapter below names its table and columns.
    ''' </summary>
    Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly selectCommandText As String

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal columns As String, ByVal table As String)
            selectCommandText = "SELECT " & columns & " FROM " & table
        End Sub

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using connection As New Mono.Data.Sqlite.SqliteConnection(Global.plukscan2011.My.MySettings.Default.plukscanConnectionString)
                Return New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, connection).Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Writes the rows inside the transaction of UpdateAll. Updates and deletes find their row by
        ''' the table's key alone.
        ''' </summary>
        Friend Function Update(ByVal rows() As Global.System.Data.DataRow, ByVal transaction As Mono.Data.Sqlite.SqliteTransaction) As Integer
            If rows.Length = 0 Then Return 0
            Dim adapter As New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, transaction.Connection)
            adapter.SelectCommand.Transaction = transaction
            Dim builder As New Mono.Data.Sqlite.SqliteCommandBuilder(adapter)
            builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
            Return adapter.Update(rows)
        End Function
    End Class

    Public Class plukscanTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("teller, datumtijd, Percafd_ID, werk_ID, plukker_NR, fust_ID, rij_NR, aantalfust, recordmode, stoptijd", "plukscan")
        End Sub
    End Class

    Public Class instellingenTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("bedrijfsnaam, programmacode", "instellingen")
        End Sub
    End Class

    Public Class tabfustTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("fust_ID, omschrijving, gewicht", "tabfust")
        End Sub
    End Class

    Public Class tabPerc_afdTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("Percafd_ID, omschrijving, oppervlakte", "tabPerc_afd")
        End Sub
    End Class

    Public Class tabwerkTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("werk_ID, [werk omschrijving], oogsten", "tabwerk")
        End Sub
    End Class

    ''' <summary>
    ''' Saves the changes of plukscanDataSet through the adapters it holds; a table without an adapter
    ''' is left alone.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property plukscanTableAdapter As plukscanTableAdapter

        Public Property instellingenTableAdapter As instellingenTableAdapter

        Public Property tabfustTableAdapter As tabfustTableAdapter

        Public Property tabPerc_afdTableAdapter As tabPerc_afdTableAdapter

        Public Property tabwerkTableAdapter As tabwerkTableAdapter

        ''' <summary>
        ''' Writes the inserts, then the updates, then the deletes, in one transaction: the lookup
        ''' tables go before plukscan for inserts and updates, and after it for deletes.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As plukscanDataSet) As Integer
            Dim adapters() As SqliteTableAdapter = {tabPerc_afdTableAdapter, tabwerkTableAdapter, tabfustTableAdapter, instellingenTableAdapter, plukscanTableAdapter}
            Dim tables() As Global.System.Data.DataTable = {dataSet.tabPerc_afd, dataSet.tabwerk, dataSet.tabfust, dataSet.instellingen, dataSet.plukscan}
            Dim result As Integer = 0
            Using connection As New Mono.Data.Sqlite.SqliteConnection(Global.plukscan2011.My.MySettings.Default.plukscanConnectionString)
                connection.Open()
                Using transaction As Mono.Data.Sqlite.SqliteTransaction = connection.BeginTransaction()
                    For Each state In {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
                        For i As Integer = 0 To adapters.Length - 1
                            If adapters(i) IsNot Nothing Then result += adapters(i).Update(tables(i).Select("", "", state), transaction)
                        Next
                    Next
                    For i As Integer = adapters.Length - 1 To 0 Step -1
                        If adapters(i) IsNot Nothing Then result += adapters(i).Update(tables(i).Select("", "", Global.System.Data.DataViewRowState.Deleted), transaction)
                    Next
                    transaction.Commit()
                End Using
            End Using
            Return result
        End Function
    End Class

End Namespace
