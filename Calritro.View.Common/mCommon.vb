Imports System.IO
Imports System.Reflection

''' <summary>
''' Helpers shared by the screens: translation of captions, grid columns and styling, conversions
''' between business objects and data sets, user rights and the flags of the progress screen.
''' </summary>
Public Module mCommon

#Region "Progress screen"
    Public gsProgressMessage As String = ""
    Public gbAbortPregressThread As Boolean
    Public gbShowWelsaNoLog As Boolean
#End Region

    Public sVATText As String = "VAT"

    ''' <summary>
    ''' Translated texts of the application (Calritro.View.Resources), read in the UI culture.
    ''' </summary>
    Public resourceManager As System.Resources.ResourceManager = Global.My.Resources.MyResources.ResourceManager

    Public Enum GridColumnType
        TextBox = 0
        Text = TextBox
        gcTextBox = TextBox
        ColumnTypeText = TextBox
        CheckBox = 1
        gcCheckBox = CheckBox
        dgvCheckBoxColumn = CheckBox
        ComboBox = 2
        Combo = ComboBox
        gcComboBox = ComboBox
        ComboBox_as_Text = 3
        gcDateTimePicker = 4
        ColumnTypebutton = 5
        QuickLinkImageIcon = 6
    End Enum

    Public Enum Jobs
        SENDSTOCKTAKEREQUEST = 1
        SENDNETWORKCHANGEREQUEST = 2
    End Enum

#Region "Translation"

    ''' <summary>
    ''' Returns the text in the user's language when translation is on. The resource key is the
    ''' prefix followed by the text in lower case, with spaces as underscores and other signs left
    ''' out, cut to 100 characters; a text without a translation comes back unchanged.
    ''' </summary>
    Public Function TranslateText(ByVal text As String, Optional ByVal prefix As String = "") As String
        If Not cSession.bUseLanguageTranslation OrElse resourceManager Is Nothing OrElse String.IsNullOrEmpty(text) Then Return text
        Dim key As String = prefix & System.Text.RegularExpressions.Regex.Replace(text.ToLower(), "[^a-z0-9_ ]", "").Trim().Replace(" ", "_")
        If key.Length > 100 Then key = key.Substring(0, 100)
        Try
            Dim translated As String = resourceManager.GetString(key)
            If String.IsNullOrEmpty(translated) Then Return text
            Return translated
        Catch ex As System.Resources.MissingManifestResourceException
            Return text
        End Try
    End Function

#End Region

