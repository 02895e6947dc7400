' Lets a user create or edit an export data command: its name, stored procedure name, comment, a
' personal-data flag and a grid of parameters, each with a display name, procedure parameter name
' and data type. On load the grid columns are built, with the type list fetched from the utility
' service, and then the selected command's parameters are loaded into a DataTable. That table's
' changes are accepted so that only later edits are tracked. Saving checks the user's right and
' validates, then sends the command with only the changed parameter rows, each marked Create,
' Modify or Delete, and finally refreshes the owning search form and closes. SelectedItem must be
' set before the form loads; if it is left as Nothing, the form creates a new command.
Imports Calritro.View.CommonC.CCollections
Imports Calritro.View.CommonC.CCollections.CCollection
Imports Calritro.View.UILib.GUI
Imports Calritro.View.Common
Public Class frmDataExportRequest
    ''' <summary>
    ''' The command being edited. Nothing means a new command, and SaveData then creates one here;
    ''' after a failed create it is reset to Nothing.
    ''' </summary>
    Private selItem As wsUtility.ExportDataCommand
    ''' <summary>
    ''' Backing table for the parameter grid. Its row states (Added, Modified, Deleted) record the
    ''' user's edits since BindData accepted the loaded rows, and both ValidateData and SaveData
    ''' depend on them.
    ''' </summary>
    Private dtMain As DataTable

#Region "INITIALIZATION"
    ''' <summary>
    ''' Read by BindData during Load, so it has to be assigned before the form is shown to edit an
    ''' existing command.
    ''' </summary>
    Public Property SelectedItem() As wsUtility.ExportDataCommand
        Get
            Return selItem
        End Get
        Set(ByVal Value As wsUtility.ExportDataCommand)
            selItem = Value
        End Set
    End Property

    ''' <summary>
    ''' The service URL is set here so it is in place before Load calls Common.oWsUtiltiy for the
    ''' type list and parameters.
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Common.SetBusinessServiceURL(wsList.UtilityService)
    End Sub

    ''' <summary>
    ''' Columns have to exist before BindData attaches the data source. The flag is cleared first so
    ''' that a new command defaults to the No radio button.
    ''' </summary>
    Private Sub frmDataExportRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bContainPersonalData = False
        CreateGridColumnStyle()
        BindData()
    End Sub

#End Region

#Region "EVENTS"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveData()
    End Sub
#End Region

