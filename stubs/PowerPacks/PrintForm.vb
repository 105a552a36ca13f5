' Stand-in for PrintForm of Microsoft Visual Basic Power Packs, which is not to be had here: only the
' members that the program calls. Print renders the form as it stands, with the controls added at
' load, and prints that image, scaled to fit the page, on the given printer settings or, where none
' are given, on the default printer.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As Form
        Public Property DocumentName As String
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub Print()
            Dim grootte As Size = Form.ClientSize
            Using beeld As New Bitmap(grootte.Width, grootte.Height)
                Using g As Graphics = Graphics.FromImage(beeld)
                    g.Clear(Form.BackColor)
                End Using
                ' Children first in reverse z-order, so the front control is drawn last.
                For i As Integer = Form.Controls.Count - 1 To 0 Step -1
                    Dim c As Control = Form.Controls(i)
                    If c.Visible Then c.DrawToBitmap(beeld, c.Bounds)
                Next
                Using document As New System.Drawing.Printing.PrintDocument()
                    If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                    document.DocumentName = DocumentName
                    document.PrintController = New System.Drawing.Printing.StandardPrintController()
                    AddHandler document.PrintPage,
                        Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                            Dim schaal As Single = Math.Min(1.0F, Math.Min(e.MarginBounds.Width / beeld.Width, e.MarginBounds.Height / beeld.Height))
                            e.Graphics.DrawImage(beeld, e.MarginBounds.Left, e.MarginBounds.Top, beeld.Width * schaal, beeld.Height * schaal)
                        End Sub
                    document.Print()
                End Using
            End Using
        End Sub
    End Class

End Namespace