#Region "Grids"

    ''' <summary>
    ''' Makes a grid column of the given kind bound to a data property. A width of 0 hides it.
    ''' </summary>
    Public Function AddDataGridViewColumn(ByVal colHeaderText As String, ByVal colDataPropertyName As String,
                                          Optional ByVal colWidth As Integer = 100,
                                          Optional ByVal colAlignment As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft,
                                          Optional ByVal colReadOnly As Boolean = False,
                                          Optional ByVal colType As GridColumnType = GridColumnType.TextBox,
                                          Optional ByVal colFormat As String = "",
                                          Optional ByVal colNullValue As Object = Nothing,
                                          Optional ByVal colDataSource As Object = Nothing,
                                          Optional ByVal colDisplayMember As String = "",
                                          Optional ByVal colValueMember As String = "",
                                          Optional ByVal colSortMode As DataGridViewColumnSortMode = DataGridViewColumnSortMode.Automatic,
                                          Optional ByVal colMaxLength As Integer = 0,
                                          Optional ByVal colTag As Object = Nothing,
                                          Optional ByVal colFrozen As Boolean = False,
                                          Optional ByVal colDisplayIndex As Integer = -1,
                                          Optional ByVal colVisible As Boolean = True,
                                          Optional ByVal colDividerWidth As Integer = 0,
                                          Optional ByVal colToolTipText As String = Nothing,
                                          Optional ByVal colUseColumnTextForButtonValue As Boolean = False) As DataGridViewColumn
        Dim column As DataGridViewColumn

        Select Case colType
            Case GridColumnType.CheckBox
                column = New DataGridViewCheckBoxColumn()
            Case GridColumnType.ComboBox, GridColumnType.ComboBox_as_Text
                Dim combo As New DataGridViewComboBoxColumn() With {.CellTemplate = New ComboBoxValueCell()}
                If colDataSource IsNot Nothing Then
                    combo.DataSource = colDataSource
                    combo.DisplayMember = colDisplayMember
                    combo.ValueMember = colValueMember
                End If
                If colType = GridColumnType.ComboBox_as_Text Then combo.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                column = combo
            Case GridColumnType.gcDateTimePicker
                column = If(String.IsNullOrEmpty(colFormat), New CalendarColumn(), New CalendarColumn(colFormat))
            Case GridColumnType.ColumnTypebutton
                Dim button As New DataGridViewButtonColumn()
                button.Text = colHeaderText
                button.UseColumnTextForButtonValue = colUseColumnTextForButtonValue
                column = button
            Case GridColumnType.QuickLinkImageIcon
                column = New DataGridViewImageColumn()
            Case Else
                Dim textColumn As New DataGridViewTextBoxColumn()
                If colMaxLength > 0 Then textColumn.MaxInputLength = colMaxLength
                column = textColumn
        End Select

        column.Name = If(String.IsNullOrEmpty(colDataPropertyName), colHeaderText, colDataPropertyName)
        column.HeaderText = colHeaderText
        column.DataPropertyName = colDataPropertyName
        column.ReadOnly = colReadOnly
        column.SortMode = colSortMode
        column.DefaultCellStyle.Alignment = colAlignment
        If Not String.IsNullOrEmpty(colFormat) Then column.DefaultCellStyle.Format = colFormat
        If colNullValue IsNot Nothing Then column.DefaultCellStyle.NullValue = colNullValue
        If colWidth > 0 Then column.Width = colWidth
        column.Visible = colVisible AndAlso colWidth > 0
        column.Frozen = colFrozen
        If colDisplayIndex >= 0 Then column.DisplayIndex = colDisplayIndex
        column.DividerWidth = colDividerWidth
        column.Tag = colTag
        If colToolTipText IsNot Nothing Then column.ToolTipText = colToolTipText
        Return column
    End Function

    ''' <summary>
    ''' The form that gives whether the column is hidden and whether it is read-only in the places of
    ''' read-only and the kind; the column is a text column.
    ''' </summary>
    Public Function AddDataGridViewColumn(ByVal colHeaderText As String, ByVal colDataPropertyName As String, ByVal colWidth As Integer,
                                          ByVal colAlignment As DataGridViewContentAlignment, ByVal colHidden As Boolean, ByVal colReadOnly As Boolean,
                                          Optional ByVal colFormat As String = "",
                                          Optional ByVal colNullValue As Object = Nothing,
                                          Optional ByVal colDataSource As Object = Nothing,
                                          Optional ByVal colDisplayMember As String = "",
                                          Optional ByVal colValueMember As String = "",
                                          Optional ByVal colSortMode As DataGridViewColumnSortMode = DataGridViewColumnSortMode.Automatic) As DataGridViewColumn
        Return AddDataGridViewColumn(colHeaderText, colDataPropertyName, colWidth, colAlignment, colReadOnly, GridColumnType.TextBox, colFormat,
                                     colNullValue, colDataSource, colDisplayMember, colValueMember, colSortMode, colVisible:=Not colHidden)
    End Function

    ''' <summary>
    ''' Gives a grid and the columns it has the application's look.
    ''' </summary>
    Public Sub GridStyling(ByVal dgv As DataGridView)
        dgv.BackgroundColor = Color.White
        dgv.BorderStyle = BorderStyle.FixedSingle
        dgv.EnableHeadersVisualStyles = False
        dgv.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(127, 157, 185)
        dgv.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        dgv.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 8.0!, FontStyle.Bold)
        dgv.DefaultCellStyle.Font = New Font("Tahoma", 8.0!, FontStyle.Regular)
        dgv.DefaultCellStyle.SelectionBackColor = Color.FromArgb(49, 106, 197)
        dgv.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(240, 244, 248)
        For Each column As DataGridViewColumn In dgv.Columns
            column.HeaderCell.Style.Alignment = column.DefaultCellStyle.Alignment
        Next
        ' Under Mono a grid bound to a table adds the row a user starts in its new row through the list's AddNew, then
        ' loses it, adds it twice or ends the program (OnUserAddedRow): there the new row becomes a row of the table as
        ' the user enters it. And Mono's form makes its binding context when first asked, binding its grids again, which
        ' would end the edit of the combo box cell that asks first: the grid asks here.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Dim context As BindingContext = dgv.BindingContext
            RemoveHandler dgv.CellEnter, AddressOf EnterNewRow
            AddHandler dgv.CellEnter, AddressOf EnterNewRow
            RemoveHandler dgv.RowLeave, AddressOf LeaveNewRow
            AddHandler dgv.RowLeave, AddressOf LeaveNewRow
            RemoveHandler dgv.Leave, AddressOf LeaveGrid
            AddHandler dgv.Leave, AddressOf LeaveGrid
            RemoveHandler dgv.KeyDown, AddressOf DeleteRows
            AddHandler dgv.KeyDown, AddressOf DeleteRows
        End If
    End Sub

    ''' <summary>The row of the table made of the new row a user entered on Mono.</summary>
    Private enteredRow As DataRow

    Private Function DataRowOf(ByVal row As DataGridViewRow) As DataRow
        Return TryCast(row?.DataBoundItem, DataRowView)?.Row
    End Function

    Private Function IsLeftEmpty(ByVal row As DataRow) As Boolean
        Return row IsNot Nothing AndAlso row Is enteredRow AndAlso row.RowState = DataRowState.Added AndAlso row.ItemArray.All(Function(v) IsDBNull(v))
    End Function

    ''' <summary>
    ''' The new row the user enters is set aside for a fresh one (so that Mono adds no row of its own) and a row added
    ''' to the table takes its place.
    ''' </summary>
    Private Sub EnterNewRow(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim dgv As DataGridView = sender
        Dim view As DataView = If(dgv.DataSource Is Nothing, Nothing, TryCast(CType(dgv.BindingContext(dgv.DataSource, dgv.DataMember), CurrencyManager).List, DataView))
        If view Is Nothing OrElse e.RowIndex <> dgv.NewRowIndex OrElse dgv.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then Return
        ' The row is added with no new row in the grid: an empty table's grid would take that one's place as a row the user added.
        dgv.AllowUserToAddRows = False
        enteredRow = view.Table.Rows.Add()
        dgv.AllowUserToAddRows = True
        dgv.CurrentCell = dgv.Rows.Cast(Of DataGridViewRow).First(Function(r) DataRowOf(r) Is enteredRow).Cells(e.ColumnIndex)
    End Sub

    ''' <summary>
    ''' That row goes again when the user leaves it empty: once on another row (Mono leaves the row on every change of
    ''' cell), or on leaving the grid.
    ''' </summary>
    Private Sub LeaveNewRow(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim dgv As DataGridView = sender
        Dim row As DataRow = DataRowOf(dgv.CurrentRow)
        If IsLeftEmpty(row) Then dgv.BeginInvoke(New MethodInvoker(Sub() If IsLeftEmpty(row) AndAlso DataRowOf(dgv.CurrentRow) IsNot row Then row.Delete() : dgv.Invalidate()))
    End Sub

    Private Sub LeaveGrid(ByVal sender As Object, ByVal e As EventArgs)
        Dim dgv As DataGridView = sender
        Dim row As DataRow = DataRowOf(dgv.CurrentRow)
        If Not IsLeftEmpty(row) Then Return
        dgv.CurrentCell = Nothing
        row.Delete()
        dgv.Invalidate()
    End Sub

    ''' <summary>
    ''' No cell stays current in the rows a user deletes with Delete: Mono would make the row after them current, and when
    ''' that is the new row, add a row in their place while they go.
    ''' </summary>
    Private Sub DeleteRows(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim dgv As DataGridView = sender
        If e.KeyCode <> Keys.Delete OrElse Not dgv.AllowUserToDeleteRows OrElse dgv.CurrentRow Is Nothing OrElse Not dgv.CurrentRow.Selected Then Return
        Dim selected As List(Of DataGridViewRow) = dgv.SelectedRows.Cast(Of DataGridViewRow).ToList()
        dgv.CurrentCell = Nothing
        selected.ForEach(Sub(r) r.Selected = True)
    End Sub

    ''' <summary>
    ''' Styles the grid and marks the cells the user may edit with their own colour.
    ''' </summary>
    Public Sub GridStylingSetEditableColor(ByVal dgv As DataGridView)
        GridStyling(dgv)
        For Each column As DataGridViewColumn In dgv.Columns
            If Not column.ReadOnly Then column.DefaultCellStyle.BackColor = Color.LightYellow
        Next
    End Sub

