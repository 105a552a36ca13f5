''' <summary>
''' Builds a printable barcode sheet when the form loads. It reads one lookup table from the dataset
''' on the default frmkoppeltabelen instance and adds three new controls for each row: a code label,
''' a barcode picture and a description label. The caller picks the table through hulpvar before the
''' form loads: 1 for plots/departments, 2 for work types, 3 for crates. Entries are laid out in
''' columns of ten, 90 pixels apart, and the running count t decides when the layout jumps to the
''' next column. PrintForm1, set in the designer to print straight to the printer, prints the form
''' as laid out.
''' </summary>
Public Class Frmprinformbarcodeskoppeltabbelen

    ''' <summary>
    ''' Chooses the table shown. It is only read in the Load handler, so it must be set before the
    ''' form is first shown. Any value other than 1, 2 or 3 gives a sheet with no entries and a
    ''' title label with no text.
    ''' </summary>
    Public hulpvar As Integer
    ''' <summary>
    ''' Runs once when the form loads and creates every entry here, so changing hulpvar afterwards
    ''' does not redraw the sheet.
    ''' </summary>
    Private Sub Frmprinformbarcodeskoppeltabbelen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Number of rows placed so far, raised before each row is laid out; the column breaks test
        ' it for the exact values 10 and 20.
        Dim t As Integer = 0

        ' Used to position controls on the form.
        Dim xLoc As Integer = 1
        ' Top edge of the current entry's code label. Each entry takes a 90-pixel step, and every
        ' column restarts at 20.
        Dim yLoc As Integer = 20

        Select Case hulpvar

            Case 1
                Label1.Text = "Barcodes Perceel/afdeling"

                yLoc = 20

                ' Rows come from tabPerc_afd in the dataset held by the default instance of
                ' frmkoppeltabelen, so that form's tables need to be filled before this form is
                ' shown.
                For Each dr As DataRow In My.Forms.frmkoppeltabelen.PlukscanDataSet.tabPerc_afd
                    Dim percafd_naam As New Label
                    Dim percafd_id As New PictureBox
                    Dim percafd_omschr As New Label


                    ' The count is raised before the column checks below, so the tenth row is
                    ' still drawn in the first column and the eleventh starts the next one.
                    t = t + 1

                    percafd_naam.Visible = True
                    ' A Label defaults to 100 by 23 pixels. The 50-pixel offset therefore centres
                    ' the code over the 200-pixel barcode, and the barcode starts 23 pixels lower,
                    ' just under the label.
                    percafd_naam.Location = New Point(xLoc + 50, yLoc)
                    percafd_naam.TextAlign = ContentAlignment.MiddleCenter
                    Controls.Add(percafd_naam)
                    percafd_naam.Text = dr("Percafd_ID".ToString)


                    percafd_id.Visible = True
                    percafd_id.Location = New Point(xLoc, yLoc + 23)
                    ' Find and add the bitmap.
                    Select Case (dr("Percafd_ID".ToString))
                        ' Only the codes P01 to P30 have a barcode image. Any other code matches
                        ' no case and leaves the picture box empty, while its code and description
                        ' are still shown.
                        Case Is = "P01"
                            percafd_id.Image = My.Resources.Resourceplukscan.P01
                        Case Is = "P02"
                            percafd_id.Image = My.Resources.Resourceplukscan.P02
                        Case Is = "P03"
                            percafd_id.Image = My.Resources.Resourceplukscan.P03
                        Case Is = "P04"
                            percafd_id.Image = My.Resources.Resourceplukscan.P04
                        Case Is = "P05"
                            percafd_id.Image = My.Resources.Resourceplukscan.P05
                        Case Is = "P06"
                            percafd_id.Image = My.Resources.Resourceplukscan.P06
                        Case Is = "P07"
                            percafd_id.Image = My.Resources.Resourceplukscan.P07
                        Case Is = "P08"
                            percafd_id.Image = My.Resources.Resourceplukscan.P08
                        Case Is = "P09"
                            percafd_id.Image = My.Resources.Resourceplukscan.P09
                        Case Is = "P10"
                            percafd_id.Image = My.Resources.Resourceplukscan.P10
                        Case Is = "P11"
                            percafd_id.Image = My.Resources.Resourceplukscan.P11
                        Case Is = "P12"
                            percafd_id.Image = My.Resources.Resourceplukscan.P12
                        Case Is = "P13"
                            percafd_id.Image = My.Resources.Resourceplukscan.P13
                        Case Is = "P14"
                            percafd_id.Image = My.Resources.Resourceplukscan.P14
                        Case Is = "P15"
                            percafd_id.Image = My.Resources.Resourceplukscan.P15
                        Case Is = "P16"
                            percafd_id.Image = My.Resources.Resourceplukscan.P16
                        Case Is = "P17"
                            percafd_id.Image = My.Resources.Resourceplukscan.P17
                        Case Is = "P18"
                            percafd_id.Image = My.Resources.Resourceplukscan.P18
                        Case Is = "P19"
                            percafd_id.Image = My.Resources.Resourceplukscan.P19
                        Case Is = "P20"
                            percafd_id.Image = My.Resources.Resourceplukscan.P20
                        Case Is = "P21"
                            percafd_id.Image = My.Resources.Resourceplukscan.P21
                        Case Is = "P22"
                            percafd_id.Image = My.Resources.Resourceplukscan.P22
                        Case Is = "P23"
                            percafd_id.Image = My.Resources.Resourceplukscan.P23
                        Case Is = "P24"
                            percafd_id.Image = My.Resources.Resourceplukscan.P24
                        Case Is = "P25"
                            percafd_id.Image = My.Resources.Resourceplukscan.P25
                        Case Is = "P26"
                            percafd_id.Image = My.Resources.Resourceplukscan.P26
                        Case Is = "P27"
                            percafd_id.Image = My.Resources.Resourceplukscan.P27
                        Case Is = "P28"
                            percafd_id.Image = My.Resources.Resourceplukscan.P28
                        Case Is = "P29"
                            percafd_id.Image = My.Resources.Resourceplukscan.P29
                        Case Is = "P30"
                            percafd_id.Image = My.Resources.Resourceplukscan.P30
                    End Select


                    Controls.Add(percafd_id)
                    ' At 200 by 40 and placed at y+23, the barcode spans y+23 to y+63. The
                    ' description at y+60 then ends at y+83, inside the 90-pixel step to the next
                    ' entry.
                    percafd_id.Width = 200
                    percafd_id.Height = 40
                    percafd_omschr.Visible = True
                    percafd_omschr.Location = New Point(xLoc + 50, yLoc + 60)

                    percafd_omschr.TextAlign = ContentAlignment.MiddleCenter
                    Controls.Add(percafd_omschr)
                    'test of dr("omschrijving".ToString) is nul.
                    If dr.IsNull("omschrijving") Then
                        ' A null description yields an empty label instead of converting DBNull to
                        ' text.
                        percafd_omschr.Text = ""
                    Else
                        percafd_omschr.Text = dr("omschrijving".ToString)
                    End If

                    ' Example: rows 1 to 10 get tops 20, 110, ..., 830. After row 10 the step
                    ' gives 920, but the check below resets it to 20.
                    yLoc = yLoc + 90
                    ' After the 10th row the column moves right by 205 pixels, from x 1 to x 206,
                    ' which is 5 pixels more than the barcode width; rows 11 to 20 form the second
                    ' column.
                    If t = 10 Then
                        yLoc = 20


                        xLoc = xLoc + 205

                    End If
                    ' After the 20th row the column moves a further 415 pixels, from x 206 to x
                    ' 621, for rows 21 onward. There is no later break, so rows after 30 keep
                    ' stacking downward in that column.
                    If t = 20 Then
                        yLoc = 20


                        xLoc = xLoc + 415

                    End If
                Next
            ' Work types follow the plot pattern with two differences: the code and description
            ' labels are offset 55 pixels instead of 50, and the description is read from the
            ' column named "werk omschrijving", with a space.
            Case 2
                Label1.Text = "Barcodes Werk"

                yLoc = 20

                For Each dr As DataRow In My.Forms.frmkoppeltabelen.PlukscanDataSet.tabwerk
                    Dim Werk_naam As New Label
                    Dim Werk_id As New PictureBox
                    Dim Werk_omschr As New Label

                    t = t + 1

                    Werk_naam.Visible = True
                    Werk_naam.Location = New Point(xLoc + 55, yLoc)
                    Werk_naam.TextAlign = ContentAlignment.MiddleCenter
                    Controls.Add(Werk_naam)
                    ' The code is shown as read from the row, and the same value then selects the
                    ' barcode image below.
                    Werk_naam.Text = dr("Werk_ID".ToString)


                    Werk_id.Visible = True
                    Werk_id.Location = New Point(xLoc, yLoc + 23)
                    ' Find and add the bitmap.
                    Select Case (dr("Werk_ID".ToString))
                        ' Only W01 to W20 have images; other codes leave the picture box empty.
                        Case Is = "W01"
                            Werk_id.Image = My.Resources.Resourceplukscan.W01
                        Case Is = "W02"
                            Werk_id.Image = My.Resources.Resourceplukscan.W02
                        Case Is = "W03"
                            Werk_id.Image = My.Resources.Resourceplukscan.W03
                        Case Is = "W04"
                            Werk_id.Image = My.Resources.Resourceplukscan.W04
                        Case Is = "W05"
                            Werk_id.Image = My.Resources.Resourceplukscan.W05
                        Case Is = "W06"
                            Werk_id.Image = My.Resources.Resourceplukscan.W06
                        Case Is = "W07"
                            Werk_id.Image = My.Resources.Resourceplukscan.W07
                        Case Is = "W08"
                            Werk_id.Image = My.Resources.Resourceplukscan.W08
                        Case Is = "W09"
                            Werk_id.Image = My.Resources.Resourceplukscan.W09
                        Case Is = "W10"
                            Werk_id.Image = My.Resources.Resourceplukscan.W10
                        Case Is = "W11"
                            Werk_id.Image = My.Resources.Resourceplukscan.W11
                        Case Is = "W12"
                            Werk_id.Image = My.Resources.Resourceplukscan.W12
                        Case Is = "W13"
                            Werk_id.Image = My.Resources.Resourceplukscan.W13
                        Case Is = "W14"
                            Werk_id.Image = My.Resources.Resourceplukscan.W14
                        Case Is = "W15"
                            Werk_id.Image = My.Resources.Resourceplukscan.W15
                        Case Is = "W16"
                            Werk_id.Image = My.Resources.Resourceplukscan.W16
                        Case Is = "W17"
                            Werk_id.Image = My.Resources.Resourceplukscan.W17
                        Case Is = "W18"
                            Werk_id.Image = My.Resources.Resourceplukscan.W18
                        Case Is = "W19"
                            Werk_id.Image = My.Resources.Resourceplukscan.W19
                        Case Is = "W20"
                            Werk_id.Image = My.Resources.Resourceplukscan.W20
                    End Select


                    Controls.Add(Werk_id)
                    Werk_id.Width = 200
                    Werk_id.Height = 40
                    Werk_omschr.Visible = True
                    Werk_omschr.Location = New Point(xLoc + 55, yLoc + 62)
                    Werk_omschr.TextAlign = ContentAlignment.MiddleCenter
                    Controls.Add(Werk_omschr)
                    'test of dr("Werk omschrijving".ToString) is nul.

                    If dr.IsNull("werk omschrijving") Then
                        Werk_omschr.Visible = True
                        Werk_omschr.Text = ""
                    Else
                        ' As on the plot sheet, a null description leaves the label empty, and any
                        ' other value is shown as read.
                        Werk_omschr.Text = dr("werk omschrijving".ToString)
                    End If
                    yLoc = yLoc + 90
                    ' Unlike the plot sheet, the column change sets an absolute x of 400, and
                    ' there is only one break. Rows from 21 on therefore continue down the second
                    ' column below row 20.
                    If t = 10 Then
                        yLoc = 20
                        xLoc = 400

                    End If


                Next
            ' Crates use the same layout as work types, except that the first column starts at x 5
            ' instead of 1 and the description comes from "omschrijving".
            Case 3
                Label1.Text = " Barcodes Fust"
                yLoc = 20
                xLoc = 5
                ' Rows come from tabfust on the same frmkoppeltabelen dataset, so that table must
                ' already be filled.
                For Each dr As DataRow In My.Forms.frmkoppeltabelen.PlukscanDataSet.tabfust
                    Dim Fust_naam As New Label
                    Dim Fust_id As New PictureBox
                    Dim Fust_omschr As New Label

                    t = t + 1

                    Fust_naam.Visible = True
                    Fust_naam.Location = New Point(xLoc + 50, yLoc)
                    Fust_naam.TextAlign = ContentAlignment.MiddleCenter
                    Controls.Add(Fust_naam)
                    Fust_naam.Text = dr("Fust_ID".ToString)


                    Fust_id.Visible = True
                    Fust_id.Location = New Point(xLoc, yLoc + 23)
                    ' Find and add the bitmap.
                    Select Case (dr("Fust_ID".ToString))
                        ' Only F01 to F20 have an image; any other code leaves the picture box
                        ' blank.
                        Case Is = "F01"
                            Fust_id.Image = My.Resources.Resourceplukscan.F01
                        Case Is = "F02"
                            Fust_id.Image = My.Resources.Resourceplukscan.F02
                        Case Is = "F03"
                            Fust_id.Image = My.Resources.Resourceplukscan.F03
                        Case Is = "F04"
                            Fust_id.Image = My.Resources.Resourceplukscan.F04
                        Case Is = "F05"
                            Fust_id.Image = My.Resources.Resourceplukscan.F05
                        Case Is = "F06"
                            Fust_id.Image = My.Resources.Resourceplukscan.F06
                        Case Is = "F07"
                            Fust_id.Image = My.Resources.Resourceplukscan.F07
                        Case Is = "F08"
                            Fust_id.Image = My.Resources.Resourceplukscan.F08
                        Case Is = "F09"
                            Fust_id.Image = My.Resources.Resourceplukscan.F09
                        Case Is = "F10"
                            Fust_id.Image = My.Resources.Resourceplukscan.F10
                        Case Is = "F11"
                            Fust_id.Image = My.Resources.Resourceplukscan.F11
                        Case Is = "F12"
                            Fust_id.Image = My.Resources.Resourceplukscan.F12
                        Case Is = "F13"
                            Fust_id.Image = My.Resources.Resourceplukscan.F13
                        Case Is = "F14"
                            Fust_id.Image = My.Resources.Resourceplukscan.F14
                        Case Is = "F15"
                            Fust_id.Image = My.Resources.Resourceplukscan.F15
                        Case Is = "F16"
                            Fust_id.Image = My.Resources.Resourceplukscan.F16
                        Case Is = "F17"
                            Fust_id.Image = My.Resources.Resourceplukscan.F17
                        Case Is = "F18"
                            Fust_id.Image = My.Resources.Resourceplukscan.F18
                        Case Is = "F19"
                            Fust_id.Image = My.Resources.Resourceplukscan.F19
                        Case Is = "F20"
                            Fust_id.Image = My.Resources.Resourceplukscan.F20
                    End Select


                    Controls.Add(Fust_id)
                    Fust_id.Width = 200
                    Fust_id.Height = 40
                    Fust_omschr.Visible = True
                    Fust_omschr.Location = New Point(xLoc + 50, yLoc + 62)
                    Fust_omschr.TextAlign = ContentAlignment.MiddleCenter
                    Controls.Add(Fust_omschr)
                    'test of dr("omschrijving".ToString) is nul.
                    If dr.IsNull("omschrijving") Then
                        Fust_omschr.Text = ""
                    Else
                        Fust_omschr.Text = dr("omschrijving".ToString)
                    End If

                    yLoc = yLoc + 90
                    ' As for work types, row 10 ends the first column, and every later row goes
                    ' into the column at x 400.
                    If t = 10 Then
                        yLoc = 20

                        xLoc = 400

                    End If
                Next
        End Select


    End Sub



    ''' <summary>
    ''' Prints the form as currently laid out, including all controls added at load, through
    ''' PrintForm1, which the designer sets to PrintToPrinter with stored printer settings.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrintForm1.Print()
    End Sub
End Class
