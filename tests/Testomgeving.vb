''' <summary>
''' The tests' own setting: the program's forms run on one thread with a message loop, as in the
''' program, where a timer answers its message boxes and file dialogs; each test starts with a
''' fresh database and closes the forms it opened.
''' </summary>
Public Module Testomgeving

    Private anker As Form
    Private klok As Timer
    ''' <summary>
    ''' Answers for the next dialogs: a DialogResult for a message box, a path for a file dialog, or
    ''' a form's name with what to do in it once it is shown.
    ''' </summary>
    Public ReadOnly Antwoorden As New Queue(Of Object)
    ''' <summary>The texts of the message boxes shown.</summary>
    Public ReadOnly Meldingen As New List(Of String)

    Public Const Database As String = "C:/plukscan/plukscan.mdb"

    ''' <summary>Runs the action on the forms' thread and waits for it.</summary>
    Public Sub OpUI(ByVal actie As Action)
        If anker Is Nothing Then StartUI()
        Dim fout As Exception = Nothing
        anker.Invoke(New MethodInvoker(Sub()
                                           Try
                                               actie()
                                           Catch ex As Exception
                                               fout = ex
                                           End Try
                                       End Sub))
        If fout IsNot Nothing Then Throw New Exception(fout.Message, fout)
    End Sub

    Private Sub StartUI()
        Dim klaar As New Threading.ManualResetEvent(False)
        Dim draad As New Threading.Thread(
            Sub()
                anker = New Form()
                Dim handle As IntPtr = anker.Handle
                klok = New Timer With {.Interval = 50}
                AddHandler klok.Tick, AddressOf Beantwoord
                klok.Start()
                klaar.Set()
                Application.Run()
            End Sub)
        draad.SetApartmentState(Threading.ApartmentState.STA)
        draad.IsBackground = True
        draad.Start()
        klaar.WaitOne()
    End Sub

    ''' <summary>Answers an open message box or file dialog.</summary>
    Private Sub Beantwoord(ByVal sender As Object, ByVal e As EventArgs)
        For Each venster As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim soort As Type = venster.GetType()
            If soort.Name = "MessageBoxForm" Then
                Meldingen.Add(CStr(Veld(venster, "msgbox_text")))
                ' Its buttons set the box's result when clicked; the first is the default answer.
                Dim knoppen() As Button = Veld(venster, "buttons")
                Dim antwoord As String = If(Antwoorden.Count > 0 AndAlso TypeOf Antwoorden.Peek() Is DialogResult, Antwoorden.Dequeue().ToString(), knoppen(0).Text)
                knoppen.First(Function(k) k IsNot Nothing AndAlso k.Text.Replace("&", "") = antwoord).PerformClick()
            ElseIf Antwoorden.Count > 0 AndAlso TypeOf Antwoorden.Peek() Is KeyValuePair(Of String, Action(Of Form)) AndAlso venster.Visible AndAlso CType(Antwoorden.Peek(), KeyValuePair(Of String, Action(Of Form))).Key = venster.Name Then
                CType(Antwoorden.Dequeue(), KeyValuePair(Of String, Action(Of Form))).Value.Invoke(venster)
            ElseIf soort.Name = "DialogForm" AndAlso Antwoorden.Count > 0 AndAlso TypeOf Antwoorden.Peek() Is String Then
                Dim dialoog As Object = Veld(venster, "owner")
                CType(Veld(dialoog, "fileNameComboBox"), ComboBox).Text = CStr(Antwoorden.Dequeue())
                CType(Veld(dialoog, "openSaveButton"), Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>A field of the object that the runtime keeps to itself, declared in its class or above.</summary>
    Private Function Veld(ByVal doel As Object, ByVal naam As String) As Object
        Dim soort As Type = doel.GetType()
        Do Until soort.GetField(naam, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) IsNot Nothing
            soort = soort.BaseType
        Loop
        Return soort.GetField(naam, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(doel)
    End Function

    ''' <summary>Runs SQL on the database, with the values as parameters @p0, @p1, ...</summary>
    Public Function Sql(ByVal opdracht As String, ParamArray waarden() As Object) As DataTable
        Dim tabel As New DataTable()
        Using verbinding As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Database)
            Dim commando As New Mono.Data.Sqlite.SqliteCommand(opdracht, verbinding)
            For i As Integer = 0 To waarden.Length - 1
                commando.Parameters.AddWithValue("@p" & i, waarden(i))
            Next
            Call New Mono.Data.Sqlite.SqliteDataAdapter(commando).Fill(tabel)
        End Using
        Return tabel
    End Function

    ''' <summary>
    ''' A fresh database with two plots, one kind of work and two crates of 12,5 and 6 kg, the
    ''' program's settings at their defaults with the cradle on COM1, and no answers or messages.
    ''' </summary>
    Public Sub Voorbereiden()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        IO.Directory.CreateDirectory("C:/plukscan")
        IO.File.Delete(Database)
        Sql(IO.File.ReadAllText("plukscan.sql"))
        Sql("INSERT INTO tabPerc_afd VALUES ('P01', 'Kas 1', 100), ('P02', 'Kas 2', 120)")
        Sql("INSERT INTO tabwerk VALUES ('W01', 'Plukken', 1)")
        Sql("INSERT INTO tabfust VALUES ('F01', 'Kist groot', 12.5), ('F02', 'Kist klein', 6)")
        For Each bestand As String In {"plukscan.dat", "scanner.txt"}
            IO.File.Delete(bestand)
        Next
        For Each sleutel As String() In {({"plukscan", "instellingen"}), ({"pword", "instpword"})}
            Try
                DeleteSetting(sleutel(0), sleutel(1))
            Catch ex As ArgumentException
            End Try
        Next
        SaveSetting("plukscan", "instellingen", "compoort", "1")
        algemeen.probeerversie = True
        Antwoorden.Clear()
        Meldingen.Clear()
    End Sub

    ''' <summary>Closes every form the test left open, so the next test gets new ones.</summary>
    Public Sub Opruimen()
        OpUI(Sub()
                 For Each venster As Form In Application.OpenForms.Cast(Of Form).ToList()
                     If venster IsNot anker Then venster.Dispose()
                 Next
                 Application.DoEvents()
             End Sub)
    End Sub

    ''' <summary>Does the action in the form of that name once it is shown.</summary>
    Public Sub InVenster(ByVal naam As String, ByVal actie As Action(Of Form))
        Antwoorden.Enqueue(New KeyValuePair(Of String, Action(Of Form))(naam, actie))
    End Sub

    ''' <summary>Waits up to half a minute for the condition, as for a program started apart.</summary>
    Public Function Wacht(ByVal voorwaarde As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 300
            If voorwaarde() Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ''' <summary>Writes the lines the stand-in scanner holds.</summary>
    Public Sub Scanner(ParamArray regels() As String)
        IO.File.WriteAllLines("scanner.txt", regels)
    End Sub
End Module

''' <summary>The base of the tests: a prepared setting before each test, closed forms after it.</summary>
Public MustInherit Class Proef
    Implements IDisposable

    Protected Sub New()
        Voorbereiden()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Opruimen()
    End Sub

    ''' <summary>The program's main form, loaded.</summary>
    Protected Function Hoofdvenster() As frmmain
        Dim venster As frmmain = Nothing
        OpUI(Sub()
                 venster = Global.plukscan2011.My.MyProject.Forms.frmmain
                 venster.Show()
                 Application.DoEvents()
             End Sub)
        Return venster
    End Function
End Class
