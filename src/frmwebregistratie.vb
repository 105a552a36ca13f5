''' <summary>
''' Asks the maker for an access code over the web: it shows the company name and the return code
''' of frmregistratie, Versturen sends both to the address of the setting registratieadres and
''' shows the answer, and Sluiten closes the form.
''' </summary>
Public Class frmwebregistratie

    Private Sub frmwebregistratie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblbedrijfsnaam.Text = frmregistratie.txtBedrijfsnaam.Text
        lblreturncode.Text = frmregistratie.lblreturncode.Text
        txtantwoord.Text = ""
    End Sub

    Private Sub Butversturen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butversturen.Click
        Dim gegevens As New System.Collections.Specialized.NameValueCollection()
        gegevens.Add("bedrijfsnaam", lblbedrijfsnaam.Text)
        gegevens.Add("returncode", lblreturncode.Text)
        Cursor.Current = Cursors.WaitCursor
        Try
            Using web As New System.Net.WebClient()
                txtantwoord.Text = System.Text.Encoding.UTF8.GetString(web.UploadValues(My.Settings.registratieadres, gegevens))
            End Using
        Catch ex As System.Net.WebException
            ' A refusal comes back as an error status whose body holds the server's answer.
            If ex.Response Is Nothing Then
                txtantwoord.Text = ex.Message
            Else
                Using lezer As New System.IO.StreamReader(ex.Response.GetResponseStream())
                    txtantwoord.Text = lezer.ReadToEnd()
                End Using
            End If
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Butsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butsluiten.Click
        Me.Close()
    End Sub
End Class