#Region "METHODS"
    Private Sub BindData()
        Try
            ' With a selected command, its header fields and flag are copied to the controls and
            ' its parameters are fetched by CommandID.
            If (Not selItem Is Nothing) Then
                txtName.Text = selItem.CommandName
                txtSPName.Text = selItem.CommandSPName
                txtComment.Text = selItem.Comment
                bContainPersonalData = selItem.IsContainPersonalData
                'get the data access key params details
                Dim oResult As wsUtility.BusinessObjectOutOfExportDataParam = _
                    Common.oWsUtiltiy.ExportDataParamSelect(selItem.CommandID, Common.ObjUtilityAuthentication)
                ' A missing or failed result still gives an empty four-column table, so the grid
                ' stays usable and the user can enter parameters.
                If (Not oResult Is Nothing AndAlso Not oResult.IsError) Then
                    dtMain = ConvertToTable(oResult.BusinessObjectList)
                Else
                    dtMain = ConvertToTable(Nothing)
                    MessageBox.Show("Error occured while loading parameters", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                dtMain = ConvertToTable(Nothing)
            End If

            Dim oDv As DataView = dtMain.DefaultView
            oDv.AllowDelete = True
            oDv.AllowEdit = True
            oDv.AllowNew = True
            ' This marks every loaded row Unchanged. Without it, each loaded parameter would count
            ' as Added, GetChanges would return them all, and they would be sent again as new
            ' parameters.
            dtMain.AcceptChanges()
            dgvDetails.DataSource = oDv
            Common.GridStylingSetEditableColor(dgvDetails)

            ' Setting one radio button fires its CheckedChanged handler, which writes the same
            ' value back to bContainPersonalData.
            If bContainPersonalData Then
                rbContainPersonalDataYes.Checked = True
            Else
                rbContainPersonalDataNo.Checked = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CreateGridColumnStyle()
        Try
            GridStyling(dgvDetails)
            dgvDetails.AllowUserToAddRows = True
            dgvDetails.AllowUserToDeleteRows = True
            ' Automatic generation is turned off, so only the four columns defined below appear,
            ' whatever extra columns the bound table has.
            dgvDetails.AutoGenerateColumns = False
            dgvDetails.MultiSelect = False
            dgvDetails.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvDetails.AllowUserToResizeColumns = True
            dgvDetails.RowHeadersWidth = 22
            dgvDetails.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            'Create combo box column
            Dim arrParamType As wsUtility.ExportDataParamType() = Common.oWsUtiltiy.ExportDataParamTypeList(Common.ObjUtilityAuthentication).BusinessObjectList
            With dgvDetails.Columns
                .Clear()

                .Add(Common.AddDataGridViewColumn("", "ParamID"))
                .Add(Common.AddDataGridViewColumn("Display Name", "ParamDisplayName", 170, False, colMaxLength:=200))
                .Add(Common.AddDataGridViewColumn("SP Param Name", "ParamSPName", 170, False, colMaxLength:=50))
                ' The combo shows ParamTypeName and stores ParamTypeID in the row's ParamType
                ' field, which ConvertToTable types as Int32.
                Dim colParticipantList As DataGridViewComboBoxColumn = Common.AddDataGridViewColumn("Data Type", "ParamType", 200, colType:=Common.GridColumnType.ComboBox)
                colParticipantList.DataSource = arrParamType
                colParticipantList.DisplayMember = "ParamTypeName"
                colParticipantList.ValueMember = "ParamTypeID"
                .Add(colParticipantList)

            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the grid's table with columns ParamDisplayName, ParamID, ParamType and ParamSPName.
    ''' Nothing as input gives an empty table with the same columns, which BindData relies on for
    ''' new commands and load errors.
    ''' </summary>
    Private Function ConvertToTable(ByVal subDataArr As wsUtility.ExportDataParam()) As DataTable
        Try
            Dim dtDetails As New DataTable
            dtDetails.Columns.Add("ParamDisplayName")
            dtDetails.Columns.Add("ParamID")
            dtDetails.Columns.Add("ParamType", Type.GetType("System.Int32"))
            dtDetails.Columns.Add("ParamSPName")

            If (Not subDataArr Is Nothing) Then
                Dim dataRow As DataRow
                For Each param As wsUtility.ExportDataParam In subDataArr
                    dataRow = dtDetails.NewRow
                    dataRow("ParamDisplayName") = param.ParamDisplayName
                    dataRow("ParamID") = param.ParamID
                    dataRow("ParamType") = param.ParamType
                    dataRow("ParamSPName") = param.ParamSPName
                    dtDetails.Rows.Add(dataRow)
                Next
            End If

            Return dtDetails
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows its own message. Name and SP
    ''' name must be non-empty. Only changed rows that are Added or Modified must have all three
    ''' parameter fields, so deleted rows are not checked. Duplicates are then checked over the
    ''' whole table, including unchanged rows.
    ''' </summary>
    Private Function ValidateData() As Boolean
        If String.IsNullOrEmpty(txtName.Text) Then
            MessageBox.Show("Name is required, Please enter a name", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        If String.IsNullOrEmpty(txtSPName.Text) Then
            MessageBox.Show("SP Name is required, Please enter a SP name", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        If (Not dtMain Is Nothing) Then
            Dim dtChange As DataTable = dtMain.GetChanges
            If (Not dtChange Is Nothing AndAlso dtChange.Rows.Count > 0) Then
                'check each row has the required data
                For Each dr As DataRow In dtChange.Rows
                    If (dr.RowState = DataRowState.Added Or dr.RowState = DataRowState.Modified) Then
                        If Common.IsNullOrEmpty(dr("ParamDisplayName")) Then
                            MessageBox.Show("Parameter name is required, please enter a parameter name", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Return False
                        End If
                        If Common.IsNullOrEmpty(dr("ParamSPName")) Then
                            MessageBox.Show("SP Parameter name is required, please enter a SP parameter name", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Return False
                        End If
                        If Common.IsNullOrEmpty(dr("ParamType")) Then
                            MessageBox.Show("Parameter type is required, please select a parameter type", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Return False
                        End If
                    End If
                Next
            End If

            'Now that the values are good, check for dup
            If Not ValidateDuplicates(dtMain) Then
                MessageBox.Show("Duplicate Parameter names found", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' The Exit Sub after a failed rights check still runs the Finally block, so the wait cursor is
    ''' always restored.
    ''' </summary>
    Private Sub SaveData()
        Try
            Me.Cursor = Cursors.WaitCursor
            'verify user rights
            If Not frmUserRightsValidate.VerifyUserRight(UserModuleActivity.ExportDataRequestMaintenance, UserAccessRight.AccessLevelReadAdd, cSession.LogedInEmployeeID, True) Then
                MessageBox.Show("You don't have permission to modify this information.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If ValidateData() Then
                ' A new command gets the logged-in employee as creator and the Create mode. An
                ' existing one is sent as Modify.
                If (selItem Is Nothing) Then
                    selItem = New wsUtility.ExportDataCommand
                    selItem.CreatedBy = cSession.LogedInEmployeeID
                    selItem.ObjectMode = wsUtility.ObjectState.Create
                Else
                    selItem.ObjectMode = wsUtility.ObjectState.Modify
                End If
                selItem.CommandName = txtName.Text.Trim
                selItem.CommandSPName = txtSPName.Text.Trim
                selItem.Comment = txtComment.Text.Trim
                ' Only edited rows are sent. With no grid edits, GetChanges returns Nothing, and
                ' ConvertToArray then returns Nothing, so ExportDataParams is left Nothing.
                selItem.ExportDataParams = ConvertToArray(dtMain.GetChanges)
                selItem.IsContainPersonalData = bContainPersonalData

                Dim oResult As wsUtility.BusinessObjectOutOfInt32 = Common.oWsUtiltiy.ExportDataCommandSave(selItem, Common.ObjUtilityAuthentication)
                ' The cursor is reset before the message box so the wait cursor does not show
                ' while the message waits. RefreshParent runs before Close so the owner reloads
                ' while this form still holds its reference.
                If (Not oResult.IsError) Then
                    Cursor = Cursors.Default
                    MessageBox.Show("Changes saved successfully", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    RefreshParent()
                    Close()
                Else
                    ' dtMain keeps its pending changes after a failed save, so the same edits can
                    ' be sent again on the next try.
                    bContainPersonalData = rbContainPersonalDataYes.Checked
                    ' A command that was not created is sent as Create again on the next save.
                    If (selItem.ObjectMode = wsUtility.ObjectState.Create) Then
                        selItem = Nothing
                    End If
                    ' Error code 1003 shows a duplicate-name message. Any other service error
                    ' shows a general save message and leaves the form open.
                    If (oResult.ErrorCode = 1003) Then
                        MessageBox.Show("Command Name already exists", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        MessageBox.Show("Error occured while saving", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Error occured while saving", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function ConvertToArray(ByVal dtData As DataTable) As wsUtility.ExportDataParam()
        Try
            If (Not dtData Is Nothing AndAlso dtData.Rows.Count > 0) Then
                Dim arrResult(dtData.Rows.Count - 1) As wsUtility.ExportDataParam
                Dim i As Integer = 0
                For Each dr As DataRow In dtData.Rows
                    arrResult(i) = New wsUtility.ExportDataParam
                    ' Values are copied only for rows that still have a current version. Any "@"
                    ' is stripped from the SP parameter name, so "@From" and "From" are sent the
                    ' same way.
                    If (dr.RowState = DataRowState.Added OrElse dr.RowState = DataRowState.Modified) Then
                        arrResult(i).ParamDisplayName = dr.Item("ParamDisplayName")
                        arrResult(i).ParamSPName = dr.Item("ParamSPName").ToString.Replace("@", "")
                        arrResult(i).ParamType = dr.Item("ParamType")
                    End If
                    ' ParamID is read from the Original version because a deleted row has no
                    ' current values to read. Added rows have no Original version, so they are
                    ' sent without an ID.
                    If (dr.RowState = DataRowState.Deleted OrElse dr.RowState = DataRowState.Modified) Then
                        arrResult(i).ParamID = dr.Item("ParamID", DataRowVersion.Original)
                    End If
                    arrResult(i).ObjectMode = GetObjectState(dr.RowState)
                    i += 1
                Next
                Return arrResult
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Maps a DataRow state to the service's object mode. Any state other than Added, Deleted or
    ''' Modified maps to None.
    ''' </summary>
    Private Function GetObjectState(ByVal rowState As DataRowState) As wsUtility.ObjectState
        If rowState = DataRowState.Added Then
            Return wsUtility.ObjectState.Create
        ElseIf rowState = DataRowState.Deleted Then
            Return wsUtility.ObjectState.Delete
        ElseIf rowState = DataRowState.Modified Then
            Return wsUtility.ObjectState.Modify
        Else
            Return wsUtility.ObjectState.None
        End If
    End Function

    ''' <summary>
    ''' Only an owner of type frmDataExportRequestSearch is told to reload its list. Errors during
    ''' the refresh are ignored, so they never block the close that follows.
    ''' </summary>
    Private Sub RefreshParent()
        Try
            If (Not CalritroOwner Is Nothing) Then
                If (TypeOf (CalritroOwner) Is frmDataExportRequestSearch) Then
                    Dim frmDataExportRequestSearch As frmDataExportRequestSearch = CalritroOwner
                    frmDataExportRequestSearch.RereshData()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compares every pair of non-deleted rows by position, skipping a row against itself. Display
    ''' names and SP names are each compared case-insensitively, so "StartDate" in one row and
    ''' "startdate" in another gives False. Any exception also gives False, which ValidateData
    ''' reports as duplicates.
    ''' </summary>
    Private Function ValidateDuplicates(ByVal dt As DataTable) As Boolean
        Try
            Dim iXRow As Integer = 0
            Dim iYRow As Integer = 0
            If (Not dt Is Nothing And dt.Rows.Count > 0) Then
                For Each drX As DataRow In dt.Rows
                    iYRow = 0
                    For Each drY As DataRow In dt.Rows
                        If ((drX.RowState <> DataRowState.Deleted) AndAlso (drY.RowState <> DataRowState.Deleted)) Then
                            If (drX("ParamDisplayName").ToString().Equals(drY("ParamDisplayName").ToString(), StringComparison.OrdinalIgnoreCase) AndAlso iYRow <> iXRow) Then
                                Return False
                            End If
                            If (drX("ParamSPName").ToString().Equals(drY("ParamSPName").ToString(), StringComparison.OrdinalIgnoreCase) AndAlso iYRow <> iXRow) Then
                                Return False
                            End If
                        End If
                        iYRow += 1
                    Next
                    iXRow += 1
                Next
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

    ''' <summary>
    ''' This handler and the No handler below each set the same field, so the flag matches the pair
    ''' whichever button fires first.
    ''' </summary>
    Private Sub rbContainPersonalDataYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbContainPersonalDataYes.CheckedChanged
        Try
            If rbContainPersonalDataYes.Checked Then
                bContainPersonalData = True
            Else
                bContainPersonalData = False
            End If

        Catch ex As Exception
            ' show error
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbContainPersonalDataNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbContainPersonalDataNo.CheckedChanged
        Try
            If rbContainPersonalDataNo.Checked Then
                bContainPersonalData = False
            Else
                bContainPersonalData = True
            End If

        Catch ex As Exception
            'show error
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Personal-data flag mirrored from the radio buttons. It is written to the command in SaveData
    ''' and reread from the Yes button after a failed save.
    ''' </summary>
    Private bContainPersonalData As Boolean
End Class
