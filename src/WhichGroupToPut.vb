''' <summary>
''' Builds a choice list of Family_HRow groups in the shared AllLists.WhichGroupToPut table, each
''' row pairing a CFH key with display text, and always ends it with a row keyed 0. A caller fills
''' the list with InitMeByNC or InitMeByT1 before showing the form. Clicking a grid cell stores that
''' row's key in MyCFH and closes the form.
''' </summary>
Public Class WhichGroupToPut
    ''' <summary>
    ''' Starts at 0, the same key as the final row, so closing without a click leaves that value.
    ''' </summary>
    Public MyCFH% = 0
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub InitMeByNC(xHL() As CurDataSet.Family_HRow, NC$())
        AllLists.WhichGroupToPut.Clear()
        ' NC is indexed in step with xHL and must be at least as long.
        For i As Integer = 0 To UBound(xHL)
            AllLists.WhichGroupToPut.Rows.Add(xHL(i).CFH, "Выбрать группу наполняемостью " & NC(i))
        Next
        AllLists.WhichGroupToPut.Rows.Add(0, "ОТМЕНИТЬ ВВОД")
    End Sub
    Public Sub InitMeByT1(xHD() As CurDataSet.Family_HRow, ExFIO$(), SuggestNewGroup As Boolean)
        AllLists.WhichGroupToPut.Clear()
        For i As Integer = 0 To UBound(xHD)
            AllLists.WhichGroupToPut.Rows.Add(xHD(i).CFH, ExFIO(i))
        Next
        ' The caller sees -123456789 in MyCFH when this extra row is picked.
        If SuggestNewGroup Then AllLists.WhichGroupToPut.Rows.Add(-123456789, "Создать еще одну подгруппу")
        AllLists.WhichGroupToPut.Rows.Add(0, "ОТМЕНИТЬ ВВОД")
    End Sub
    Private Sub WhichGroupToPut_Load(sender As Object, e As EventArgs) Handles Me.Load
        DataGridView1.Columns("CFHDataGridViewTextBoxColumn").Visible = False
        DataGridView1.Columns("DisplyParamDataGridViewTextBoxColumn").Visible = True
        DataGridView1.Columns("DisplyParamDataGridViewTextBoxColumn").Width = DataGridView1.Width - 25
        DataGridView1.Columns("DisplyParamDataGridViewTextBoxColumn").HeaderText = "Покажите что нужно сделать"
        For Each w As DataGridViewRow In DataGridView1.Rows
            If w.IsNewRow Then Continue For
            ' Rows keyed 0 are highlighted.
            If w.Cells("CFHDataGridViewTextBoxColumn").Value = 0 Then
                With w.Cells("DisplyParamDataGridViewTextBoxColumn").Style
                    .BackColor = Color.Salmon : .SelectionBackColor = Color.DarkRed
                End With
            End If
        Next
        Me.Text = "Тут есть несколько вариантов дальнейшего развития событий..."
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks report index -1 and are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        MyCFH = DataGridView1.Rows(e.RowIndex).Cells("CFHDataGridViewTextBoxColumn").Value
        Me.Close()
    End Sub
End Class
