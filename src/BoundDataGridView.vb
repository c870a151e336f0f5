Imports System.ComponentModel

''' <summary>
''' A DataGridView bound through a BindingSource whose new row works under Mono as it does in the
''' framework. Mono's grid, when the new row is entered, asks the list for a new item twice (the
''' first is committed empty, or refused by a column that takes no nulls), and when a new item is
''' committed it adds an empty unbound row for it. Here the new item is added once and the grid
''' moves onto it; the empty row is dropped; a row that can't be committed when the user leaves it
''' goes to DataError. Elsewhere it is the plain DataGridView.
''' </summary>
Public Class BoundDataGridView
    Inherits DataGridView

    Private Shared ReadOnly OnMono As Boolean = Not IsNothing(Type.GetType("Mono.Runtime"))
    Private WithEvents Source As BindingSource
    Private Adding As Boolean

    Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
        Source = TryCast(DataSource, BindingSource)
        MyBase.OnDataSourceChanged(e)
    End Sub

    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        If Not OnMono OrElse IsNothing(Source) Then
            MyBase.OnUserAddedRow(e)
            Exit Sub
        End If
        Dim Col As Integer = CurrentCell.ColumnIndex
        Adding = True
        Source.AddNew()
        Adding = False
        CurrentCell = Rows(Rows.Count - 2).Cells(Col)
    End Sub

    Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs) Handles Source.ListChanged
        If Not OnMono Or Adding Or e.ListChangedType <> ListChangedType.ItemAdded Then Exit Sub
        For Each R As DataGridViewRow In Rows.Cast(Of DataGridViewRow).Where(Function(X) Not X.IsNewRow AndAlso IsNothing(X.DataBoundItem)).ToArray
            Rows.Remove(R)
        Next
    End Sub

    Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean,
                                                           validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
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
