''' <summary>
''' On load, restores the company name and access code from user settings, shows a return code
''' derived from the machine, and sets the shared flags probeerversie and registratie. The
''' Registreren button checks the code against the name through beveiliging.beveiligingcontrole with
''' programmacode, reports the result, saves both values to settings and closes the form. Code
''' opvragen opens frmwebregistratie only after a real company name has been entered. The hidden
''' navigator's save button writes the instellingen table back through the TableAdapterManager.
''' </summary>
Public Class frmregistratie
    Private Sub frmregistratie_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If probeerversie = True Then
        End If
    End Sub

    Public Sub frmregistratie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            Dim res As Long
            ' Fills the instellingen table that the hidden navigator and BedrijfsnaamTextBox are
            ' bound to; the registration values below come from user settings, not from this
            ' table.
            Me.InstellingenTableAdapter.Fill(Me.PlukscanDataSet.instellingen)
            txtBedrijfsnaam.Text = GetSetting("Plukscan", "instellingen", "bedrijfsnaam", "Niet geregistreerd ( Demo ).")
            txtregistratiecode.Text = GetSetting("Plukscan", "instellingen", "registratiecode", "12345")
            ' The return code is the year times the number Val reads from the C volume serial, cut
            ' to its last eight characters: a product of 248219616 shows as "48219616", and a
            ' shorter product shows in full.
            lblreturncode.Text = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Year(Now) * Val(beveiliging.GetVolumeSN("C")), 8)
            If txtBedrijfsnaam.Text = "Niet geregistreerd ( Demo )." Then
                probeerversie = True
            Else
                probeerversie = False
            End If
            ' Any name containing "Demo", in any letter case, also counts as a trial, not only the
            ' default text.
            If InStr(1, txtBedrijfsnaam.Text, "Demo", CompareMethod.Text) > 0 Then
                probeerversie = True
            End If
            ' CLng needs a numeric stored code, and a non-numeric one raises an exception here;
            ' Butregistreren_Click uses Val instead, which reads such a code as 0.
            res = CLng(txtregistratiecode.Text)
            ' Registration holds only when the code matches the name and the name is not a trial
            ' name.
            If beveiliging.beveiligingcontrole(txtBedrijfsnaam.Text, programmacode, res) = False _
                           Or probeerversie = True Then
                registratie = False
            Else
                registratie = True
            End If
        End With
    End Sub

    Private Sub Butregistratieuitstellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butregistratieuitstellen.Click
        Me.Close()
    End Sub

    Private Sub codeopvragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles codeopvragen.Click
        Dim IntResult As Integer
        IntResult = MsgBox("Zorg dat de bedrijfsnaam is ingevuld , Doorgaan", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton1)
        If IntResult = MsgBoxResult.No Then Exit Sub
        ' A case-insensitive match on "geregistreerd" catches the default demo name, so a code is
        ' requested only for a name the user typed.
        If InStr(1, txtBedrijfsnaam.Text, "geregistreerd", CompareMethod.Text) > 0 Then
            MsgBox("Bedrijfsnaam is niet ingevuld vul hier de naam in van je eigen bedrijf. en probeer het daarna opnieuw.  ", MsgBoxStyle.Critical)
            txtBedrijfsnaam.Focus()
        Else
            frmwebregistratie.ShowDialog()
        End If
    End Sub

    Private Sub butlink_Click()
        Shell("explorer http://www.jalvolor.example")
    End Sub

    Private Sub Butregistreren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butregistreren.Click
        Dim intresult As Integer
        If txtBedrijfsnaam.Text <> "Niet geregistreerd." Then
            If beveiliging.beveiligingcontrole(txtBedrijfsnaam.Text, programmacode, Val(txtregistratiecode.Text)) = False Then
                intresult = MsgBox("Toegangs code komt niet overeen met bedrijfsnaam.       Nog eens proberen", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton1 + MsgBoxStyle.YesNo)
                ' On Yes the user retries, and nothing is saved or closed.
                If intresult = MsgBoxResult.Yes Then Exit Sub
                ' From February on, a failed check resets the name to the demo text, which is then
                ' saved; in January the typed name is kept.
                If Month(Now) > 1 Then txtBedrijfsnaam.Text = "Niet geregistreerd ( Demo )."
                If Month(Now) > 1 Then MsgBox(" Registreer het plukscan programma", MsgBoxStyle.Exclamation)
                MsgBox("Vraag zo snel mogelijk een toegangscode aan zodat u veilig met plukscan kunt werken.")
                registratie = False
            Else
                MsgBox("Toegangs code is geldig,  Programma is  klaar voor gebruik .")
                registratie = True
            End If
        End If
        ' Both values are saved on every path that reaches here, valid or not, and the Load
        ' handler reads them again next time.
        SaveSetting("Plukscan", "instellingen", "bedrijfsnaam", txtBedrijfsnaam.Text)
        SaveSetting("Plukscan", "instellingen", "registratiecode", txtregistratiecode.Text)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.Jalvolor.example")
    End Sub

    Private Sub InstellingenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstellingenBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.InstellingenBindingSource.EndEdit()
        ' Writes the edited instellingen rows back to the database in insert, update, delete
        ' order.
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub
End Class
