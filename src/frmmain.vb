Imports System.IO
Imports Microsoft.VisualBasic.FileIO
''' <summary>
''' Main window that reads scanner data, lets the user edit the scan table in a grid, and opens
''' reports. The scan button runs Data_Read.exe to write plukscan.dat. schrijftxtdatanaardatabase
''' then turns each line of that file into a new plukscan row and saves it through
''' TableAdapterManager. The grid (via PlukscanBindingSource1) and the teller text box (via
''' PlukscanBindingSource) both show the same PlukscanDataSet table, and each save path calls
''' Validate, EndEdit and UpdateAll in that order. The time-based reports first run berekentijd,
''' which fills the stoptijd column and saves it, so the report reads the updated rows.
''' </summary>
Public Class frmmain

    Private Sub but_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but.Click
        Dim lines As Long
        Dim antwoord As Integer
        Dim compoort As String
        Dim i As Integer
        Dim Commandline As String
        Dim comscanerdata As String
        Dim Result As Integer
        ' The COM port comes from the VB registry settings under plukscan/instellingen, which the
        ' settings form presumably maintains.
        compoort = GetSetting("plukscan", "instellingen", "compoort", "")
        If compoort = "" Then MsgBox("Stel compoort in A.U.B.", vbExclamation) : Exit Sub

        antwoord = MsgBox("Om gegevens te uploaden selecteerd u   (2)Upload   op het apparaat.    Doorgaan ?", vbOKCancel + vbInformation, "Upload gegevens van apparaat naar Plukscan")

        ' MsgBox returns vbOK only for OK, so Cancel or closing the box ends the import here.
        If antwoord <> vbOK Then Exit Sub


        'controleer of compoort aangesloten is

        If compoortaanwezig(compoort) = False Then
            ' Str needs a numeric port setting; an empty one has already ended the import above.
            MsgBox("Com poort " & Str(compoort) & " is niet aanwezig sluit craddle aan op u systeem of controleer compoort")
        Else

            'wis plukscan.dat file als dat in instellingen is aangegeven
            If GetSetting("plukscan", "instellingen", "plukscandatfileeerstwissen", False) = True Then

                ' Removing the old file first means the existence check after the transfer can
                ' only succeed if the reader program wrote a new file.
                If File.Exists("plukscan.dat") = True Then File.Delete("plukscan.dat")

            End If

            Threading.Thread.Sleep(100)
            Application.DoEvents()

            ' The reader program gets the output file name, the port and a fixed argument list as
            ' one comma-separated argument string.
            Commandline = My.Application.Info.DirectoryPath & "\Data_Read.exe plukscan.dat,2," & (Str(compoort) & ",1,1,1,1,1,0,0,0,2,2")
            ' vbHide hides the window, Wait=True blocks this thread until the program exits, and
            ' timeout -1 waits without limit.
            Result = Shell(Commandline, vbHide, True, -1)
            Application.DoEvents()


            ' The bar is purely timed, at 100 steps of 50 ms or about five seconds, because Shell
            ' has already returned by this point.
            ProgressBar1.Visible = True

            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            For i = 1 To 100
                ProgressBar1.Value = i
                ProgressBar1.ResetText()
                Threading.Thread.Sleep(50)
                Application.DoEvents()
            Next
            ProgressBar1.Visible = False

            If File.Exists("plukscan.dat") = False Then
                MsgBox("Er zijn geen gegevens om in te lezen,  Controleer scanner en probeer het nog een keer.")
            Else
                ' Lines are counted first because the count sets the progress-bar maximum in
                ' schrijftxtdatanaardatabase. Every non-null line counts, blank ones included.
                Dim sr As StreamReader = New StreamReader("plukscan.dat")
                Do
                    comscanerdata = sr.ReadLine()
                    If comscanerdata IsNot Nothing Then lines = lines + 1
                Loop Until comscanerdata Is Nothing
                sr.Close()
                If lines = 0 Then
                    MsgBox("Er zijn geen Scan gegevens om in te lezen")
                Else
                    If (lines > 10) And probeerversie = True Then
                        MsgBox("Dit is een probeerversie u kunt maximaal maar 25 scanregels uit lezen,  Registreer programma ", vbExclamation)
                    Else

                        ' The import ends with its own UpdateAll, so the rows are already in the
                        ' database when the user is asked to clear the scanner.
                        schrijftxtdatanaardatabase(lines)
                        MsgBox("Als gegevens goed zijn ingelezen moet u de gegevens in het apparaat wissen (1) All data", vbExclamation, "Gegevens Apparaat wissen.")
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Appends one plukscan row per delimited line of plukscan.dat and then saves. Numbering
    ''' continues from the teller of the table's last row. For example, if the last row has teller
    ''' 40 and the file has 3 lines, the new rows get 41, 42 and 43. aantalregels only sizes the
    ''' progress bar.
    ''' </summary>
    Public Sub schrijftxtdatanaardatabase(ByVal aantalregels As Long)
        Dim currentRow() As String
        Dim totalmax As Integer
        If GetSetting("plukscan", "instellingen", "rijnummerweergeven", False) = True Then
            totalmax = 5
        Else
            totalmax = 5
        End If
        Dim NewRow As plukscanDataSet.plukscanRow  ' am creating a new row

        Dim scanteller As Long

        Using MyReader As New _
        Microsoft.VisualBasic.FileIO.TextFieldParser("plukscan.dat")

            With MyReader
                .TextFieldType = FieldType.Delimited
                .SetDelimiters(",")
                ' Moving PlukscanBindingSource to the last row makes the bound TellerTextBox show
                ' the highest-positioned teller. The grid uses PlukscanBindingSource1, so its
                ' selection is not moved.
                PlukscanBindingSource.MoveLast()
                If TellerTextBox.Text <> "" Then
                    scanteller = CLng(TellerTextBox.Text)
                Else
                    scanteller = 0
                End If

                ProgressBar1.Visible = True
                ProgressBar1.Value = 0
                ' The maximum is one more than the counted lines, so one increment per parsed line
                ' can never exceed it.
                ProgressBar1.Maximum = aantalregels + 1
                ProgressBar1.Value = 0
                Cursor.Current = Cursors.WaitCursor

                While Not .EndOfData

                    Try

                        ' ReadFields throws MalformedLineException before the counter is
                        ' incremented, so a skipped line uses no teller number.
                        currentRow = .ReadFields()
                        NewRow = PlukscanDataSet.plukscan.NewplukscanRow()
                        scanteller = scanteller + 1

                        ProgressBar1.Value = ProgressBar1.Value + 1
                        Application.DoEvents()


                        Dim Currentfield As String
                        NewRow.teller = CInt(scanteller)

                        ' The first field is stored as recordmode, but it still passes through the
                        ' prefix checks in the loop below.
                        NewRow.recordmode = currentRow(0)
                        For Each Currentfield In currentRow

                            ' Any field longer than 12 characters is taken as a timestamp: the
                            ' first 10 characters are parsed as the date and the last 8 as the
                            ' time, then rejoined as text.
                            If Len(Currentfield) > 12 Then
                                NewRow.datumtijd = FormatDateTime(CDate(Microsoft.VisualBasic.Left(Currentfield, 10)), DateFormat.GeneralDate) & " " & FormatDateTime(CDate(Microsoft.VisualBasic.Right(Currentfield, 8)), DateFormat.GeneralDate)
                            End If

                            ' The P#, W# and F# codes keep only their last three characters as the
                            ' lookup key. For example, "P#012" gives Percafd_ID "012", which the
                            ' grid's combo columns match against the lookup tables.
                            If (Microsoft.VisualBasic.Left(Currentfield, 2) = "P#") Then NewRow.Percafd_ID = Microsoft.VisualBasic.Right(Currentfield, 3)
                            If (Microsoft.VisualBasic.Left(Currentfield, 2) = "W#") Then NewRow.werk_ID = Microsoft.VisualBasic.Right(Currentfield, 3)
                            If (Microsoft.VisualBasic.Left(Currentfield, 2) = "F#") Then NewRow.fust_ID = Microsoft.VisualBasic.Right(Currentfield, 3)
                            ' Row numbers take everything after the prefix through Val, so "R#17"
                            ' gives 17, and a non-numeric tail gives 0 instead of an error.
                            If (Microsoft.VisualBasic.Left(Currentfield, 2) = "R#") Then NewRow.rij_NR = Val(Microsoft.VisualBasic.Right(Currentfield, Len(Currentfield) - 2))
                            ' The worker number uses the last three characters through CShort.
                            ' "N#105" gives 105, and a non-numeric tail throws, which skips the
                            ' line below.
                            If (Microsoft.VisualBasic.Left(Currentfield, 2) = "N#") Then NewRow.plukker_NR = CShort(Microsoft.VisualBasic.Right(Currentfield, 3))
                            If (Microsoft.VisualBasic.Left(Currentfield, 2) = "A#") Then
                                ' A bare "A#" with nothing after the prefix records zero crates.
                                ' Otherwise Val reads the digits, so "A#4" gives 4.
                                If (Mid(Currentfield, 3) <> "") Then
                                    NewRow.aantalfust = Val(Microsoft.VisualBasic.Right(Currentfield, Len(Currentfield) - 2))
                                Else
                                    NewRow.aantalfust = 0
                                End If

                            End If

                            ' aantal fust registeren

                        Next
                        ' The row is added only after all fields are processed, so a skipped line
                        ' adds no row.
                        PlukscanDataSet.plukscan.Rows.Add(NewRow)
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    Catch ex As InvalidCastException
                        ' A field that doesn't convert, such as "N#1X5" or a bad timestamp, skips
                        ' its line too, and gives its teller number back.
                        scanteller = scanteller - 1
                        MsgBox("Line " & Join(currentRow, ",") & " is not valid and will be skipped.")
                    End Try


                End While
                ProgressBar1.Visible = False
                Cursor.Current = Cursors.Default
            End With
        End Using

        ' EndEdit commits any pending edit on the binding source before UpdateAll writes inserts,
        ' updates and deletes, in that order as set in the designer.
        PlukscanBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(PlukscanDataSet)
    End Sub


    ''' <summary>
    ''' Validate pushes the active control's pending value into its binding before EndEdit and
    ''' UpdateAll. Only the plukscan adapter is assigned to TableAdapterManager, so only that table
    ''' is written.
    ''' </summary>
    Private Sub PlukscanBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub

    Private Sub frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bedrijfsnaam As String
        Dim prevdate As Date
        ' Load data into the table.
        Me.TabfustTableAdapter.Fill(Me.PlukscanDataSet.tabfust)
        Me.TabwerkTableAdapter.Fill(Me.PlukscanDataSet.tabwerk)
        Me.TabPerc_afdTableAdapter.Fill(Me.PlukscanDataSet.tabPerc_afd)
        Me.PlukscanTableAdapter.Fill(Me.PlukscanDataSet.plukscan)
        bedrijfsnaam = GetSetting("Plukscan", "instellingen", "bedrijfsnaam", "Niet geregistreerd ( Demo ).")

        Me.Text = Application.ProductName & " - " & bedrijfsnaam
        If GetSetting("plukscan", "instellingen", "rijnummerweergeven", False) = True Then
            ' This setting shows or hides the rij_NR column, as frminstellingen does on OK.
            PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible = True
        Else
            PlukscanDataGridView.Columns("RijNRDataGridViewTextBoxColumn").Visible = False
        End If
        ' The date of the last start is kept in the registry. If it lies after today, the form is
        ' closed.
        prevdate = GetSetting("pword", "instpword", "previousps", FormatDateTime(Now, DateFormat.ShortDate))

        If prevdate > FormatDateTime(Now, DateFormat.ShortDate) Then
            MsgBox("Registratie is verlopen", vbExclamation)
            Me.Close()
        End If

        SaveSetting("pword", "instpword", "previousps", FormatDateTime(Now, DateFormat.ShortDate))


    End Sub

    Private Sub Butinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butinfo.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub Butkoppeltabellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butkoppeltabellen.Click

        frmkoppeltabelen.Show()

    End Sub

    Private Sub Butinstellingen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butinstellingen.Click

        frminstellingen.ShowDialog()
    End Sub

    Private Sub Butwissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butwissen.Click

        Dim Result As Integer
        Result = MsgBox("Weet u het zeker de gegevens in de Plukscan tabel worden gewist", vbYesNo)
        If Result = vbYes Then

            Dim drRow As DataRow
            ' Delete only marks rows that were loaded from the database, so the collection keeps
            ' its rows during the loop. UpdateAll then sends the deletions.
            For Each drRow In PlukscanDataSet.Tables("plukscan").Rows()
                drRow.Delete()
            Next
            TableAdapterManager.UpdateAll(PlukscanDataSet)

        End If

    End Sub

    Private Sub Butoverzichten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichten.Click
        ' Create the report document and set the report's source object. 
        Dim ReportDoc As New rptkgoverzicht
        Cursor.Current = Cursors.WaitCursor
        ' Each report is created fresh and refreshed, then handed to the shared frmafdrukform
        ' viewer, which is shown without a dialog.
        ReportDoc.Refresh()

        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    Private Sub Buthelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buthelp.Click

        Help.ShowHelp(Me, Application.StartupPath & "\\plukscanhelp.chm")


    End Sub

    Private Sub Butregistratie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ReportDoc As New rptkgoverzicht
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        frmafdrukform.Show()

    End Sub

    Private Sub Butoverzichtpermedewerker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichtpermedewerker.Click
        Dim ReportDoc As New rptoverzichtpermedewerker


        ' Create the report document and set the report's source object. 
        Cursor.Current = Cursors.WaitCursor
        ReportDoc.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()
    End Sub

    ''' <summary>
    ''' The time report needs the stoptijd values, so berekentijd recalculates and saves them before
    ''' the viewer is shown.
    ''' </summary>
    Private Sub Buttijdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttijdreport.Click
        Dim ReportDoc As New rpttijdreport


        ' Create the report document and set the report's source object. 
        Cursor.Current = Cursors.WaitCursor
        ReportDoc.Refresh()
        berekentijd()
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim I As Integer
        Dim a As Integer
        Dim ParmA As DateTime
        Dim ParmB As Integer
        For a = PlukscanDataGridView.RowCount - 1 To 0 Step -1
            ParmB = PlukscanDataGridView.Item(4, a).Value
            ParmA = PlukscanDataGridView.Item(1, a).Value
            For I = a - 1 To 0 Step -1
                If PlukscanDataGridView.Item(4, I).Value = ParmB Then
                    PlukscanDataGridView.Item(8, I).Value = ParmA
                    PlukscanDataGridView.Item(8, I).Style.BackColor = Color.Yellow
                    Exit For
                End If
            Next I
        Next a

        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'exacte start en stop tijd met parmA variable nemen deze waarde kopieren na stoptijd kolom tot en met begintijd doen alles bij elkaar

        Dim I As Integer
        Dim a As Integer
        Dim ParmA As DateTime
        Dim ParmB As Integer
        For a = PlukscanDataGridView.RowCount - 1 To 0 Step -1
            ParmB = PlukscanDataGridView.Item(4, a).Value
            ParmA = PlukscanDataGridView.Item(1, a).Value
            For I = a - 1 To 0 Step -1
                If PlukscanDataGridView.Item(4, I).Value = ParmB Then

                    PlukscanDataGridView.Item(8, I).Value = ParmA
                    PlukscanDataGridView.Item(8, I).Style.BackColor = Color.Yellow
                    Exit For
                End If
            Next I
        Next a

        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)


    End Sub

    ''' <summary>
    ''' For each grid row, this finds the next later row with the same column 4 value, copies this
    ''' row's column 1 value into that row's column 8, marks it yellow, and then saves.
    ''' </summary>
    Private Sub Butberekentijd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butberekentijd.Click
        Dim I As Integer
        Dim a As Integer
        Dim ParmA As DateTime
        Dim ParmB As Integer
        'exacte start en stop tijd met parmA variable nemen deze waarde kopieren na stoptijd kolom tot en met begintijd doen alles bij elkaar
        For a = 0 To PlukscanDataGridView.RowCount - 1
            ParmB = PlukscanDataGridView.Item(4, a).Value
            ParmA = PlukscanDataGridView.Item(1, a).Value

            For I = a + 1 To PlukscanDataGridView.RowCount - 1

                If PlukscanDataGridView.Item(4, I).Value = ParmB Then

                    PlukscanDataGridView.Item(8, I).Value = ParmA
                    PlukscanDataGridView.Item(8, I).Style.BackColor = Color.Yellow
                    Exit For
                End If
            Next

        Next a
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub

    ''' <summary>
    ''' Fills the stoptijd column (headed "berekende starttijd") with the time of the same worker's
    ''' previous scan, then saves. Pairing follows the grid's current row order, so it depends on
    ''' the rows being listed in time order.
    ''' </summary>
    Private Sub berekentijd()
        Dim I As Integer
        Dim a As Integer
        Dim ParmA As DateTime
        Dim ParmB As Integer
        'exacte start en stop tijd met parmA variable nemen deze waarde kopieren na stoptijd kolom tot en met begintijd doen alles bij elkaar
        If GetSetting("plukscan", "instellingen", "begintijdgebruikenvoorkgberekening", False) = True Then
            Dim Dts As String
            ' A stored group start time takes priority, and the user is asked only when none is
            ' set.
            If GetSetting("plukscan", "instellingen", "begintijdgroep", "") <> "" Then
                Dts = GetSetting("plukscan", "instellingen", "begintijdgroep", "")
            Else
                Dts = InputBox("Geef begintijd van groep als u een overzicht wil van KG per uur ( UU:MM) ")
            End If
            If IsDate(Dts) = False Then
                MsgBox("Start tijd is verkeerd ingevoerd en wordt niet in berekening grafiek verwerkt")
            End If
            For a = 0 To PlukscanDataGridView.RowCount - 1

                PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", a).Value = If(IsDate(Dts), FormatDateTime(PlukscanDataGridView.Item("DatumtijdDataGridViewTextBoxColumn", a).Value, DateFormat.ShortDate) & " " & Dts, "")
                PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", a).Style.BackColor = Color.Red
            Next a


        Else
            For a = 0 To PlukscanDataGridView.RowCount - 1

                PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", a).Value = ""
                PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", a).Style.BackColor = Color.Yellow
            Next a
        End If

        ' For each row, the next later row of the same worker gets this row's datumtijd. For
        ' example, if worker 7 scans at 08:00, 09:10 and 10:00, the second row gets 08:00 and the
        ' third gets 09:10.
        For a = 0 To PlukscanDataGridView.RowCount - 1
            ParmB = PlukscanDataGridView.Item("PlukkerNRDataGridViewTextBoxColumn", a).Value
            ParmA = PlukscanDataGridView.Item("DatumtijdDataGridViewTextBoxColumn", a).Value

            For I = a + 1 To PlukscanDataGridView.RowCount - 1

                If PlukscanDataGridView.Item("PlukkerNRDataGridViewTextBoxColumn", I).Value = ParmB Then

                    PlukscanDataGridView.Item("StoptijdDataGridViewTextBoxColumn", I).Value = ParmA
                    ' Exit For stops at the nearest later match, so each row links only to the
                    ' worker's immediately preceding scan.
                    Exit For
                End If
            Next

        Next a
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        ' The values were set through the grid, whose current row may still be in an edit.
        Me.PlukscanBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub

    Private Sub PlukscanDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub butkgperuur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butkgperuur.Click
        Dim ReportDoc As New rptgraphkgperuur


        ' Create the report document and set the report's source object. 
        Cursor.Current = Cursors.WaitCursor
        ReportDoc.Refresh()
        ' The kg-per-hour report reads stoptijd, so berekentijd writes those values to the
        ' database before the viewer is shown.
        berekentijd()
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()
    End Sub

    Private Sub Butoverzichtpermedewerkeraantalfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichtpermedewerkeraantalfust.Click

        Dim ReportDoc As New rptoverzichtpermedewerkervoortrayplant


        ' Create the report document and set the report's source object. 
        Cursor.Current = Cursors.WaitCursor
        ReportDoc.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()
    End Sub

    Private Sub butoverzichtperfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butoverzichtperfust.Click

        Dim ReportDoc As New rptkgoverzichtperfust


        ' Create the report document and set the report's source object. 
        Cursor.Current = Cursors.WaitCursor
        ReportDoc.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    Private Sub Butoverzichtperrij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butoverzichtperrij.Click

        Dim ReportDoc As New rptrijoverzicht


        ' Create the report document and set the report's source object. 
        Cursor.Current = Cursors.WaitCursor
        ReportDoc.Refresh()
        frmafdrukform.CrystalReportViewer1.ReportSource = ReportDoc
        Cursor.Current = Cursors.Default
        frmafdrukform.Show()

    End Sub

    Private Sub Butopslaanals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butopslaanals.Click
        ' The saved copy is always taken from this fixed database path, whatever database the
        ' adapters are connected to.
        Dim sourceFile As String = "C:\plukscan\plukscan.mdb"


        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = "Sla database op als"
        saveFileDialog1.CheckFileExists = False
        saveFileDialog1.CheckPathExists = True

        saveFileDialog1.DefaultExt = "mdb"


        saveFileDialog1.FileName = "Plukscan " & Now.Date

        saveFileDialog1.Filter = "Plukscan database(*.mdb)|*.mdb"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim destinationFile As String = saveFileDialog1.FileName
            ' Overwrite is True, so an existing file chosen in the dialog is replaced. The
            ' dialog's own overwrite prompt is the only confirmation.
            My.Computer.FileSystem.CopyFile(sourceFile, destinationFile, True)
        End If
    End Sub

    Private Sub PlukscanDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PlukscanDataGridView.CellContentClick

    End Sub

    Private Sub Butregistratie_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butregistratie.Click
        frmregistratie.Show()
    End Sub

    ''' <summary>
    ''' Each finished cell edit is saved straight away, so grid changes reach the database without
    ''' using the save button.
    ''' </summary>
    Private Sub PlukscanDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PlukscanDataGridView.CellEndEdit
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub

    ''' <summary>
    ''' Handling this event replaces the grid's default error dialog with a short message.
    ''' </summary>
    Private Sub PlukscanDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PlukscanDataGridView.DataError
        MsgBox("er is een fout opgetreden in datagrid")
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.Validate() = True And Me.PlukscanBindingSource IsNot Nothing Then
            Me.PlukscanBindingSource.RemoveCurrent()
            Me.Validate()
            Me.PlukscanBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        End If

    End Sub

    ''' <summary>
    ''' Rows removed with the navigator's delete button are only marked in the dataset, and this
    ''' button writes them and any other pending changes.
    ''' </summary>
    Private Sub ToolStripsavedata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripsavedata.Click
        Me.Validate()
        Me.PlukscanBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
    End Sub
End Class
