''' <summary>
''' The grid of the program's tables: a DataGridView whose new row, on Mono, becomes a row of its list
''' as on Windows. Mono's own grid starts that row while it still counts it as its new row, so moving
''' to the next cell cancels it or commits it empty, which the table refuses; it starts one too when a
''' list it is bound to was just filled, so it never shows the filled rows; it shows a committed new
''' row twice; and its combo box cells neither show the DisplayMember of their value nor store the
''' ValueMember of the item chosen.
''' </summary>
Public Class gegevensraster
    Inherits DataGridView

    Private ReadOnly opMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    Private opnieuwOpbouwen As Boolean
    Private nieuweCel As New Point(-1, -1)

    ''' <summary>
    ''' A grid that does not show a value its rows need, such as the hidden teller of the scans, can
    ''' never complete a new row; on Mono it shows none, as a value set in that row would fail there.
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        Dim lijst As BindingSource = TryCast(DataSource, BindingSource)
        If Not opMono OrElse lijst Is Nothing OrElse Not TypeOf lijst.List Is DataView Then Return
        For Each kolom As DataColumn In CType(lijst.List, DataView).Table.Columns
            If Not kolom.AllowDBNull AndAlso Not Columns.Cast(Of DataGridViewColumn).Any(Function(k) k.Visible AndAlso k.DataPropertyName = kolom.ColumnName) Then AllowUserToAddRows = False
        Next
    End Sub

    Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
        Dim lijst As BindingSource = TryCast(DataSource, BindingSource)
        If Not opMono OrElse lijst Is Nothing Then
            MyBase.OnUserAddedRow(e)
        ElseIf lijst.Count = Rows.Count - 1 Then
            ' When the list holds rows the grid has not shown yet, the grid rebuilds its rows next.
            ' The cell moves to the started row once the grid has finished entering its new row.
            Dim kolom As Integer = Math.Max(CurrentCellAddress.X, 0)
            lijst.AddNew()
            nieuweCel = New Point(kolom, lijst.Count - 1)
            AddHandler Application.Idle, AddressOf Bijwerken
        End If
    End Sub

    Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
        MyBase.OnDataSourceChanged(e)
        Dim lijst As BindingSource = TryCast(DataSource, BindingSource)
        If opMono AndAlso lijst IsNot Nothing Then AddHandler lijst.ListChanged, AddressOf LijstGewijzigd
    End Sub

    ''' <summary>
    ''' A row added to the list that leaves the grid with more rows than the list has is a committed
    ''' new row shown twice: the grid builds its rows again from the list.
    ''' </summary>
    Private Sub LijstGewijzigd(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Rows.Count - 1 > CType(sender, BindingSource).Count Then
            opnieuwOpbouwen = True
            AddHandler Application.Idle, AddressOf Bijwerken
        End If
    End Sub

    ''' <summary>Builds the rows again where needed, then moves to a started row.</summary>
    Private Sub Bijwerken(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf Bijwerken
        If opnieuwOpbouwen Then
            opnieuwOpbouwen = False
            CType(DataSource, BindingSource).ResetBindings(False)
        End If
        If nieuweCel.Y >= 0 AndAlso nieuweCel.Y < Rows.Count Then CurrentCell = Rows(nieuweCel.Y).Cells(nieuweCel.X)
        nieuweCel = New Point(-1, -1)
    End Sub

    ''' <summary>
    ''' A new row that still misses a value it needs is not committed when the cell moves on, as
    ''' Windows starts no row before something is typed in it: the cell stays in it when it is to move
    ''' down, and the row is dropped when the cell moves up to the rows above. A row that its table
    ''' refuses otherwise, as one that repeats a key, keeps the cell, and the refusal goes to DataError.
    ''' </summary>
    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If WaardeGeweigerd() Then Return False
        Dim vorige As Point = CurrentCellAddress
        Dim rij As DataRowView = If(rowIndex <> vorige.Y, OnvolledigeNieuweRij(), Nothing)
        If rij IsNot Nothing Then
            If rowIndex > vorige.Y Then Return False
            rij.CancelEdit()
        End If
        Try
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        Catch ex As DataException
            OnDataError(False, New DataGridViewDataErrorEventArgs(ex, vorige.X, vorige.Y, DataGridViewDataErrorContexts.Commit))
            MyBase.SetCurrentCellAddressCore(vorige.X, vorige.Y, setAnchorCellAddress, False, False)
            Return False
        End Try
    End Function

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        If Not WaardeGeweigerd() Then MyBase.OnMouseDown(e)
    End Sub

    ''' <summary>
    ''' A new row that its table refuses is dropped when the grid loses the focus, after the value the
    ''' cell can't take; another one is committed. The control that gets the focus while the cell's
    ''' editor is hidden has, on Mono, none, so no key reaches it: it gets it once the move is done.
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        If opMono AndAlso IsCurrentCellInEditMode Then BeginInvoke(New MethodInvoker(AddressOf FocusDoorgeven))
        If WaardeGeweigerd() Then CancelEdit()
        Dim rij As DataRowView = NieuweRij()
        If rij IsNot Nothing AndAlso EndEdit(DataGridViewDataErrorContexts.LeaveControl) Then
            Try
                rij.EndEdit()
            Catch ex As DataException
                rij.CancelEdit()
            End Try
        End If
        MyBase.OnLeave(e)
    End Sub

    Private Sub FocusDoorgeven()
        Dim venster As Form = FindForm()
        If venster IsNot Nothing AndAlso venster Is Form.ActiveForm AndAlso venster.ActiveControl IsNot Nothing AndAlso Not venster.ActiveControl.ContainsFocus Then venster.ActiveControl.Focus()
    End Sub

    ''' <summary>
    ''' Whether the value typed in the cell, on Mono, is one it can't take. Mono's EndEdit then ends
    ''' the edit of the whole row too, which a new row that misses a value refuses with an exception;
    ''' here the value goes to DataError alone, as on Windows, and the cell stays in its edit, to be
    ''' corrected or left with Escape.
    ''' </summary>
    Private Function WaardeGeweigerd() As Boolean
        Return opMono AndAlso IsCurrentCellInEditMode AndAlso Not CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Function

    ''' <summary>
    ''' Escape outside an edit drops a new row, as on Windows, and the cell moves up to the row above.
    ''' Escape in an edit leaves the focus, on Mono, with the cell's hidden editor, where no key
    ''' reaches the grid: it goes to the grid.
    ''' </summary>
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        Dim rij As DataRowView = If(e.KeyData = Keys.Escape AndAlso Not IsCurrentCellInEditMode, NieuweRij(), Nothing)
        If rij IsNot Nothing Then
            rij.CancelEdit()
            CurrentCell = Rows(Math.Max(NewRowIndex - 1, 0)).Cells(CurrentCellAddress.X)
            Return True
        End If
        ProcessDataGridViewKey = MyBase.ProcessDataGridViewKey(e)
        If opMono AndAlso e.KeyData = Keys.Escape Then Focus()
    End Function

    ''' <summary>The current row, on Mono, when it is a new row of the list.</summary>
    Private Function NieuweRij() As DataRowView
        Dim huidig As Integer = CurrentCellAddress.Y
        If Not opMono OrElse huidig < 0 OrElse huidig >= Rows.Count Then Return Nothing
        Dim rij As DataRowView = TryCast(Rows(huidig).DataBoundItem, DataRowView)
        Return If(rij IsNot Nothing AndAlso rij.IsNew, rij, Nothing)
    End Function

    ''' <summary>The current row, on Mono, when it is a new row that misses a value it needs.</summary>
    Private Function OnvolledigeNieuweRij() As DataRowView
        Dim rij As DataRowView = NieuweRij()
        If rij Is Nothing OrElse Not EndEdit() Then Return Nothing
        For Each kolom As DataColumn In rij.Row.Table.Columns
            If Not kolom.AllowDBNull AndAlso IsDBNull(rij(kolom.ColumnName)) Then Return rij
        Next
        Return Nothing
    End Function

    Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
        Dim kolom As DataGridViewComboBoxColumn = Keuzekolom(e.ColumnIndex)
        If kolom IsNot Nothing Then
            Dim tekst As Object = Opzoeken(kolom, e.Value, kolom.ValueMember, kolom.DisplayMember)
            If tekst IsNot Nothing Then e.Value = tekst
        End If
        MyBase.OnCellFormatting(e)
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        Dim kolom As DataGridViewComboBoxColumn = Keuzekolom(e.ColumnIndex)
        If kolom IsNot Nothing AndAlso e.RowIndex >= 0 Then
            Dim cel As DataGridViewCell = Rows(e.RowIndex).Cells(e.ColumnIndex)
            Dim waarde As Object = Opzoeken(kolom, cel.Value, kolom.DisplayMember, kolom.ValueMember)
            If waarde IsNot Nothing Then cel.Value = waarde
        End If
        MyBase.OnCellValueChanged(e)
    End Sub

    Private Function Keuzekolom(ByVal index As Integer) As DataGridViewComboBoxColumn
        If Not opMono OrElse index < 0 Then Return Nothing
        Return TryCast(Columns(index), DataGridViewComboBoxColumn)
    End Function

    ''' <summary>The member naar of the item in the column's list whose member van holds waarde.</summary>
    Private Shared Function Opzoeken(ByVal kolom As DataGridViewComboBoxColumn, ByVal waarde As Object, ByVal van As String, ByVal naar As String) As Object
        For Each item As DataRowView In CType(kolom.DataSource, BindingSource)
            If Object.Equals(item(van), waarde) Then Return item(naar)
        Next
        Return Nothing
    End Function
End Class