#End Region

#Region "Conversions"

    ''' <summary>
    ''' One table named after the item type, with a column for each of its properties and a row
    ''' for each item.
    ''' </summary>
    Public Function ToDataSet(Of T)(ByVal list As IEnumerable(Of T)) As DataSet
        Dim ds As New DataSet()
        Dim table As New DataTable(GetType(T).Name)
        Dim properties As PropertyInfo() = GetType(T).GetProperties().Where(Function(p) p.GetIndexParameters().Length = 0).ToArray()
        For Each p As PropertyInfo In properties
            table.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
        Next
        If list IsNot Nothing Then
            For Each item As T In list
                Dim row As DataRow = table.NewRow()
                For Each p As PropertyInfo In properties
                    row(p.Name) = If(p.GetValue(item, Nothing), DBNull.Value)
                Next
                table.Rows.Add(row)
            Next
        End If
        ds.Tables.Add(table)
        Return ds
    End Function

    ''' <summary>
    ''' One object of type T for each row of the table, its properties filled from the columns of
    ''' the same name.
    ''' </summary>
    Public Function ToCollection(Of T As New)(ByVal table As DataTable) As List(Of T)
        Dim list As New List(Of T)
        For Each row As DataRow In table.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            Dim item As New T()
            For Each col As DataColumn In table.Columns
                Dim p As PropertyInfo = GetType(T).GetProperty(col.ColumnName)
                If p IsNot Nothing AndAlso p.CanWrite AndAlso Not IsDBNull(row(col)) Then
                    p.SetValue(item, Convert.ChangeType(row(col), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)), Nothing)
                End If
            Next
            list.Add(item)
        Next
        Return list
    End Function

    ''' <summary>
    ''' Text of data the server sends gzip-compressed.
    ''' </summary>
    Public Function Decompress(ByVal data As Byte()) As String
        Using zip As New System.IO.Compression.GZipStream(New MemoryStream(data), System.IO.Compression.CompressionMode.Decompress)
            Using reader As New StreamReader(zip, System.Text.Encoding.UTF8)
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function

#End Region

#Region "Session"

    ''' <summary>
    ''' True when the logged-in employee may use the function (a row of cSession.EmployeeFunction).
    ''' </summary>
    Public Function CheckUserRight(ByVal functionID As Integer, Optional ByRef bRight As Boolean = False) As Boolean
        bRight = cSession.EmployeeFunction IsNot Nothing AndAlso cSession.EmployeeFunction.Tables.Count > 0 AndAlso
                 cSession.EmployeeFunction.Tables(0).Select("FunctionID=" & functionID).Length > 0
        Return bRight
    End Function

    ''' <summary>
    ''' System setting 36: each site is a VAT-registered company of its own.
    ''' </summary>
    Public ReadOnly Property ConsiderSiteAsCompany() As Boolean
        Get
            Dim rows() As DataRow = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=36")
            Return rows.Length > 0 AndAlso CBool(rows(0)("Value") & "")
        End Get
    End Property

    Public Function GetSiteVatRegistrationNumber(ByVal siteID As Integer) As String
        Dim rows() As DataRow = cSession.SiteList.Tables("tblSite").Select("SiteID=" & siteID)
        If rows.Length = 0 Then Return ""
        Return rows(0)("VatRegNumber") & ""
    End Function

    ''' <summary>
    ''' The email templates of the dealer, from the external utility service.
    ''' </summary>
    Public Function GetEmailTemplateList() As List(Of wsExternalUtilityServiceAPI.EmailTemplate)
        SetAPIServiceURL(APIServices.EXTERNALUTILITY)
        Dim auth As New wsExternalUtilityServiceAPI.Authentication()
        auth.DealerCode = cSession.DealerCode
        auth.UserName = cSession.UserName
        auth.Password = cSession.Password
        Dim result As wsExternalUtilityServiceAPI.BusinessObjectOutOfEmailTemplate = oWsExternalUtilityAPI.EmailTemplateList(auth)
        If result Is Nothing OrElse result.IsError OrElse result.BusinessObjectList Is Nothing Then Return New List(Of wsExternalUtilityServiceAPI.EmailTemplate)
        Return result.BusinessObjectList.ToList()
    End Function

#End Region

#Region "Forms"

    ''' <summary>
    ''' Takes the close box off a dialog that must be left through its own buttons.
    ''' </summary>
    Public Sub DisableCloseButton(ByVal frm As Form)
        frm.ControlBox = False
    End Sub

    Public Sub CallGarbageCollector()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

#End Region

End Module
