Imports System.ComponentModel

''' <summary>
''' A grid combo cell that shows the list's text for the stored value and stores the value of the
''' chosen text, as the framework's own combo cell does. Mono's combo cell shows the stored code
''' and hands the chosen text itself to the row, which an Integer column refuses. Set it as the
''' CellTemplate of a combo column before the column gets its list.
''' </summary>
Public Class ComboValueCell
    Inherits DataGridViewComboBoxCell

    Private Function ListRow(Member As String, Value As Object) As DataRowView
        If IsNothing(DataSource) Or IsNothing(Value) Then Return Nothing
        For Each R As DataRowView In CType(ListBindingHelper.GetList(DataSource), IList)
            If Equals(R(Member), Value) Then Return R
        Next
        Return Nothing
    End Function

    Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As TypeConverter,
                                                   formattedValueTypeConverter As TypeConverter, context As DataGridViewDataErrorContexts) As Object
        Dim R As DataRowView = ListRow(ValueMember, value)
        If Not IsNothing(R) Then Return R(DisplayMember)
        Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
    End Function

    Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter,
                                                  valueTypeConverter As TypeConverter) As Object
        Dim R As DataRowView = ListRow(DisplayMember, formattedValue)
        If Not IsNothing(R) Then Return R(ValueMember)
        Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
    End Function
End Class
