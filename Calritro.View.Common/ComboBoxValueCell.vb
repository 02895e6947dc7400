Imports System.ComponentModel

''' <summary>
''' Combo box cell of a grid whose value is the ValueMember of the item picked and whose text is
''' that item's DisplayMember, as .NET's own cell keeps them; Mono's keeps and shows the text.
''' </summary>
Public Class ComboBoxValueCell
    Inherits DataGridViewComboBoxCell

    ''' <summary>The member toMember of the item of the list whose member fromMember reads as value; Nothing if none does.</summary>
    Private Function Lookup(ByVal fromMember As String, ByVal toMember As String, ByVal value As Object) As Object
        For Each item As Object In ListBindingHelper.GetList(DataSource)
            Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
            If properties(fromMember).GetValue(item) & "" = value & "" Then Return properties(toMember).GetValue(item)
        Next
        Return Nothing
    End Function

    ''' <summary>The picked item's value; with no item picked, the cell style's value for no data.</summary>
    Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
        If DataSource Is Nothing OrElse String.IsNullOrEmpty(ValueMember) Then Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        Return If(Lookup(DisplayMember, ValueMember, formattedValue), cellStyle.DataSourceNullValue)
    End Function

    Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
        Dim text As Object = MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        If DataSource Is Nothing OrElse String.IsNullOrEmpty(ValueMember) Then Return text
        Return If(Lookup(ValueMember, DisplayMember, value), text)
    End Function

    ''' <summary>The combo box shows the cell's item, or none when the cell has no value.</summary>
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        ' Mono's combo box may have taken the binding context of a grid not bound yet, which ends the edit.
        Dim combo As ComboBox = DataGridView.EditingControl
        If combo IsNot Nothing Then combo.SelectedIndex = combo.FindStringExact(initialFormattedValue & "")
    End Sub

End Class
