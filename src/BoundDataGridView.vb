Imports System.ComponentModel

''' <summary>
''' A DataGridView that works under Mono as it does in the framework; elsewhere it is the plain
''' DataGridView. Mono's own grid raises no RowHeaderMouseClick. Bound through a BindingSource, when
''' its new row is entered it asks the list for a new item twice and commits the first one empty (or
''' fails on a column that takes no nulls), and it gives each committed new item an extra empty row.
''' Here the item is added once and the grid moves onto it; a new row left untouched is dropped; the
''' extra row is removed; a row that can't be committed when the user leaves it goes to DataError.
''' </summary>
Public Class BoundDataGridView
    Inherits DataGridView

    Private Shared ReadOnly OnMono As Boolean = Not IsNothing(Type.GetType("Mono.Runtime"))
    Private WithEvents Source As BindingSource
    ' The item added for the new row until it is committed, and whether the user has put a value in it.
    Private Pending As DataRowView
    Private Touched As Boolean
    Private Tip As ToolTip

    Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
        Source = TryCast(DataSource, BindingSource)
        MyBase.OnDataSourceChanged(e)
    End Sub

    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        If Not OnMono Then Exit Sub
        Dim Hit As HitTestInfo = HitTest(e.X, e.Y)
        If Hit.Type = DataGridViewHitTestType.RowHeader Then OnRowHeaderMouseClick(New DataGridViewCellMouseEventArgs(-1, Hit.RowIndex, e.X, e.Y, e))
    End Sub

    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        If Not OnMono OrElse IsNothing(Source) Then
            MyBase.OnUserAddedRow(e)
            Exit Sub
        End If
        Dim Col As Integer = CurrentCell.ColumnIndex
        Dim Item As DataRowView = Source.AddNew()
        CurrentCell = Rows(Rows.Count - 2).Cells(Col)
        Pending = Item
        Touched = False
    End Sub

    ''' <summary>
    ''' Mono hands a committed value to the bound row at once: in a list sorted on that column the row
    ''' moves during the commit, and the grid writes the text again into the row that now stands at
    ''' its index. As in the framework, the row is held in edit until it is left, so it moves once.
    ''' </summary>
    Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
        MyBase.OnCellBeginEdit(e)
        If OnMono AndAlso Not e.Cancel AndAlso Not IsNothing(Source) Then TryCast(Rows(e.RowIndex).DataBoundItem, DataRowView)?.BeginEdit()
    End Sub

    ''' <summary>
    ''' An emptied cell gives the bound row DBNull, as in the framework (Mono hands it ""), so a
    ''' column that takes no nulls refuses the row when it is committed.
    ''' </summary>
    Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
        If Not IsNothing(Pending) Then Touched = True
        If OnMono AndAlso IsCurrentCellInEditMode AndAlso Equals(CurrentCell.Value, "") AndAlso Not IsNothing(Source) Then CurrentCell.Value = DBNull.Value
        MyBase.OnCellValueChanged(e)
    End Sub

    ''' <summary>
    ''' A new row the user left without putting anything in it is dropped, as the framework does,
    ''' instead of being committed empty.
    ''' </summary>
    Private Sub DropUntouched()
        Dim P As DataRowView = Pending
        Pending = Nothing
        If IsNothing(P) OrElse Touched OrElse IsCurrentCellInEditMode OrElse Not P.IsNew Then Exit Sub
        MyBase.SetCurrentCellAddressCore(-1, -1, True, False, False)
        P.CancelEdit()
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        If OnMono Then DropUntouched()
        MyBase.OnLeave(e)
    End Sub

    ''' <summary>
    ''' Mono's grid never shows a cell's ToolTipText (and its ShowCellToolTips starts False): here the
    ''' grid's own tooltip shows it while the mouse is on the cell; ShowAlways, since under Xvfb with no
    ''' window manager no form counts as active.
    ''' </summary>
    Protected Overrides Sub OnCellMouseEnter(e As DataGridViewCellEventArgs)
        MyBase.OnCellMouseEnter(e)
        If Not OnMono OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If IsNothing(Tip) Then Tip = New ToolTip With {.ShowAlways = True}
        Tip.SetToolTip(Me, Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText)
    End Sub

    Protected Overrides Sub OnCellMouseLeave(e As DataGridViewCellEventArgs)
        MyBase.OnCellMouseLeave(e)
        Tip?.SetToolTip(Me, "")
    End Sub

    Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs) Handles Source.ListChanged
        If Not OnMono Or e.ListChangedType <> ListChangedType.ItemAdded Then Exit Sub
        Pending = Nothing
        For Each R As DataGridViewRow In Rows.Cast(Of DataGridViewRow).Where(Function(X) Not X.IsNewRow AndAlso IsNothing(X.DataBoundItem)).ToArray
            Rows.Remove(R)
        Next
    End Sub

    Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean,
                                                           validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
        ' The new item's row is the last before the new row.
        If OnMono AndAlso Not IsNothing(Pending) AndAlso rowIndex <> Rows.Count - 2 Then
            Dim Before As Integer = Rows.Count
            DropUntouched()
            If Rows.Count < Before And rowIndex > Before - 2 Then rowIndex -= 1
        End If
        Try
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        Catch ex As Exception When OnMono
            OnDataError(True, New DataGridViewDataErrorEventArgs(ex, columnIndex, rowIndex, DataGridViewDataErrorContexts.Commit))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' After a committed row moves in a sorted list, Mono looks for the entered cell in a row that
    ''' has none yet; the cell is entered anyway.
    ''' </summary>
    Protected Overrides Sub OnCellEnter(e As DataGridViewCellEventArgs)
        Try
            MyBase.OnCellEnter(e)
        Catch ex As ArgumentOutOfRangeException When OnMono
        End Try
    End Sub
End Class
