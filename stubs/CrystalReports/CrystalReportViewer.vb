' Stand-in for the Crystal Reports viewer, which is not to be had here: only the members that the
' program calls. It shows the title and the rows of its ReportSource in a read-only grid, under a
' toolbar whose export button saves the rows as comma-separated text that Excel opens and whose
' print button prints them on the default printer.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly werkbalk As New ToolStrip()
        Private ReadOnly knopexporteren As New ToolStripButton("Exporteren")
        Private ReadOnly knopafdrukken As New ToolStripButton("Afdrukken")
        Private ReadOnly titel As New Label()
        Private ReadOnly raster As New DataGridView()
        Private rapport As CrystalDecisions.CrystalReports.Engine.ReportClass
        Private afdrukregels As List(Of String())
        Private afdrukregel As Integer

        Public Sub New()
            raster.Dock = DockStyle.Fill
            raster.ReadOnly = True
            raster.AllowUserToAddRows = False
            titel.Dock = DockStyle.Top
            titel.Height = 30
            titel.Font = New Font(Font.FontFamily, 14)
            werkbalk.Items.AddRange({knopexporteren, knopafdrukken})
            Controls.AddRange({raster, titel, werkbalk})
            AddHandler knopexporteren.Click, Sub() ExportReport()
            AddHandler knopafdrukken.Click, Sub() PrintReport()
        End Sub

        Public Property ActiveViewIndex As Integer
        ''' <summary>
        ''' ActiveViewIndex and ToolPanelView are only stored in this stub and change nothing shown,
        ''' unlike the Crystal viewer, which uses ToolPanelView to show or hide its side panel.
        ''' </summary>
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ShowExportButton As Boolean
            Get
                Return knopexporteren.Visible
            End Get
            Set(ByVal value As Boolean)
                knopexporteren.Visible = value
            End Set
        End Property

        Public Property ShowPrintButton As Boolean
            Get
                Return knopafdrukken.Visible
            End Get
            Set(ByVal value As Boolean)
                knopafdrukken.Visible = value
            End Set
        End Property

        ''' <summary>The report to show; its rows are read from its database as it is set.</summary>
        Public Property ReportSource As Object
            Get
                Return rapport
            End Get
            Set(ByVal value As Object)
                ' This stub takes only a ReportClass here, while the Crystal viewer also takes the
                ' path of a report file.
                rapport = value
                titel.Text = rapport.Titel
                raster.DataSource = rapport.Rijen()
            End Set
        End Property

        ''' <summary>Asks for a file and saves the title and rows there as comma-separated text.</summary>
        Public Sub ExportReport()
            Using dialoog As New SaveFileDialog()
                ' This stub exports only comma-separated text, where the Crystal viewer offers
                ' several export formats.
                dialoog.Filter = "Excel CSV bestand (*.csv)|*.csv"
                dialoog.FileName = titel.Text & ".csv"
                If dialoog.ShowDialog() <> DialogResult.OK Then Exit Sub
                Dim regels As New List(Of String) From {Veld(titel.Text)}
                For Each regel As String() In Tabel()
                    regels.Add(String.Join(",", Array.ConvertAll(regel, AddressOf Veld)))
                Next
                System.IO.File.WriteAllLines(dialoog.FileName, regels, System.Text.Encoding.UTF8)
            End Using
        End Sub

        ''' <summary>The column names, then each row, as text.</summary>
        Private Function Tabel() As List(Of String())
            Dim gegevens As System.Data.DataTable = rapport.Rijen()
            Dim kop As New List(Of String)
            For Each kolom As System.Data.DataColumn In gegevens.Columns
                kop.Add(kolom.ColumnName)
            Next
            Dim regels As New List(Of String()) From {kop.ToArray()}
            For Each rij As System.Data.DataRow In gegevens.Rows
                regels.Add(Array.ConvertAll(rij.ItemArray, Function(w) Convert.ToString(w)))
            Next
            Return regels
        End Function

        Private Shared Function Veld(ByVal tekst As String) As String
            If tekst.IndexOfAny({","c, """"c, ControlChars.Lf}) < 0 Then Return tekst
            Return """" & tekst.Replace("""", """""") & """"
        End Function

        Private Sub PrintReport()
            Using document As New System.Drawing.Printing.PrintDocument()
                document.DocumentName = titel.Text
                ' This stub prints at once on the default printer with no print dialog, unlike the
                ' Crystal viewer.
                document.PrintController = New System.Drawing.Printing.StandardPrintController()
                afdrukregels = Tabel()
                afdrukregel = 0
                AddHandler document.PrintPage, AddressOf DrukPagina
                document.Print()
            End Using
        End Sub

        Private Sub DrukPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
            Dim regels As List(Of String()) = afdrukregels
            Dim y As Single = e.MarginBounds.Top
            If afdrukregel = 0 Then
                e.Graphics.DrawString(titel.Text, titel.Font, Brushes.Black, e.MarginBounds.Left, y)
                y += titel.Font.GetHeight(e.Graphics) * 2
            End If
            Dim breedte As Single = e.MarginBounds.Width / Math.Max(1, regels(0).Length)
            While afdrukregel < regels.Count AndAlso y + Font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                For k As Integer = 0 To regels(afdrukregel).Length - 1
                    e.Graphics.DrawString(regels(afdrukregel)(k), Font, Brushes.Black, e.MarginBounds.Left + k * breedte, y)
                Next
                y += Font.GetHeight(e.Graphics)
                afdrukregel += 1
            End While
            e.HasMorePages = afdrukregel < regels.Count
        End Sub
    End Class

End Namespace
