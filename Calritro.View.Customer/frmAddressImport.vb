' Lets a user pick a customer or dealer, load an Excel sheet or CSV file of addresses, map each
' file column to an import field, check the rows and upload them to the customer service. A chosen
' file is read into a DataSet table named tblData and shown in dgvMapData, which holds up to ten
' preview rows followed by a blank row, a row of field combo boxes and one trailing row.
' ImportFile reads the column-to-field mapping from that combo row, which is always the
' second-to-last grid row. It builds comma-separated text from the full table kept in mdsMain and
' either shows the row results or uploads the text and saves the mapping as a named configuration.
' The lookup lists (arImportFields and the configurations) must be loaded on form load before any
' file is mapped, and the buttons stay disabled until both a customer id and loaded data exist.
Imports Calritro.View.Common
Public Class frmAddressImport
#Region " Variables "
    ''' <summary>
    ''' First grid column that gets a field combo box; AddMapToCells fills combos from this index up
    ''' to the last column.
    ''' </summary>
    Private Const miComboRowIndex As Integer = 0
    ''' <summary>
    ''' Import type code sent with every field, configuration and audit call, so all lookups and
    ''' saves refer to the same set of fields.
    ''' </summary>
    Private Const miDataType = 35
    Private iCustomerID As Integer
    Private sCustomerName As String
    Private iCustomerType As Integer
    ''' <summary>
    ''' Reset to Nothing on each new file search; AddMapToCells builds its own local array of the
    ''' same name instead of using this table.
    ''' </summary>
    Public dsFields As DataTable
    ''' <summary>
    ''' Holds every non-empty row read from the file, not just the ten previewed rows; ImportFile
    ''' converts tblData from here, and ValidateControls treats Nothing as no data loaded.
    ''' </summary>
    Public mdsMain As DataSet
    ''' <summary>
    ''' Field definitions from the lookup service; combo lists, required-field checks and field-name
    ''' lookups all search this array.
    ''' </summary>
    Public arImportFields As Calritro.View.Common.wsReference.ImportField()
    ''' <summary>
    ''' Full path of the chosen file, used both by the CSV parser and as the Jet data source for
    ''' Excel workbooks.
    ''' </summary>
    Public sXlsFilepath As String
    Public sXlsFileName As String
#End Region

