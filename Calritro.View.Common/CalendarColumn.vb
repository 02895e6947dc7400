''' <summary>
''' DataGridView column that builds its cells from a CalendarCell template, either default or made
''' with a format string. The template setter accepts Nothing but throws InvalidCastException for a
''' value failing its CalendarCell type check.
''' </summary>
Public Class CalendarColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New CalendarCell())
    End Sub

    Public Sub New(Format As String)
        MyBase.New(New CalendarCell(Format))
    End Sub

    Public Overrides Property CellTemplate() As System.Windows.Forms.DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(value As System.Windows.Forms.DataGridViewCell)
            If value IsNot Nothing AndAlso value.GetType.IsAssignableFrom(GetType(CalendarCell)) = False Then
                Throw New InvalidCastException("Must be a CalendarCell")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property


End Class
