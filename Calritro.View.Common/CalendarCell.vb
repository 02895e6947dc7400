''' <summary>
''' Grid cell of CalendarColumn: shows a date in the cell style's format and edits it with a date
''' picker.
''' </summary>
Public Class CalendarCell
    Inherits DataGridViewTextBoxCell

    ''' <summary>
    ''' With no format of its own, the cell relies on the style passed to InitializeEditingControl,
    ''' which picks the picker's short date format when that style has no format either.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal format As String)
        MyBase.New()
        ' This stores the pattern on the cell's own style, and InitializeEditingControl later
        ' switches the picker to Custom with it; for example, "dd/MM/yyyy" shows 05/03/2024.
        Me.Style.Format = format
    End Sub

    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        ' Mono's text box cell puts its own text box in place of the grid's editing control (the date
        ' picker, which it disposes); Mono's grid has placed the picker already.
        If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        ' The cast depends on the grid having created the type named by EditType; any other
        ' editing control makes CType throw.
        Dim picker As CalendarEditingControl = CType(DataGridView.EditingControl, CalendarEditingControl)
        ' An empty or missing format gives Short, while any other string is used verbatim as the
        ' picker's custom pattern.
        If String.IsNullOrEmpty(dataGridViewCellStyle.Format) Then
            picker.Format = DateTimePickerFormat.Short
        Else
            picker.Format = DateTimePickerFormat.Custom
            picker.CustomFormat = dataGridViewCellStyle.Format
        End If
        ' Nothing, DBNull or an unparsable value such as "n/a" opens the picker on today.
        ' Assigning a different date runs OnValueChanged, which sets valueIsChanged, so opening an
        ' empty cell can leave it flagged as changed.
        If Me.Value Is Nothing OrElse IsDBNull(Me.Value) OrElse Not IsDate(Me.Value) Then
            picker.Value = Date.Today
        Else
            ' A string value is converted by CDate with the current culture, so "03/05/2024" reads
            ' as March or May depending on the machine.
            picker.Value = CDate(Me.Value)
        End If
    End Sub

    Public Overrides ReadOnly Property EditType() As Type
        Get
            ' The grid creates an editing control of this type, which is what lets the cast in
            ' InitializeEditingControl succeed.
            Return GetType(CalendarEditingControl)
        End Get
    End Property

    Public Overrides ReadOnly Property ValueType() As Type
        Get
            ' Committed values are converted to Date, not left as text.
            Return GetType(Date)
        End Get
    End Property

    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            ' A new row starts with today's date rather than Nothing, so its editor opens on today
            ' without taking the empty-value branch.
            Return Date.Today
        End Get
    End Property

End Class

''' <summary>
''' Date picker that the grid places over a CalendarCell while it is edited.
''' </summary>
Friend Class CalendarEditingControl
    Inherits DateTimePicker
    Implements IDataGridViewEditingControl

    ''' <summary>
    ''' This is the grid that hosts the control. It stays Nothing until the grid assigns
    ''' EditingControlDataGridView, and OnValueChanged checks for that.
    ''' </summary>
    Private grid As DataGridView
    ''' <summary>
    ''' Set by OnValueChanged and reset by the grid through EditingControlValueChanged.
    ''' </summary>
    Private valueIsChanged As Boolean
    Private rowIndexNum As Integer

    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            ' The getter returns a short date in the current culture and ignores the cell's custom
            ' format, so a dd-MMM pattern still hands back something like 05/03/2024.
            Return Me.Value.ToShortDateString()
        End Get
        Set(ByVal value As Object)
            ' The setter accepts only strings and ignores anything else. Date.Parse throws
            ' FormatException on text it cannot read.
            If TypeOf value Is String Then Me.Value = Date.Parse(CStr(value))
        End Set
    End Property

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return EditingControlFormattedValue
    End Function

    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Me.Font = dataGridViewCellStyle.Font
        Me.CalendarForeColor = dataGridViewCellStyle.ForeColor
        Me.CalendarMonthBackground = dataGridViewCellStyle.BackColor
    End Sub

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return rowIndexNum
        End Get
        Set(ByVal value As Integer)
            rowIndexNum = value
        End Set
    End Property

    Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        ' Masking with Keys.KeyCode strips Shift, Ctrl and Alt, so Shift+Left is treated as Left.
        Select Case key And Keys.KeyCode
            Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, Keys.Home, Keys.End, Keys.PageDown, Keys.PageUp
                ' Arrow, Home, End and page keys stay with the picker for moving between date
                ' parts and changing them.
                Return True
            Case Else
                ' Any other key goes to the picker only when the grid does not want it.
                Return Not dataGridViewWantsInputKey
        End Select
    End Function

    ''' <summary>
    ''' Empty because a date picker has no text selection to prepare.
    ''' </summary>
    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
    End Sub

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            ' A date change never resizes the cell, so the grid does not need to move the control.
            Return False
        End Get
    End Property

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return grid
        End Get
        Set(ByVal value As DataGridView)
            grid = value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return valueIsChanged
        End Get
        Set(ByVal value As Boolean)
            valueIsChanged = value
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            ' The grid's editing panel uses the picker's own cursor.
            Return MyBase.Cursor
        End Get
    End Property

    Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
        ' Tells the grid the cell is dirty so the new date is committed.
        valueIsChanged = True
        ' Before the grid is attached, only the flag is set and nothing is marked dirty.
        If grid IsNot Nothing Then grid.NotifyCurrentCellDirty(True)
        MyBase.OnValueChanged(eventargs)
    End Sub

End Class
