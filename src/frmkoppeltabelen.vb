''' <summary>
''' Lets staff edit three lookup tables that share one typed DataSet, save them to the database, and
''' show or print barcode sheets. Load fills all three tables. Every save path calls Validate and
''' EndEdit before TableAdapterManager.UpdateAll, so the focused cell and the current row reach the
''' DataSet before the database write. The three barcode buttons save first, then set hulpvar on the
''' default instance of Frmprinformbarcodeskoppeltabbelen, show and repaint it, and print it with
''' PrintForm1 after a yes/no prompt.
''' </summary>
Public Class frmkoppeltabelen

    Private Sub TabPerc_afdBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPerc_afdBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub

    Private Sub frmkoppeltabelen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter has ClearBeforeFill set, so a refill replaces the table's rows instead of
        ' appending to them.
        Me.TabfustTableAdapter.Fill(Me.PlukscanDataSet.tabfust)
        Me.TabwerkTableAdapter.Fill(Me.PlukscanDataSet.tabwerk)
        Me.TabPerc_afdTableAdapter.Fill(Me.PlukscanDataSet.tabPerc_afd)
    End Sub

    Private Sub Butafsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butafsluiten.Click

        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        ' If UpdateAll throws, Close is never reached and the form stays open with its edits.
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Me.Close()
    End Sub

    Private Sub butbarcodesmederwerkersafdrukken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butbarcodesmederwerkersafdrukken.Click
        ' The report opens non-modally in the default frmafdrukform instance, and this button does
        ' not save the grids first.
        Dim report As New rptbarcodesplukkers
        frmafdrukform.CrystalReportViewer1.ReportSource = report
        frmafdrukform.Show()
    End Sub

    Private Sub Butbarcodeafdrukkenkoppeltabellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butbarcodeafdrukkenkoppeltabellen.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

        ' Each barcode button sets a different hulpvar before Show: 1 here, 2 for the work button
        ' and 3 for the crate button.
        Frmprinformbarcodeskoppeltabbelen.hulpvar = 1
        Frmprinformbarcodeskoppeltabbelen.Show()
        ' Refresh repaints the sheet at once, before MsgBox blocks, so the sheet is visible on
        ' screen while the prompt waits.
        Frmprinformbarcodeskoppeltabbelen.Refresh()
        Dim antw As Integer

        antw = MsgBox("Barcode vel afdrukken  ? ", MsgBoxStyle.YesNo)
        If antw = MsgBoxResult.Yes Then
            Frmprinformbarcodeskoppeltabbelen.PrintForm1.Print()

        End If
        Frmprinformbarcodeskoppeltabbelen.Close()
    End Sub

    Private Sub Butbarcodesafdrukkenwerkfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butbarcodesafdrukkenwerkfust.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Frmprinformbarcodeskoppeltabbelen.hulpvar = 2
        Frmprinformbarcodeskoppeltabbelen.Show()
        Frmprinformbarcodeskoppeltabbelen.Refresh()
        Dim antw As Integer
        antw = MsgBox("Barcode vel afdrukken  ? ", MsgBoxStyle.YesNo)
        If antw = MsgBoxResult.Yes Then
            Frmprinformbarcodeskoppeltabbelen.PrintForm1.Print()
            Frmprinformbarcodeskoppeltabbelen.Close()
        End If

        Frmprinformbarcodeskoppeltabbelen.Close()
    End Sub

    Private Sub Barcodesafdrukkenfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Barcodesafdrukkenfust.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Frmprinformbarcodeskoppeltabbelen.hulpvar = 3
        Frmprinformbarcodeskoppeltabbelen.Show()
        Frmprinformbarcodeskoppeltabbelen.Refresh()
        Dim antw As Integer
        antw = MsgBox("Barcode vel afdrukken  ? ", MsgBoxStyle.YesNo)
        If antw = MsgBoxResult.Yes Then
            ' On No the sheet form is left open, because only the Yes path closes it here.
            Frmprinformbarcodeskoppeltabbelen.PrintForm1.Print()
            Frmprinformbarcodeskoppeltabbelen.Close()
        End If

    End Sub
End Class