#Region " Properties "
    ''' <summary>
    ''' Gets or sets the dealer id for add operations.. 
    ''' </summary>
    ''' <value>dealer id for which the record to be added.</value>
    ''' <remarks></remarks>
    Public Property CustomerID() As Integer
        Get
            Return iCustomerID
        End Get
        Set(ByVal Value As Integer)
            ' Storing the id and then re-evaluating the buttons means setting 0 (as the cancel and
            ' radio handlers do) disables import, save and cancel.
            iCustomerID = Value
            ValidateControls()
        End Set
    End Property

    Public Property CustomerName() As String
        Get
            Return sCustomerName
        End Get
        Set(ByVal Value As String)
            ' The name is only shown in the text box and stored; the import itself uses just the
            ' id and type.
            txtdelcus.Text = Value
            sCustomerName = Value
        End Set
    End Property

    Public Property CustomerType() As Integer
        Get
            Return iCustomerType
        End Get
        Set(ByVal Value As Integer)
            ' Passed as is to ImportAndSaveCustomerAddress; the search button opens the customer
            ' search with type 1 for individual and 2 for corporate.
            iCustomerType = Value
        End Set
    End Property
#End Region

#Region " Public Methods "

#Region " Constructors "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Runs after InitializeComponent, so the controls already exist when the service settings
        ' are applied.
        SetBusinessServiceURL(1)
    End Sub
#End Region
#End Region

#Region " Private Methods"

    ''' <summary>
    ''' Reads the named worksheet of the chosen workbook through the Jet Excel provider and hands
    ''' the rows to ShowImportData; any failure only shows a generic format message.
    ''' </summary>
    Private Sub ReadExcelFile(ByVal sXlsSheetName1 As String)
        Try
            Dim selXLS As String = sXlsFilepath
            Dim sXlsConnection As String = _
                "provider=Microsoft.Jet.OLEDB.4.0; data source='"
            Dim sXlsExtendedProperties As String = "8.0"
            Dim sXlsSheetName As String = sXlsSheetName1
            Dim dsAllData As DataSet
            Dim odaDataAdapterExcel As OleDb.OleDbDataAdapter
            Dim ocOleDbConnection As OleDb.OleDbConnection

            ' The sheet name comes from the TABLE_NAME values listed by LoadWorksheets, so it
            ' already carries the provider's own suffix and quoting.
            ocOleDbConnection = New OleDb.OleDbConnection(sXlsConnection & selXLS & " '; " & _
            "Extended Properties=Excel " & _
            sXlsExtendedProperties & ";")
            ' DISTINCT collapses rows that are identical in every column, so duplicate addresses
            ' in the sheet reach the grid and the upload only once.
            odaDataAdapterExcel = New OleDb.OleDbDataAdapter _
            ("select distinct * from [" & sXlsSheetName & "]", ocOleDbConnection)

            ' Rows stay in the Added state after the fill instead of being accepted.
            odaDataAdapterExcel.AcceptChangesDuringFill = False

            dsAllData = New DataSet
            ' Fill opens and closes the connection itself when it is not already open.
            odaDataAdapterExcel.Fill(dsAllData, "tblData")
            ocOleDbConnection.Close()
            ShowImportData(dsAllData)
        Catch wx As Exception
            MessageBox.Show("Invalid file format.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the rows of tblData read from the Excel sheet or the CSV file and keeps them in
    ''' mdsMain for the check and the upload.
    ''' </summary>
    Private Sub ShowImportData(ByVal dsAllData As DataSet)
            ' Counts preview rows; only the first ten rows of tblData are copied into the grid.
            Dim counter As Integer = 1

            Dim row As Integer = 0
            Dim dataColumn As System.Data.DataColumn
            ' One grid column per table column, in table order, so a grid column index is also the
            ' tblData column index used later by ImportFile.
            For Each dataColumn In dsAllData.Tables("tblData").Columns

                Me.dgvMapData.Columns.Add(dataColumn.ColumnName, dataColumn.ColumnName)

            Next

            ' Rows with every cell empty are dropped before the preview and before the copy into
            ' mdsMain, so they are neither shown nor uploaded.
            RemoveEmptyLines(dsAllData.Tables("tblData"))
            For Each dataR As DataRow In dsAllData.Tables("tblData").Rows
                Dim maxrowcount As Integer = 10
                If counter <= maxrowcount Then
                    Me.dgvMapData.Rows.Add(dataR.ItemArray)
                    counter = counter + 1
                Else
                    Exit For
                End If

            Next
            ' Appends the blank row, the combo row and the trailing row after the preview rows.
            AddMapToCells()
            mdsMain = New DataSet
            ' The merge copies the whole table into mdsMain, so the upload covers all rows even
            ' though only ten are shown.
            mdsMain.Merge(dsAllData)

            For Each col As DataGridViewColumn In Me.dgvMapData.Columns
                With col
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                End With
            Next
            ' Locks every row except the last two; with 10 data rows the grid has 13 rows, so rows
            ' 0 to 10 become read-only while the combo row (11) and the trailing row (12) stay
            ' editable.
            counter = 1
            For Each dataR As DataGridViewRow In Me.dgvMapData.Rows
                If counter <= Me.dgvMapData.Rows.Count - 2 Then
                    With dataR
                        .ReadOnly = True
                    End With
                Else
                    Exit For
                End If
                counter = counter + 1
            Next
    End Sub

    ''' <summary>
    ''' Reads the CSV file: the first line names the columns, each further line is a row of
    ''' tblData. Quoted values may hold commas.
    ''' </summary>
    Private Sub ReadTextFile()
        Try
            ' Clears the grid first because ShowImportData only adds columns and rows to what is
            ' already there.
            dgvMapData.Rows.Clear()
            dgvMapData.Columns.Clear()
            Dim dsAllData As New DataSet
            Dim dtData As DataTable = dsAllData.Tables.Add("tblData")
            Using oParser As New Microsoft.VisualBasic.FileIO.TextFieldParser(sXlsFilepath)
                oParser.TextFieldType = FileIO.FieldType.Delimited
                oParser.SetDelimiters(",")
                oParser.HasFieldsEnclosedInQuotes = True
                ' The first line is the header; an empty file returns Nothing here, and the
                ' resulting exception ends in the format message.
                Dim arrHeader() As String = oParser.ReadFields()
                For i As Integer = 0 To arrHeader.Length - 1
                    ' Blank or repeated header names get a positional name, for example headers
                    ' Name, (blank), Name become Name, Column2, Column3, because DataTable column
                    ' names must be unique.
                    dtData.Columns.Add(IIf(arrHeader(i).Trim = "" Or dtData.Columns.Contains(arrHeader(i).Trim), "Column" & (i + 1), arrHeader(i).Trim))
                Next
                While Not oParser.EndOfData
                    Dim arrFields() As String = oParser.ReadFields()
                    ' Extra values beyond the header count are cut off so the row fits the table.
                    If arrFields.Length > dtData.Columns.Count Then ReDim Preserve arrFields(dtData.Columns.Count - 1)
                    ' A line with fewer values than columns leaves the remaining columns at their
                    ' default value.
                    dtData.Rows.Add(arrFields)
                End While
            End Using
            ShowImportData(dsAllData)
        Catch wx As Exception
            MessageBox.Show("Invalid file format.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Import, save and cancel are enabled together only when data has been loaded into mdsMain and
    ''' a positive customer id is set.
    ''' </summary>
    Private Sub ValidateControls()
        If (mdsMain Is Nothing) Or _
            iCustomerID <= 0 Then
            btnImpot.Enabled = False
            btnSave.Enabled = False
            btnCancel.Enabled = False
        Else
            btnImpot.Enabled = True
            btnSave.Enabled = True
            btnCancel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Lists the worksheets of the workbook in cmbWorkSheet and selects the first, keeping the raw
    ''' provider name as the value to query with.
    ''' </summary>
    Private Sub LoadWorksheets()
        Dim oConnection As OleDb.OleDbConnection
        Try
            ' open the excel workbook
            Dim selXLS As String = sXlsFilepath
            Dim dtWorkSheets As New DataTable
            Dim sXlsConnection As String = "provider=Microsoft.Jet.OLEDB.4.0; data source='"
            Dim sXlsExtendedProperties As String = "8.0"
            oConnection = New OleDb.OleDbConnection(sXlsConnection & selXLS & " '; " & "Extended Properties=Excel " & sXlsExtendedProperties & ";")
            oConnection.Open()
            ' populate table with schema rowset for tables
            dtWorkSheets = oConnection.GetSchema("Tables")

            ' now create a table to store the worksheet names of the excel workbook
            Dim dtWorksheetsTemp As New DataTable
            dtWorksheetsTemp.Columns.Add("WorksheetName")
            dtWorksheetsTemp.Columns.Add("WorksheetValue")
            ' fill the temp datatable
            If dtWorkSheets.Rows.Count > 0 Then
                ' With a single table its name is always taken; with several, only names
                ' containing "$" are kept and the others are skipped.
                For Each dataR As DataRow In dtWorkSheets.Rows
                    Dim drNew As DataRow

                    Dim strWorkSheet As String = dataR("TABLE_NAME").ToString()
                    Dim strWorkSheet1 As String = dataR("TABLE_NAME").ToString()
                    ' Quotes are removed only from the display name; for example 'My Sheet$'
                    ' becomes My Sheet$ and, after the last character is dropped, My Sheet.
                    strWorkSheet = strWorkSheet.ToString.Replace("'", String.Empty).Trim

                    If (dtWorkSheets.Rows.Count = 1) Then
                        ' Dropping the last character removes the trailing "$" the provider
                        ' appends to worksheet names.
                        strWorkSheet = strWorkSheet.Remove((strWorkSheet.Length - 1), 1)
                        ' Skips a name already listed so the combo holds each worksheet once.
                        If (dtWorksheetsTemp.Select("WorksheetName='" & strWorkSheet & "'").Length > 0) Then
                            Continue For
                        End If
                        drNew = dtWorksheetsTemp.NewRow()
                        drNew("WorksheetName") = strWorkSheet
                        ' The untouched TABLE_NAME is stored because it is what ReadExcelFile puts
                        ' inside the brackets of its query.
                        drNew("WorksheetValue") = strWorkSheet1
                        dtWorksheetsTemp.Rows.Add(drNew)
                    Else
                        If (InStr(strWorkSheet, "$") > 0) Then
                            strWorkSheet = strWorkSheet.Remove((strWorkSheet.Length - 1), 1)
                            If (dtWorksheetsTemp.Select("WorksheetName='" & strWorkSheet & "'").Length > 0) Then
                                Continue For
                            End If
                            drNew = dtWorksheetsTemp.NewRow()
                            drNew("WorksheetName") = strWorkSheet
                            drNew("WorksheetValue") = strWorkSheet1
                            dtWorksheetsTemp.Rows.Add(drNew)
                        End If
                    End If

                Next

            End If
            ' pass the worksheet names to the combobox
            If Not IsNothing(dtWorksheetsTemp) Then
                ' The combo shows the raw provider names from WorksheetValue, not the cleaned
                ' names.
                For Each dataR As DataRow In dtWorksheetsTemp.Rows
                    cmbWorkSheet.Items.Add(dataR("WorksheetValue"))
                Next
                ' With no listed worksheet, Rows(0) throws and the catch closes the connection and
                ' shows the error text.
                cmbWorkSheet.Text = dtWorksheetsTemp.Rows(0)("WorksheetValue")
                ' Reapplies the selected saved configuration to the combo row of whatever is now
                ' in the grid.
                cmbConfiguration_SelectedIndexChanged(Nothing, Nothing)
            End If
            oConnection.Close()

        Catch wx As Exception
            If oConnection IsNot Nothing Then oConnection.Close()
            MessageBox.Show(wx.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    ''' <summary>
    ''' Builds the field list for the combo boxes, adds the blank, combo and trailing rows to the
    ''' grid, and then stops the user from adding or deleting rows.
    ''' </summary>
    Private Sub AddMapToCells()
        Try
            mCommon.GridStyling(dgvMapData)
            Dim i As Integer
            Dim lastColumnCount As Integer = dgvMapData.Columns.Count - 1
            Dim lEmptyRow As New DataGridViewRow
            Dim lCombo As New DataGridViewRow
            Dim lEmptyItem As Calritro.View.Common.wsReference.ImportField

            ' A VB array declared with upper bound Length holds one more slot than arImportFields,
            ' which is used for the do-not-import entry at index 0.
            Dim dsFields(arImportFields.Length) As Calritro.View.Common.wsReference.ImportField

            lEmptyItem = New Calritro.View.Common.wsReference.ImportField
            ' FieldID -1 marks a column as skipped; ImportFile ignores any combo value below zero.
            lEmptyItem.FieldID = -1
            lEmptyItem.FieldName = "<<Dot not Import>>"
            dsFields(0) = lEmptyItem
            For i = 1 To arImportFields.Length
                dsFields(i) = arImportFields(i - 1)
            Next
            ' Every combo cell gets the same list, displaying FieldName and storing FieldID as the
            ' cell value.
            For i = miComboRowIndex To lastColumnCount
                Dim comboboxCell As New ComboBoxValueCell
                Dim buttoncell As New DataGridViewButtonCell
                With comboboxCell
                    .DisplayMember = "FieldName"
                    .ValueMember = "FieldID"
                    .DataSource = dsFields
                    .DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                End With
                lCombo.Cells.Add(comboboxCell)

            Next i
            ' Row adding is switched on only while the three rows are appended and switched off
            ' again right after.
            dgvMapData.AllowUserToAddRows = True
            dgvMapData.Rows.Add()
            dgvMapData.Rows.Add(lCombo)
            dgvMapData.Rows.Add(lEmptyRow)

            dgvMapData.AllowUserToAddRows = False
            ' Locks the grid row at index 1 in addition to the rows ShowImportData locks.
            dgvMapData.Rows(1).ReadOnly = True
            dgvMapData.AllowUserToDeleteRows = False
        Catch wx As Exception
            MessageBox.Show("Invalid file format.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the field definitions and the saved configurations for this import type; each list is
    ''' used only if the service reports no error.
    ''' </summary>
    Private Sub LoadLookUp()
        Try
            Dim oFields As Calritro.View.Common.wsReference.BusinessObjectOutOfImportField
            Dim oConfigurations As Calritro.View.Common.wsReference.BusinessObjectOutOfImportFieldConfiguration
            ' If this call fails, arImportFields stays unset and the later combo building and
            ' validation fail inside their own catch blocks.
            oFields = oWsReference.ImportFieldList(miDataType, ObjReferenceAuthentication)
            If Not oFields.IsError Then
                arImportFields = oFields.BusinessObjectList
            End If
            oConfigurations = oWsReference.ImportFieldConfigurationList(miDataType, ObjReferenceAuthentication)
            If Not oConfigurations.IsError Then
                cmbConfiguration.DisplayMember = "ConfigName"
                cmbConfiguration.ValueMember = "ConfigurationID"
                ' Binding the list selects a configuration, whose id
                ' cmbConfiguration_SelectedIndexChanged uses to fetch the stored mapping.
                cmbConfiguration.DataSource = oConfigurations.BusinessObjectList
            End If
        Catch wx As Exception
            MessageBox.Show(wx.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Import"

    ''' <summary>
    ''' With bSave False it only validates and shows the per-row results; with True it also uploads
    ''' the data, saves the mapping as a configuration, writes an audit entry and resets the form.
    ''' </summary>
    Private Sub ImportFile(Optional ByVal bSave As Boolean = False)
        Try
            Dim lrowcount As Integer = 0
            Dim errorCount As Integer = 0
            Dim tmpErrors As String = ""
            Dim tmpTab As String = vbTab & vbTab
            Dim sReturnData As String = ""
            Dim sError As String = ""
            Dim sInfo As String = ""
            Dim sSuccess As String = ""
            Dim sRequired As String = ""
            Dim sBlank As String = ""
            Dim scolval As String = ""
            Dim srowval As String = ""
            Dim iCol As Integer = 0
            Dim lPropsSets As New Hashtable
            ' Maps grid column index to selected FieldID from the combo row, which is second to
            ' last; for example combos set to fields 5 and 2 in columns 0 and 3 give {0 -> 5, 3 ->
            ' 2}.
            For i As Integer = 0 To dgvMapData.Columns.Count - 1
                If Not IsNothing(dgvMapData.Rows(dgvMapData.Rows.Count - 2).Cells(i).Value) Then
                    If dgvMapData.Rows(dgvMapData.Rows.Count - 2).Cells(i).Value.ToString <> "" Then
                        iCol = dgvMapData.Rows(dgvMapData.Rows.Count - 2).Cells(i).Value
                        ' Empty combos and the do-not-import entry (-1) leave the column out of
                        ' the mapping.
                        If iCol >= 0 Then
                            lPropsSets.Add(i, iCol)
                        End If
                    End If
                End If

            Next
            ' BasicValidation shows its own message, so returning here needs no further feedback.
            If Not BasicValidation(lPropsSets) Then Return
            Dim sErrormessage As String = String.Empty
            Dim isError As Boolean = False
            Dim errorMsg As String = String.Empty
            Dim lImportData As String
            ' Returns the CSV text for all rows of mdsMain and fills the per-row messages, the
            ' error flag and the summary line.
            lImportData = GetDataStringfromTable(mdsMain.Tables("tblData"), lPropsSets, sErrormessage, isError, errorMsg)
            ' The results window appears whenever a required value is missing, even on save, and
            ' the upload happens only when saving with no errors.
            If isError Or Not bSave Then

                Dim msgfrm As Calritro.View.Common.frmWebSaleMessage
                msgfrm = New frmWebSaleMessage
                msgfrm.sText = sErrormessage
                msgfrm.bIsWarning = False
                msgfrm.sLable = errorMsg
                msgfrm.ShowDialog()
                msgfrm.Dispose()
                Exit Sub
            End If

            Dim oEncoder As New System.Text.UnicodeEncoding
            Dim bBytes As Byte()
            ' The text is sent as UTF-16 bytes produced by UnicodeEncoding.
            bBytes = oEncoder.GetBytes(lImportData)
            Dim oResult As Calritro.View.Common.wsCustomer.BusinessObjectOutOfInt32 = _
            oWsCustomer.ImportAndSaveCustomerAddress(iCustomerID, iCustomerType, bBytes, ObjCustomerAuthentication)
            If Not oResult Is Nothing AndAlso Not oResult.IsError Then
                Dim conFigName As String = String.Empty
                ' The configuration name comes from the highlighted text of the combo or, failing
                ' that, its whole text; with no name the mapping is not saved and no success
                ' message appears.
                If Not String.IsNullOrEmpty(cmbConfiguration.SelectedText) Then
                    conFigName = cmbConfiguration.SelectedText
                End If
                If String.IsNullOrEmpty(conFigName) Then
                    conFigName = cmbConfiguration.Text
                End If
                If Not String.IsNullOrEmpty(conFigName) Then
                    Dim oImportFieldConfiguration As New Calritro.View.Common.wsReference.ImportFieldConfiguration
                    MessageBox.Show("Addresses imported successfully!", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    oImportFieldConfiguration.ConfigName = conFigName
                    oImportFieldConfiguration.Type = miDataType
                    ' Without a selected value the configuration id is left unset.
                    If Not cmbConfiguration.SelectedValue Is Nothing Then
                        oImportFieldConfiguration.ConfigurationID = cmbConfiguration.SelectedValue.ToString
                    End If
                    ' Each mapped column becomes one field entry, with FieldOrder the grid column
                    ' index and FieldID the chosen field; the entries follow the Hashtable's
                    ' enumeration order.
                    Dim ImportFields(lPropsSets.Count - 1) As Calritro.View.Common.wsReference.ImportField
                    Dim count As Integer = 0
                    For Each Ord As Integer In lPropsSets.Keys
                        Dim oImportField As New Calritro.View.Common.wsReference.ImportField
                        oImportField.FieldOrder = Ord
                        oImportField.FieldID = lPropsSets(Ord)
                        ImportFields(count) = oImportField
                        count = count + 1
                    Next
                    oImportFieldConfiguration.ImportFileds = ImportFields
                    oWsReference.ImportFieldConfigurationSave(oImportFieldConfiguration, ObjReferenceAuthentication)
                End If
            Else
                System.Windows.Forms.MessageBox.Show("An error occured while importing addresses. Please try again", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
            ' The audit entry is written on both success and failure, but only when the service
            ' returned a result.
            If Not oResult Is Nothing Then UpdateAuditDetails(oResult.IsError)
            ' Clearing the form after any upload means a new file and customer must be chosen for
            ' the next import.
            ResetLayout()
        Catch wx As Exception
            MessageBox.Show("Error occured while importing", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Records who imported which file and when, with status 1 for success and 0 for failure; a
    ''' failing audit call is ignored so it never masks the import result.
    ''' </summary>
    Private Function UpdateAuditDetails(ByVal isError As Boolean)
        Try
            Dim oImportFieldAuditDetail As New Calritro.View.Common.wsReference.ImportAuditDetail
            oImportFieldAuditDetail.CreatedBy = cSession.LogedInEmployeeID
            oImportFieldAuditDetail.FileName = txtFileName.Text
            oImportFieldAuditDetail.ImportedDate = Date.Now
            oImportFieldAuditDetail.Status = IIf(isError, 0, 1)
            oImportFieldAuditDetail.Type = miDataType
            oWsReference.ImportFieldAuditSave(oImportFieldAuditDetail, ObjReferenceAuthentication)
        Catch wx As Exception

        End Try
    End Function

    ''' <summary>
    ''' Rejects an empty mapping, the same field chosen for two columns and any required field from
    ''' arImportFields left unmapped, showing one message for the first problem found.
    ''' </summary>
    Private Function BasicValidation(ByVal fields As Hashtable) As Boolean
        If fields Is Nothing Or fields.Count <= 0 Then
            MessageBox.Show("No fields are selected", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If


        ' Compares every pair of mapped columns; for example {0 -> 5, 3 -> 5} fails because field
        ' 5 is used twice.
        For Each i As Integer In fields.Keys
            For Each j As Integer In fields.Keys
                If i <> j Then
                    If fields(i) = fields(j) Then
                        MessageBox.Show("Same field is selected more than once", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Next
        Next
        For Each i As Calritro.View.Common.wsReference.ImportField In arImportFields
            If i.IsRequired Then
                If Not fields.ContainsValue(i.FieldID) Then
                    MessageBox.Show(i.FieldName & " is required, please select from field list", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Linear search of arImportFields by id, returning Nothing when no field matches.
    ''' </summary>
    Private Function GetFieldByID(ByVal fieldID As Integer) As Calritro.View.Common.wsReference.ImportField
        For i As Integer = 0 To arImportFields.Length - 1
            If arImportFields(i).FieldID = fieldID Then Return arImportFields(i)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the upload text: a header of FieldIDs, then one line per table row with the mapped
    ''' columns in ascending column order, plus a result line per row for the message window.
    ''' </summary>
    Public Function GetDataStringfromTable(ByVal dtTable As DataTable, ByVal fields As Hashtable, ByRef message As String, ByRef isError As Boolean, ByRef errorMsg As String) As String
        Dim sbdatas As New System.Text.StringBuilder
        Dim sbMessage As New System.Text.StringBuilder
        Dim isRecordError As Boolean = False
        Dim errorCount As Integer = 0
        message = String.Empty
        errorCount = 0
        Dim colInds As New ArrayList
        Try
            ' Collecting the mapped column indexes in ascending order fixes the column order of
            ' both the header and every data line.
            For i As Integer = 0 To dtTable.Columns.Count
                If fields.ContainsKey(i) Then
                    colInds.Add(i)
                End If
            Next
            Dim rfields As New ArrayList
            ' Required field ids among the mapped fields; only these trigger a missing-value
            ' error.
            For Each fi As Integer In fields.Values
                If IsRequiredField(fi) Then
                    rfields.Add(fi)
                End If
            Next
            For i As Integer = 0 To fields.Count - 1
                sbdatas.Append(CStr(fields(colInds(i))))
                If i < fields.Count - 1 Then sbdatas.Append(",")
            Next
            sbdatas.AppendLine()
            Dim lAtleastSingleField As Boolean = False
            Dim colCount As Integer = 0
            Dim colAllCount As Integer = colInds.Count
            For iRow As Integer = 0 To dtTable.Rows.Count - 1
                isRecordError = False
                For Each i As Integer In colInds
                    lAtleastSingleField = False
                    ' Null and empty cells add nothing but still get their separator, so every
                    ' line has the same number of fields as the header.
                    If dtTable.Rows(iRow)(i) IsNot DBNull.Value Then
                        If Not String.IsNullOrEmpty(dtTable.Rows(iRow)(i)) Then
                            If Not IsDBNull(dtTable.Rows(iRow)(i)) Then
                                ' Commas inside values become spaces so they cannot split a field
                                ' in the comma-separated output.
                                sbdatas.Append(dtTable.Rows(iRow)(i).ToString.Replace(",", " "))
                                lAtleastSingleField = True
                            End If
                        End If
                    End If
                    ' colCount tracks the position within the row so no comma follows the last
                    ' mapped column.
                    If colCount < colAllCount - 1 Then sbdatas.Append(",")
                    If Not lAtleastSingleField AndAlso rfields.Contains(fields(i)) Then
                        ' Row numbers count from 1 over tblData after empty rows are removed, so
                        ' they may not match the file's line numbers; for example a missing
                        ' required Street on the second row gives 2 : Street is required.
                        sbMessage.AppendLine(((iRow + 1).ToString & " : " & GetFieldNamebyID(fields(i)) & " " & mCommon.TranslateText("is required")))
                        isRecordError = True
                        isError = True
                        ' Counted per missing cell, so one row with two missing required values
                        ' adds two to the total.
                        errorCount = errorCount + 1
                    End If

                    colCount = colCount + 1
                Next
                ' A row gets the Success line only when none of its required values is missing.
                If Not isRecordError Then
                    sbMessage.AppendLine((iRow + 1).ToString & " : " & mCommon.TranslateText("Success"))

                End If
                sbdatas.AppendLine()
                colCount = 0
            Next
            ' Summary such as 3 error(s) found out of 40 processed record(s), where the first
            ' number counts missing cells and the second all rows.
            errorMsg = errorCount.ToString & " " & mCommon.TranslateText("error(s) found out of") & " " & dtTable.Rows.Count.ToString & " " & mCommon.TranslateText("processed record(s)")
            message = sbMessage.ToString
        Catch wx As Exception
            Throw wx
        End Try
        Return sbdatas.ToString
    End Function

    ''' <summary>
    ''' Returns the IsRequired flag of the matching field, and False for an id not in
    ''' arImportFields.
    ''' </summary>
    Private Function IsRequiredField(ByVal fi As Integer) As Boolean
        For Each f As Calritro.View.Common.wsReference.ImportField In arImportFields
            If f.FieldID = fi Then
                Return f.IsRequired
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the field's display name, or an empty string for an unknown id.
    ''' </summary>
    Private Function GetFieldNamebyID(ByVal fi As Integer) As String
        For Each f As Calritro.View.Common.wsReference.ImportField In arImportFields
            If f.FieldID = fi Then
                Return f.FieldName
            End If
        Next
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns True for a missing or zero-length array, for one whose values are all null or empty,
    ''' and also when the check throws.
    ''' </summary>
    Private Function IsEmptyLine(ByVal arrData() As String) As Boolean
        Try
            If Not arrData Is Nothing AndAlso arrData.Length > 0 Then
                For Each str As String In arrData
                    If Not Calritro.View.Common.Common.IsNullOrEmpty(str) Then
                        Return False
                    End If
                Next
            End If
        Catch wx As Exception
            'swallow
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Removes from tblData every row whose cells are all null or empty, before the rows are shown
    ''' or copied for upload.
    ''' </summary>
    Private Sub RemoveEmptyLines(ByVal dtData As System.Data.DataTable)
        Try
            Dim cIsEmpty As Boolean = True
            Dim cIndex As Integer
            Dim cIndexList As New ArrayList

            If Not dtData Is Nothing AndAlso dtData.Rows.Count > 0 Then
                For Each dr As DataRow In dtData.Rows
                    cIsEmpty = True
                    For Each dc As DataColumn In dtData.Columns
                        If Not Calritro.View.Common.Common.IsNullOrEmpty(dr(dc.ColumnName)) Then
                            cIsEmpty = False
                            Exit For
                        End If
                    Next
                    ' Indexes are only collected here because removing rows while enumerating the
                    ' collection would break the For Each.
                    If cIsEmpty Then cIndexList.Add(cIndex)
                    cIndex = cIndex + 1
                Next
                ' Removing from the highest index down keeps the lower indexes valid; for example
                ' with rows 1 and 3 empty, row 3 goes first, then row 1.
                For k As Integer = cIndexList.Count - 1 To 0 Step -1
                    dtData.Rows.RemoveAt(CInt(cIndexList(k)))
                Next
            End If
        Catch wx As Exception
            'swallow
        End Try
    End Sub

#End Region

#End Region

#Region " Form Events "

    ''' <summary>
    ''' Lets the user choose a file, loads it by extension (CSV or ORA through the text parser, XLS
    ''' or XLSX through the worksheet list) and then applies the selected configuration's mapping.
    ''' </summary>
    Private Sub btnFileSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileSearch.Click
        Try
            dsFields = Nothing
            Dim oFileDialog As New OpenFileDialog
            Dim sFileType As String

            oFileDialog.Title = mCommon.TranslateText("Select file to import")
            oFileDialog.Filter = "All Connection Import Files (*.xls;*.xlsx;*.csv)|*.xls;*.xlsx;*.csv|Excel Files (*.xls;*.xlsx)|*.xls;*.xlsx|CSV (*.csv)|*.csv"

            Me.Refresh()
            If oFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            Application.DoEvents()

            sXlsFilepath = oFileDialog.FileName
            ' Takes the text after the last directory separator by reversing the path; for example
            ' C:\data\addr.csv gives addr.csv.
            txtFileName.Text = StrReverse(Mid(StrReverse(oFileDialog.FileName), 1, InStr(StrReverse(oFileDialog.FileName), IO.Path.DirectorySeparatorChar) - 1))
            sXlsFileName = txtFileName.Text.Trim

            Application.DoEvents()

            ' Takes the text after the last dot the same way, so addr.csv gives csv; a name
            ' without a dot makes Mid fail and the catch shows the error.
            sFileType = StrReverse(Mid(StrReverse(sXlsFileName), 1, InStr(StrReverse(sXlsFileName), ".") - 1))

            cmbWorkSheet.Text = ""
            cmbWorkSheet.Items.Clear()
            ' Any other extension loads nothing and leaves the grid as it was.
            If sFileType.ToLower = "csv" Or sFileType.ToLower = "ora" Then
                cmbWorkSheet.Enabled = False
                ReadTextFile()
            ElseIf sFileType.ToLower = "xls" Or sFileType.ToLower = "xlsx" Then
                cmbWorkSheet.Enabled = True
                LoadWorksheets()
            End If
            ' Columns are made editable again; the read-only flags set on the preview rows still
            ' apply.
            For Each col As DataGridViewColumn In Me.dgvMapData.Columns
                With col
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                    .ReadOnly = False
                End With
            Next
            dgvMapData.AllowUserToAddRows = False
            ' Loaded data enables the buttons only if a customer is already chosen.
            ValidateControls()
            cmbConfiguration_SelectedIndexChanged(Nothing, Nothing) 'Fill the mapping
            ' With more than 15000 rows only the check button is disabled; the save button keeps
            ' the state ValidateControls gave it.
            If (Not mdsMain Is Nothing) AndAlso (mdsMain.Tables.Count > 0) AndAlso (mdsMain.Tables(0).Rows.Count > 15000) Then
                btnImpot.Enabled = False
            End If
        Catch wx As Exception
            MessageBox.Show(wx.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stored mapping of the selected configuration and puts each field id into the combo
    ''' at its FieldOrder column, after clearing the combo row.
    ''' </summary>
    Private Sub cmbConfiguration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConfiguration.SelectedIndexChanged
        Try
            Dim fields As Calritro.View.Common.wsReference.BusinessObjectOutOfImportField
            fields = oWsReference.ImportFieldMappingSelect(cmbConfiguration.SelectedValue, ObjReferenceAuthentication)
            ' The combo row sits at index Count - 2 because AddMapToCells appends it just before
            ' the trailing row.
            Dim lRow As Integer = dgvMapData.Rows.Count
            For i As Integer = 0 To dgvMapData.Columns.Count - 1
                dgvMapData.Rows(lRow - 2).Cells(i).Value = Nothing
            Next
            Dim ix As Integer = 0
            For Each fld As Calritro.View.Common.wsReference.ImportField In fields.BusinessObjectList
                ' More than three rows means at least one data row sits above the blank, combo and
                ' trailing rows.
                If dgvMapData.Rows.Count > 3 Then
                    If Not dgvMapData.Rows(lRow - 2).Cells(fld.FieldOrder.Value) Is Nothing Then
                        dgvMapData.Rows(lRow - 2).Cells(fld.FieldOrder.Value).Value = fld.FieldID
                        ix = ix + 1
                    End If
                End If
            Next
        Catch wx As Exception
            'swallow
        End Try
    End Sub

    ''' <summary>
    ''' The lookup lists must be loaded here because the combo cells and the validation depend on
    ''' arImportFields.
    ''' </summary>
    Private Sub frmAddressImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.btnIndCustomer.Focus()
        LoadLookUp()

    End Sub

    ''' <summary>
    ''' Runs only the check, showing the per-row results without uploading anything.
    ''' </summary>
    Private Sub btnImpot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpot.Click
        Try
            Me.Cursor = cSession.BusyMousePointer
            ImportFile()
        Catch wx As Exception
            MessageBox.Show(wx.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = cSession.NormalMousePointer
        End Try
    End Sub

    Private Sub btnIndCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndCustomer.Click
        Try
            Dim oFrmSearchCustomer As frmCustomerSearchSimple
            Dim oFrmSearchDealer As frmDealerSearch
            ' Individual and corporate both use the customer search with type 1 or 2; the dealer
            ' option opens the dealer search, each with this form as CalritroOwner.
            If rbnIndividual.Checked Or rbnCorporate.Checked Then
                oFrmSearchCustomer = New frmCustomerSearchSimple
                oFrmSearchCustomer.CalritroOwner = Me
                oFrmSearchCustomer.StartPosition = FormStartPosition.CenterParent
                If rbnIndividual.Checked Then
                    oFrmSearchCustomer.CustomerType = 1
                Else
                    oFrmSearchCustomer.CustomerType = 2
                End If
                oFrmSearchCustomer.ShowDialog()
                oFrmSearchCustomer.Dispose()
            ElseIf rbnDealer.Checked Then
                oFrmSearchDealer = New frmDealerSearch
                oFrmSearchDealer.CalritroOwner = Me
                oFrmSearchDealer.StartPosition = FormStartPosition.CenterParent
                oFrmSearchDealer.ShowDialog()
                oFrmSearchDealer.Dispose()
            End If
        Catch wx As Exception
            MsgBox(wx.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the full import, which uploads only when every required value is present.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Me.Cursor = cSession.BusyMousePointer
            ImportFile(True)
        Catch wx As Exception
            MessageBox.Show(wx.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = cSession.NormalMousePointer
        End Try
    End Sub

    ''' <summary>
    ''' Clears the customer, file name, grid and worksheet list; setting CustomerID to 0 also
    ''' disables the cancel button through ValidateControls.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        txtFileName.Text = ""
        Me.CustomerID = 0
        Me.CustomerType = 0
        txtdelcus.Text = ""
        dgvMapData.ClearSelection()
        dgvMapData.Rows.Clear()
        dgvMapData.Columns.Clear()
        cmbWorkSheet.DataSource = Nothing
        cmbWorkSheet.Enabled = False
        ' Index -1 is ignored by cmbWorkSheet_SelectedIndexChanged, so clearing the selection does
        ' not reload a sheet.
        cmbWorkSheet.SelectedIndex = -1
        btnImpot.Enabled = False
        btnSave.Enabled = False


    End Sub

    ''' <summary>
    ''' Changing the customer kind drops the chosen customer, and the CustomerID setter disables the
    ''' buttons until a new one is picked.
    ''' </summary>
    Private Sub ClearCustomer()
        Me.CustomerID = 0
        Me.CustomerType = 0
        txtdelcus.Text = ""
    End Sub

    Private Sub rbnDealer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnDealer.CheckedChanged
        ClearCustomer()
    End Sub


    Private Sub rbnIndividual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnIndividual.CheckedChanged
        ClearCustomer()
    End Sub

    Private Sub rbnCorporate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnCorporate.CheckedChanged
        ClearCustomer()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reuses the cancel handler so a finished upload leaves the form in the same state as pressing
    ''' cancel.
    ''' </summary>
    Private Sub ResetLayout()
        btnCancel_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Reloads the grid from the newly chosen worksheet, clearing it first because ShowImportData
    ''' only appends.
    ''' </summary>
    Private Sub cmbWorkSheet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWorkSheet.SelectedIndexChanged
        If cmbWorkSheet.SelectedIndex < 0 Then
            Exit Sub
        End If
        dgvMapData.Rows.Clear()
        dgvMapData.Columns.Clear()
        ' The combo text is the raw TABLE_NAME stored by LoadWorksheets, which the query needs to
        ' find the sheet.
        ReadExcelFile(cmbWorkSheet.Text)
    End Sub

#End Region


End Class
