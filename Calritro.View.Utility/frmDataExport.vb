' Lets the user pick an export command from the utility web service, fill in its parameters in a
' grid, and save the server's result as a CSV or .xls file. Load runs BindData,
' CreateGridColumnStyle and SetParamData in that order. BindData caches the command, parameter and
' parameter-type lists in the form's fields, and later steps look parameters up in those arrays
' instead of calling the service again. Lookup parameters are chosen in a modal
' frmDataExportLookup, whose FormClosed handler writes back into the grid row remembered in
' lastSelectedRow. Commands flagged as holding personal data need a six-digit code mailed to the
' user before ExportData runs; other commands export straight from the Export button, where
' ExportData fills in parameter values, fetches and decompresses the data, and hands it to
' ExportToCSV or ExportToExcel.
Imports Calritro.View.Common

Public Class frmDataExport

#Region " Variable Declarations "

    ''' <summary>
    ''' Filled by BindData and used as the list box's data source; the Export button and ExportData
    ''' find the selected command in it by CommandID.
    ''' </summary>
    Private objCommands As Common.wsUtility.ExportDataCommand()
    ''' <summary>
    ''' Parameters of all commands together; GetParamsByCommand filters them by CommandID.
    ''' </summary>
    Private objParams As Common.wsUtility.ExportDataParam()
    ''' <summary>
    ''' Parameter type definitions; GetParamType looks them up by ParamTypeID to learn whether a
    ''' parameter needs the lookup form.
    ''' </summary>
    Private objParamTypes As Common.wsUtility.ExportDataParamType()

    ''' <summary>
    ''' Added to cmbExportTypes in this order, so index 0 means CSV and index 1 means the
    ''' spreadsheet format everywhere in the form.
    ''' </summary>
    Private strCSV As String = "CSV"
    Private strExcel As String = "Excel"

    ''' <summary>
    ''' Grid row whose lookup button was last clicked; searchForm_Closed writes the chosen value
    ''' back into this row.
    ''' </summary>
    Private lastSelectedRow As Integer = 0

    ''' <summary>
    ''' Declared WithEvents so that searchForm_Closed receives FormClosed from each lookup form
    ''' opened by ShowParamSelectionForms.
    ''' </summary>
    Private WithEvents searchForm As frmDataExportLookup

    Private IsOTPTrue As Boolean = False
    ''' <summary>
    ''' Set from the selected command when Export is clicked, and decides whether the one-time-code
    ''' step is needed.
    ''' </summary>
    Private bContainPersonalData As Boolean = False

    ''' <summary>
    ''' Current one-time code, set by SendEmailOneTimePasscode and compared in btnOTPOK_Click;
    ''' cancelling the code panel sets it back to 0.
    ''' </summary>
    Private randomNumber As Integer

    Private dsExportCommand As DataSet

#End Region

#Region "Enums"

    ''' <summary>
    ''' Parameter types that get their own value cell; any other ParamType gets a lookup button in
    ''' SetParamData.
    ''' </summary>
    Private Enum ExportDataTypes
        Text = 1
        Number = 2
        DateTime = 3
    End Enum

#End Region

#Region " Constructor "

    Public Sub New()
        InitializeComponent()
        ' Runs before the Load handler, which makes the first service calls through
        ' Common.Common.oWsUtiltiy.
        Common.Common.SetBusinessServiceURL(5)
    End Sub

#End Region

#Region " Public Methods and Functions "

#End Region

#Region " Private Methods and Functions "

#Region " Form Events "

    Private Sub frmDataExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: BindData fills objParams and the command list that SetParamData reads,
        ' and CreateGridColumnStyle builds the six columns that every row from SetParamData must
        ' match.
        BindData()
        CreateGridColumnStyle()
        SetParamData()

        ' For OTP message
        pnlOTPConfirmation.Visible = False
    End Sub

    Private Sub lstExportType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstExportType.SelectedIndexChanged
        ' Rebuilds the parameter grid for the newly selected command, so values typed for the
        ' previous command are discarded.
        SetParamData()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        ' Initially OTP is false
        IsOTPTrue = False

        Try
            ' Takes the personal-data flag from the command whose CommandID equals the list's
            ' selected value.
            If Me.objCommands IsNot Nothing AndAlso Me.objCommands.Length > 0 Then
                For Each objComm As Common.wsUtility.ExportDataCommand In Me.objCommands
                    If objComm.CommandID = Me.lstExportType.SelectedValue Then
                        bContainPersonalData = objComm.IsContainPersonalData
                        Exit For
                    End If
                Next
            End If

            ' If report export contains personal information 
            ' need to get permission to export
            If bContainPersonalData Then
                ' The question defaults to No (Button2), and answering No ends the export here.
                If MessageBox.Show("This export contains the personal information" & Environment.NewLine & "Do you want to continue ?", "calritro connect", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    pnlOTPConfirmation.Visible = False
                    Exit Sub
                End If

                ' Send One time passcode in Email
                If Not SendEmailOneTimePasscode() Then
                    ' If no code was sent there is nothing to check, so the code panel stays
                    ' hidden and nothing is exported.
                    pnlOTPConfirmation.Visible = False
                    Exit Sub
                End If

                ' Display OTP conformation screen.
                pnlOTPConfirmation.Visible = True
            Else
                'export the data
                ExportData()
            End If

        Catch ex As Exception
            ' Any exception from the confirmation, mail or direct export path is shown with its
            ' own message text.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub dgvDetails_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDetails.CellClick

        ' Only column 4, the lookup button column, reacts, and header clicks (RowIndex -1) are
        ' ignored. Column 1 holds the parameter type, and its IsLookup flag decides whether the
        ' lookup form opens.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 4 Then
            lastSelectedRow = e.RowIndex

            Dim paramType As Integer = dgvDetails.Rows(e.RowIndex).Cells(1).Value
            Dim objParamType As Common.wsUtility.ExportDataParamType = GetParamType(paramType)

            If objParamType IsNot Nothing AndAlso objParamType.IsLookup Then
                ShowParamSelectionForms(objParamType)
            End If
        End If

    End Sub

    Private Sub searchForm_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles searchForm.FormClosed
        ' Errors while writing the selection back are discarded without a message.
        Try

            If TypeOf sender Is frmDataExportLookup Then

                Dim objSearchForm As frmDataExportLookup = sender

                ' Runs before ShowDialog returns in ShowParamSelectionForms, so SelectedData is
                ' read before the form is disposed. A selection puts its ID in hidden column 5,
                ' which becomes the parameter value, and its Name in column 3 for display. No
                ' selection resets those cells to 0 and an empty string.
                If objSearchForm.SelectedData IsNot Nothing Then
                    If dgvDetails.Rows(Me.lastSelectedRow) IsNot Nothing Then
                        dgvDetails.Rows(Me.lastSelectedRow).Cells(5).Value = objSearchForm.SelectedData.ID
                        dgvDetails.Rows(Me.lastSelectedRow).Cells(3).Value = objSearchForm.SelectedData.Name
                    End If
                Else
                    dgvDetails.Rows(Me.lastSelectedRow).Cells(5).Value = 0
                    dgvDetails.Rows(Me.lastSelectedRow).Cells(3).Value = ""
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " Business Logic "

    Private Sub BindData()
        Try
            cmbExportTypes.Items.Clear()
            cmbExportTypes.Items.Add(strCSV)
            cmbExportTypes.Items.Add(strExcel)
            ' Selecting index 0 makes CSV the default and raises
            ' cmbExportTypes_SelectedIndexChanged, which hides the existing-file option.
            cmbExportTypes.SelectedIndex = 0

            ' An exception from any service call in this method lands in the single Catch, which
            ' shows one generic message.
            objParamTypes = Common.Common.oWsUtiltiy.ExportDataParamTypeList(Common.Common.ObjUtilityAuthentication).BusinessObjectList

            ' Commands are requested for the logged-in employee. Parameters are loaded only when
            ' this call succeeds, so a failed command list leaves objParams Nothing and
            ' SetParamData shows no rows.
            Dim objCommandColl As Common.wsUtility.BusinessObjectOutOfExportDataCommand = Common.Common.oWsUtiltiy.ExportDataCommandList(cSession.LogedInEmployeeID, Common.Common.ObjUtilityAuthentication)
            If objCommandColl IsNot Nothing AndAlso objCommandColl.IsError = False Then
                Me.objCommands = objCommandColl.BusinessObjectList

                If Me.objCommands IsNot Nothing Then
                    ' If binding the data source raises SelectedIndexChanged, SetParamData runs
                    ' while objParams is still Nothing and only clears the grid; the real fill
                    ' comes from the Load handler.
                    Me.lstExportType.DataSource = Me.objCommands
                    Me.lstExportType.ValueMember = "CommandID"
                    Me.lstExportType.DisplayMember = "CommandName"
                End If

                Dim objParamColl As Common.wsUtility.BusinessObjectOutOfExportDataParam = Common.Common.oWsUtiltiy.ExportDataParamList(Common.Common.ObjUtilityAuthentication)
                If objParamColl IsNot Nothing AndAlso objParamColl.IsError = False Then
                    Me.objParams = objParamColl.BusinessObjectList
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Error occured while retrieving data", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SetParamData()
        Try
            ' Rebuilds all rows from scratch. Each row gets exactly six cells in the column order
            ' set by CreateGridColumnStyle: 0 ParamID, 1 ParamType, 2 display name, 3 value, 4
            ' lookup button or read-only filler, 5 hidden lookup ID.
            dgvDetails.Rows.Clear()

            If objParams IsNot Nothing AndAlso Me.lstExportType.SelectedValue IsNot Nothing Then

                'getting parameters of selected command
                Dim commandID As Integer = Me.lstExportType.SelectedValue
                Dim paramList As ArrayList = GetParamsByCommand(commandID)

                ' Rows are added while AllowUserToAddRows is on, and it is switched off
                ' afterwards, so the finished grid has no blank new row for the user to type into.
                dgvDetails.AllowUserToAddRows = True

                If paramList.Count > 0 Then

                    For Each objParam As Common.wsUtility.ExportDataParam In paramList

                        Dim row As New DataGridViewRow()
                        Dim dgvCell As DataGridViewCell

                        'create ID column
                        dgvCell = New DataGridViewTextBoxCell()
                        dgvCell.Value = objParam.ParamID
                        row.Cells.Add(dgvCell)
                        dgvCell.ReadOnly = True

                        'create parameter type column
                        dgvCell = New DataGridViewTextBoxCell()
                        dgvCell.Value = objParam.ParamType
                        row.Cells.Add(dgvCell)
                        dgvCell.ReadOnly = True

                        'create parameter name column
                        dgvCell = New DataGridViewTextBoxCell()
                        dgvCell.Value = objParam.ParamDisplayName
                        row.Cells.Add(dgvCell)
                        dgvCell.ReadOnly = True

                        'create value column - date (calendar) 
                        'check for value type
                        If objParam.ParamType = ExportDataTypes.DateTime Then
                            dgvCell = New CalendarCell()
                            dgvCell.Style.Format = "dd MMM yyyy"
                        Else
                            dgvCell = New DataGridViewTextBoxCell()
                        End If
                        row.Cells.Add(dgvCell)

                        'create value column - text or lookup
                        If objParam.ParamType = ExportDataTypes.Text OrElse objParam.ParamType = ExportDataTypes.DateTime OrElse objParam.ParamType = ExportDataTypes.Number Then
                            dgvCell = New DataGridViewTextBoxCell()
                            row.Cells.Add(dgvCell)
                            dgvCell.ReadOnly = True
                        Else
                            dgvCell = New DataGridViewButtonCell()
                            dgvCell.Value = ".."
                            row.Cells.Add(dgvCell)
                        End If

                        'create Hidden value column 
                        dgvCell = New DataGridViewTextBoxCell()
                        row.Cells.Add(dgvCell)

                        dgvDetails.Rows.Add(row)

                    Next

                End If

                dgvDetails.AllowUserToAddRows = False

            End If
        Catch ex As Exception
            MessageBox.Show("Error occured while setting parameters", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Linear filter over objParams that keeps the service's order and returns an empty list when
    ''' no parameter matches.
    ''' </summary>
    Private Function GetParamsByCommand(ByVal commandID As Integer) As ArrayList
        Dim paramList As New ArrayList()
        Dim objParam As Common.wsUtility.ExportDataParam

        For Each objParam In Me.objParams
            If objParam.CommandID = commandID Then
                paramList.Add(objParam)
            End If
        Next

        Return paramList
    End Function

    Private Sub CreateGridColumnStyle()
        Try
            Common.mCommon.GridStyling(dgvDetails)
            With Me.dgvDetails
                .AllowUserToAddRows = True
                .AutoGenerateColumns = False
                .MultiSelect = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = True
                .RowHeadersWidth = 22
                ' Allow multiline entry in cell
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                ' Columns 0 and 1 are created with width 0, and column 5 differs from the others
                ' only in its last argument. SetParamData, UpdateParamValues and the grid handlers
                ' address all six columns by index, so this order must not change.
                Dim objCols As DataGridViewColumnCollection = .Columns
                objCols.Clear()
                'Add ID column 
                objCols.Add(Common.mCommon.AddDataGridViewColumn("", "", 0, DataGridViewContentAlignment.MiddleLeft, False, Common.mCommon.GridColumnType.TextBox, ""))
                'paramter type column
                objCols.Add(Common.mCommon.AddDataGridViewColumn("", "", 0, DataGridViewContentAlignment.MiddleLeft, False, Common.mCommon.GridColumnType.TextBox, ""))
                'paramter name column
                objCols.Add(Common.mCommon.AddDataGridViewColumn("Name", "", 180, DataGridViewContentAlignment.MiddleLeft, False, Common.mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True))
                'paramter value column
                objCols.Add(Common.mCommon.AddDataGridViewColumn("Value", "", 180, DataGridViewContentAlignment.MiddleLeft, False, Common.mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True))
                ' add search column
                objCols.Add(Common.mCommon.AddDataGridViewColumn("", "", 25, DataGridViewContentAlignment.MiddleCenter, False, Common.mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True))
                'Add Hidden Value column
                objCols.Add(Common.mCommon.AddDataGridViewColumn("", "", 25, DataGridViewContentAlignment.MiddleCenter, False, Common.mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, False))
                objCols = Nothing
            End With
        Catch ex As Exception
            MessageBox.Show("Error occured while getting data", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowParamSelectionForms(ByVal exportDataType As Common.wsUtility.ExportDataParamType)
        Try
            ' ShowDialog blocks until the lookup closes, and by then searchForm_Closed has already
            ' copied the selection into the grid, so disposing in Finally comes after the value is
            ' used.
            searchForm = New frmDataExportLookup
            searchForm.CalritroOwner = Me
            searchForm.DataType = exportDataType
            searchForm.StartPosition = FormStartPosition.CenterParent
            searchForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If searchForm IsNot Nothing Then
                searchForm.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills Value on each parameter object from the grid row whose column 0 matches its ParamID; a
    ''' parameter with no matching row keeps its value. Lookup types take the hidden ID in column 5
    ''' (0 when empty), dates become an eight-digit yyyyMMdd string, and other types take column 3's
    ''' value, or Nothing when it is empty.
    ''' </summary>
    Private Sub UpdateParamValues(ByRef parameters() As Common.wsUtility.ExportDataParam)
        If parameters IsNot Nothing AndAlso parameters.Length > 0 Then
            For Each objParam As Common.wsUtility.ExportDataParam In parameters
                'get value
                For Each row As DataGridViewRow In Me.dgvDetails.Rows
                    If objParam.ParamID = CInt(row.Cells(0).Value) Then
                        If GetParamType(objParam.ParamType).IsLookup Then
                            objParam.Value = IIf(Common.Common.IsNullOrEmpty(row.Cells(5).Value), 0, row.Cells(5).Value)
                        Else
                            If objParam.ParamType = ExportDataTypes.DateTime Then
                                If Common.Common.IsNullOrEmpty(row.Cells(3).Value) Then
                                    objParam.Value = Nothing
                                Else
                                    ' Date.Parse reads the cell text with the current culture's
                                    ' rules before it is reformatted for the service.
                                    objParam.Value = Date.Parse(row.Cells(3).Value.ToString()).ToString("yyyyMMdd")
                                End If
                            Else
                                objParam.Value = IIf(Common.Common.IsNullOrEmpty(row.Cells(3).Value), Nothing, row.Cells(3).Value)
                            End If
                        End If
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub ExportData()
        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.lstExportType.SelectedItem IsNot Nothing Then
                ' This new instance is replaced by the matching command from objCommands, and the
                ' parameters are attached to that object.
                Dim objExportData As New Common.wsUtility.ExportDataCommand()
                Dim commandID As Integer = Me.lstExportType.SelectedValue
                For Each objHCommand As Common.wsUtility.ExportDataCommand In Me.objCommands
                    If objHCommand.CommandID = commandID Then
                        objExportData = objHCommand
                        Exit For
                    End If
                Next

                Dim paramList As ArrayList = GetParamsByCommand(commandID)
                If paramList IsNot Nothing AndAlso paramList.Count > 0 Then
                    ' Copies the ArrayList into a typed array because ExportDataParams takes an
                    ' array; a command with no parameters gets nothing attached.
                    Dim objParamList As Common.wsUtility.ExportDataParam() = New Common.wsUtility.ExportDataParam(paramList.Count - 1) {}
                    Dim i As Integer = 0
                    For Each objParam As Common.wsUtility.ExportDataParam In paramList
                        objParamList(i) = objParam
                        i = i + 1
                    Next
                    UpdateParamValues(objParamList)
                    objExportData.ExportDataParams = objParamList
                End If
                ' Uses the timeout from Common.Common.oWS for this export call.
                Common.Common.oWsUtiltiy.Timeout = Common.Common.oWS.GetServiceTimeout

                'export the data
                Dim objExportCommand As Common.wsUtility.BusinessObjectOutOfExportDataDetail = Common.Common.oWsUtiltiy.ExportedDataGetCompressed(objExportData, Common.Common.ObjUtilityAuthentication)
                ' Only the first element of BusinessObjectList is read; it carries the separator
                ' and the compressed export bytes. An error result or a Nothing list throws, and
                ' the Catch turns that into the generic export error message.
                If objExportCommand IsNot Nothing AndAlso objExportCommand.IsError = False AndAlso objExportCommand.BusinessObjectList IsNot Nothing Then
                    Dim strSeparator As String = objExportCommand.BusinessObjectList(0).Separator
                    Dim bExportedData() As Byte = objExportCommand.BusinessObjectList(0).ExportedData
                    Dim strExportedData As String = mCommon.Decompress(bExportedData)

                    If Not Common.Common.IsNullOrEmpty(strExportedData) Then
                        ' With translation on, only the header line is changed, by
                        ' TranslateExportHeadings.
                        If cSession.bUseLanguageTranslation Then
                            strExportedData = TranslateExportHeadings(strExportedData)
                        End If

                        ' Need to check Commands Personal Data

                        If objExportData.IsContainPersonalData Then
                        End If

                        ' Index 0 and 1 follow the order in which BindData added CSV and the
                        ' spreadsheet format. The success message appears only when the writer
                        ' returns True, so a cancelled save dialog shows nothing.
                        If cmbExportTypes.SelectedIndex = 0 Then
                            If ExportToCSV(strExportedData, strSeparator) Then
                                MessageBox.Show("Data exported successfully", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        ElseIf cmbExportTypes.SelectedIndex = 1 Then
                            If ExportToExcel(strExportedData, strSeparator) Then
                                MessageBox.Show("Data exported successfully", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                        End If
                    Else
                        MessageBox.Show("No data available to export", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    Throw New Exception
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Error occured while exporting data", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Restores the cursor on every path, including the thrown error.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Translates each '|'-separated heading on the first line with mCommon.TranslateText and joins
    ''' the lines again with vbCr; data lines are kept as they are. For example, a header 'Name|Age'
    ''' becomes the two translated words joined by '|'. Any exception returns the input unchanged,
    ''' because originalData is replaced only at the end.
    ''' </summary>
    Private Function TranslateExportHeadings(ByVal originalData As String)
        '' Get translation
        Dim itemTranslateString As String = String.Empty
        Dim itemTranslateArray() As String
        Dim translatedData As String = String.Empty


        Try
            Dim dataArray() As String = originalData.Split(Environment.NewLine)

            ' First line contains the headings
            If dataArray.Length > 0 Then

                Dim headingString As String = dataArray(0)

                If Not String.IsNullOrEmpty(headingString) Then
                    Dim headingArray() As String = headingString.Split("|")

                    For Each heading As String In headingArray
                        ' Adds '|' before every heading except the first, so the separator count
                        ' matches the original line.
                        If Not String.IsNullOrEmpty(itemTranslateString) Then
                            itemTranslateString &= "|"
                        End If
                        itemTranslateString &= mCommon.TranslateText(heading)
                    Next

                    If Not String.IsNullOrEmpty(itemTranslateString) Then
                        dataArray(0) = itemTranslateString
                    End If

                End If

                For Each singleRow As String In dataArray
                    If Not String.IsNullOrEmpty(translatedData) Then
                        translatedData &= vbCr
                    End If
                    translatedData &= singleRow
                Next

                If Not String.IsNullOrEmpty(translatedData) Then
                    originalData = translatedData
                End If
            End If

        Catch ex As Exception

        End Try

        Return originalData

    End Function

    ''' <summary>
    ''' Builds the default file name from the selected command's name with spaces removed, today's
    ''' date as yyyyMMdd, and the extension. For a command named 'Staff List' and ext 'csv', this is
    ''' 'StaffList' followed by eight date digits and '.csv'.
    ''' </summary>
    Private Function GetFileName(ByVal ext As String) As String
        Return (CType(Me.lstExportType.SelectedItem, Common.wsUtility.ExportDataCommand)).CommandName.Replace(" ", "") + Date.Now.Date.ToString("yyyyMMdd") + "." + ext
    End Function

    ''' <summary>
    ''' Returns True only after the file is written. A cancelled dialog ends the function without a
    ''' Return, so it yields False and ExportData shows no message.
    ''' </summary>
    Private Function ExportToCSV(ByVal data As String, ByVal sep As String) As Boolean
        Try

            Dim objFileDlg As New SaveFileDialog()

            objFileDlg.Title = "Save File As..."
            objFileDlg.FileName = GetFileName("csv")
            objFileDlg.Filter = "csv (*.csv)|*.csv"

            objFileDlg.AddExtension = True
            objFileDlg.FilterIndex = 0

            If objFileDlg.ShowDialog() = windows.forms.dialogresult.ok Then
                ' Commas in the data become spaces before the service separator becomes a comma,
                ' so field text cannot add columns. With separator '|', 'Smith, J|42' becomes
                ' 'Smith  J,42'. Doing the two steps the other way round would turn every
                ' separator into a space.
                data = data.Replace(",", " ").Replace(sep, ",")
                Dim path As String = objFileDlg.FileName
                'Write data to the file
                Dim sw As New System.IO.StreamWriter(path, False, System.Text.Encoding.UTF8)
                sw.Write(data)
                sw.Close()
                Return True
            End If

        Catch ex As Exception
            MessageBox.Show("Error occured while creating the file", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Writes the data as a worksheet through an OLE DB connection to an .xls file, treating the
    ''' sheet as a table. A sheet with the target name is dropped, recreated from the header line,
    ''' and filled with one INSERT per record. The target is either the file and worksheet picked in
    ''' pnlExistingFile, or a new file chosen in a save dialog with the table name Sheet1.
    ''' </summary>
    Private Function ExportToExcel(ByVal data As String, ByVal sep As String) As Boolean
        Dim cn As New OleDb.OleDbConnection()
        Dim cmd As New OleDb.OleDbCommand()

        Try

            Dim objFileDlg As New SaveFileDialog()
            Dim tblName As String = "Sheet1"
            Dim excelPath As String

            ' Existing-file mode needs a path that exists and a selected worksheet name; each
            ' failure shows its own message and returns False.
            If chkSaveToExistingFile.Checked Then
                If Not String.IsNullOrEmpty(Me.txtFileName.Text) Then

                    If System.IO.File.Exists(txtFileName.Text) Then
                        excelPath = Me.txtFileName.Text
                        If Me.cbWorksheet.Items.Count <= 0 OrElse Me.cbWorksheet.SelectedIndex <= -1 OrElse String.IsNullOrEmpty(Me.cbWorksheet.SelectedItem.ToString()) Then
                            MessageBox.Show("Please select a worksheet name to export.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return False
                        Else
                            'Set the existing work sheet name that is selected
                            tblName = Me.cbWorksheet.SelectedItem.ToString()
                        End If
                    Else
                        MessageBox.Show("File does not exist", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return False
                    End If
                Else
                    MessageBox.Show("Please select a file to export.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            Else
                Dim fileName As String = GetFileName("xls")
                tblName = "Sheet1"

                objFileDlg.Title = "Save File As..."
                objFileDlg.FileName = fileName
                objFileDlg.Filter = "XLS (*.xls)|*.xls"

                objFileDlg.AddExtension = True
                objFileDlg.FilterIndex = 0

                ' Cancelling the dialog leaves the function with its default value of False.
                If objFileDlg.ShowDialog() <> windows.forms.dialogresult.ok Then
                    Exit Function
                End If
                excelPath = objFileDlg.FileName

                ' Deletes any file already at the chosen path so the workbook is created fresh.
                If My.Computer.FileSystem.FileExists(excelPath) Then
                    Kill(excelPath)
                End If
            End If

            'create the excel file
            cn.ConnectionString = "Data Source=" & excelPath & ";Provider=Microsoft.Jet.OLEDB.4.0;Extended Properties=Excel 8.0;"
            cmd.Connection = cn
            cn.Open()

            Try
                ' Lists the workbook's tables (sheets), and if one has the target name it is
                ' dropped first so that CREATE TABLE can succeed. Errors in this check are ignored
                ' and the create step runs anyway.
                Dim dt As DataTable = cn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, Nothing)
                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    Dim tblCol() As Data.DataRow = dt.Select("TABLE_NAME ='" & tblName & "'")
                    If tblCol.Length > 0 Then
                        cmd.CommandText = "Drop Table [" & tblName & "]"
                        cmd.ExecuteNonQuery()
                    End If
                End If
            Catch ex As Exception
            End Try

            ' get column names to create header
            Dim cols As String() = data.Split(Environment.NewLine)(0).Split("|")
            cmd.CommandText = GetCreateCommandText(tblName, cols)
            cmd.ExecuteNonQuery()

            'insert data to the table
            Dim recs As String() = data.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            If recs.Length > 1 Then
                Dim start As Integer = 0
                Dim finish As Integer = recs.Length
                For Each rec As String In recs
                    ' Inserts the records with index 1 to recs.Length - 2. The header at index 0
                    ' is skipped, and so is the last element, which is empty when the text ends
                    ' with a line break. For 'H', 'A', 'B', '' (length 4), rows A and B are
                    ' inserted.
                    If start > 0 AndAlso start < finish - 1 Then
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = GetInsertCommandText(tblName, rec.Split("|"))
                        cmd.ExecuteNonQuery()
                    End If
                    start = start + 1
                Next
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("Error occured while creating the file", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' Disposing the connection closes it, so the file is released on both success and
            ' failure.
            cn.Dispose()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Every column gets the type string, with a comma after every column except the last. For
    ''' Sheet1 with headings Name and Age, the text is CREATE TABLE [Sheet1]([Name] string,[Age]
    ''' string).
    ''' </summary>
    Private Function GetCreateCommandText(ByVal tblName As String, ByVal data() As String) As String
        Dim sql As New System.Text.StringBuilder()
        sql.Append("CREATE TABLE [" + tblName + "](")
        If data IsNot Nothing AndAlso data.Length > 0 Then
            Dim i As Integer = 0
            Dim length As Integer = data.Length

            For Each item As String In data
                ' Every column is created as string, whatever the data holds.
                If i = length - 1 Then
                    sql.Append("[" + item + "] string")
                Else
                    sql.Append("[" + item + "] string,")
                End If
                i = i + 1
            Next
        End If
        sql.Append(")")
        Return sql.ToString()
    End Function

    ''' <summary>
    ''' Every value is inserted as a quoted string with single quotes doubled, so O'Neil and 42 give
    ''' INSERT INTO [Sheet1] VALUES ('O''Neil','42'). The value count has to match the column count
    ''' taken from the header line.
    ''' </summary>
    Private Function GetInsertCommandText(ByVal tblName As String, ByVal data() As String) As String
        Dim sql As New System.Text.StringBuilder()
        sql.Append("INSERT INTO [" + tblName + "] VALUES (")
        If data IsNot Nothing AndAlso data.Length > 0 Then
            Dim i As Integer = 0
            Dim length As Integer = data.Length

            For Each item As String In data
                item = item.Replace("'", "''")
                If i = length - 1 Then
                    sql.Append("'" + item + "'")
                Else
                    sql.Append("'" + item + "',")
                End If
                i = i + 1
            Next
        End If
        sql.Append(")")
        Return sql.ToString()
    End Function

    ''' <summary>
    ''' Linear search over objParamTypes by ParamTypeID; returns Nothing when the list is empty or
    ''' no type matches, which dgvDetails_CellClick checks for.
    ''' </summary>
    Private Function GetParamType(ByVal paramType As Integer) As Common.wsUtility.ExportDataParamType
        If Me.objParamTypes IsNot Nothing AndAlso Me.objParamTypes.Length > 0 Then
            Dim objeParamType As Common.wsUtility.ExportDataParamType
            For Each objeParamType In Me.objParamTypes
                If objeParamType.ParamTypeID = paramType Then
                    Return objeParamType
                End If
            Next
        End If
        Return Nothing
    End Function

#End Region

    Private Sub cmbExportTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbExportTypes.Click


    End Sub

    Private Sub cmbExportTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExportTypes.SelectedIndexChanged


        ' The existing-file option applies only to the spreadsheet format at index 1. Switching
        ' away from it unchecks the box, and the CheckedChanged handler then hides pnlExistingFile
        ' too.
        If cmbExportTypes.SelectedIndex = 1 Then

            chkSaveToExistingFile.Visible = True

        Else
            chkSaveToExistingFile.Visible = False
            chkSaveToExistingFile.Checked = False
        End If

    End Sub

    Private Sub chkSaveToExistingFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSaveToExistingFile.CheckedChanged

        ' The panel holds the file path and worksheet list that ExportToExcel reads in
        ' existing-file mode.
        pnlExistingFile.Visible = chkSaveToExistingFile.Checked

    End Sub

    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        Try
            Dim dlgOpenFile As New OpenFileDialog
            'Set the allowed extensions
            dlgOpenFile.Filter = "Excel files (*.xls)|*.xls"
            'Set the current extension selected
            dlgOpenFile.FilterIndex = 1
            'Enforce check when extension is not specified in the file name
            dlgOpenFile.AddExtension = True
            Me.Cursor = Cursors.WaitCursor
            If (dlgOpenFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

                If dlgOpenFile.FileName = "" Then
                    MessageBox.Show("Please select a file to export.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                Dim file As New System.IO.FileInfo(dlgOpenFile.FileName)
                If Not file.Exists Then
                    MessageBox.Show("File does not exist.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                ' Stores the full path for ExportToExcel and fills cbWorksheet from the workbook.
                ' If no sheets are found, ExportToExcel later asks for a worksheet to be selected.
                Me.txtFileName.Text = file.FullName.Trim()
                GetExcelSheetNames(file.FullName)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills cbWorksheet with each table name from the OLE DB schema, with apostrophes removed.
    ''' Returns True only when at least one name was added and the first one selected. The
    ''' connection and schema table are released in Finally on every path.
    ''' </summary>
    Private Function GetExcelSheetNames(ByVal excelFile As String) As Boolean
        Dim providerString As String
        Dim cn As OleDb.OleDbConnection = Nothing
        Dim dtSheetNames As DataTable = Nothing
        Me.cbWorksheet.Items.Clear()
        Try
            providerString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & excelFile & ";Extended Properties=Excel 8.0;"
            cn = New OleDb.OleDbConnection(providerString)

            If cn.State <> ConnectionState.Open Then cn.Open()

            'Get the list of sheets available in the excel file
            dtSheetNames = cn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, Nothing)

            If dtSheetNames Is Nothing Then
                Return False
            End If

            'Update the combo box with the list of sheets available in the excel file
            For Each dr As DataRow In dtSheetNames.Rows
                Me.cbWorksheet.Items.Add(dr.Item("TABLE_NAME").ToString().Trim().Replace("'", ""))
            Next
            'Set the selected index of combo box to the 1st sheet
            If Me.cbWorksheet.Items.Count > 0 AndAlso Me.cbWorksheet.SelectedIndex < 0 Then
                Me.cbWorksheet.SelectedIndex = 0
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        Finally
            If cn IsNot Nothing Then
                If cn.State <> ConnectionState.Closed Then
                    cn.Close()
                End If
                cn.Dispose()

                If dtSheetNames IsNot Nothing Then
                    dtSheetNames.Dispose()
                End If
            End If
        End Try
    End Function

    Private Sub btnOTPOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOTPOK.Click
        Try
            ' The text length must be exactly 6, matching the six-digit range that
            ' SendEmailOneTimePasscode produces. Non-numeric text makes CDbl throw, and the Catch
            ' shows that exception's message.
            If txtOneTimePassCode.Text.Length <> 6 Or txtOneTimePassCode.Text = String.Empty Then
                MessageBox.Show("Entered code should be 6 digit.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' On a match the panel closes and the export runs with the parameters currently in the
            ' grid. A wrong code clears the box so the same stored code can be entered again.
            If randomNumber = CDbl(txtOneTimePassCode.Text) Then
                pnlOTPConfirmation.Visible = False
                ExportData()
            Else
                MessageBox.Show("Entered code is incorrect..." & Environment.NewLine & "Please enter the correct code.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtOneTimePassCode.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnOTPCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOTPCancel.Click

        Try
            pnlOTPConfirmation.Visible = False
            ' Clears the stored code, so a new code has to start again from the Export button.
            randomNumber = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lnkResendOTP_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkResendOTP.LinkClicked

        Try
            ' Sends a new code that replaces randomNumber, so only the latest emailed code
            ' matches; the send result is not checked here.
            SendEmailOneTimePasscode()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Function SendEmailOneTimePasscode() As Boolean

        Dim EmailSent As Boolean = False

        Try

            ' Sets the session's user name and password on Common.Common.oWS before the mail is
            ' sent.
            Dim objAuth As New Common.ws.cCalritroAuthentication
            objAuth.UserName = cSession.UserName
            objAuth.Password = cSession.Password

            Common.Common.oWS.cCalritroAuthenticationValue = objAuth

            Dim objMail As New cMail
            Dim dsEmpData As DataSet = cSession.EmployeeData
            Dim rngBytes(3) As Byte
            Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider
                rng.GetBytes(rngBytes)
            End Using
            ' Four random bytes are read as an unsigned integer, taken mod 899999 and added to
            ' 100000. This gives a code from 100000 to 999998, always six digits. For example,
            ' 1,000,000 mod 899,999 is 100,001, giving 200,001.
            randomNumber = 100000 + CInt(BitConverter.ToUInt32(rngBytes, 0) Mod 899999UI)

            ' The code reaches cMail inside the employee DataSet. An OTP string column is added to
            ' tblEmployee if it is missing, and the code goes into row 0.
            If Not dsEmpData.Tables("tblEmployee").Columns.Contains("OTP") Then
                Dim objCol As New DataColumn("OTP", System.Type.GetType("System.String"))
                dsEmpData.Tables("tblEmployee").Columns.Add(objCol)
            End If

            dsEmpData.Tables("tblEmployee").Rows(0).Item("OTP") = randomNumber

            ' Returns what objMail.Send reports, and btnExport_Click shows the code panel only
            ' when this is True. On an exception the message is shown and False is returned.
            EmailSent = objMail.Send(cMail.enumMailType.TwoFactorAuthenticateExportPerData, dsEmpData, False, "", "", Nothing, "", Nothing, "", True, False, "", False)

            Return EmailSent

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return EmailSent
        End Try

    End Function

#End Region

End Class
