' A modal dialog that edits one corporate lead contact and the list of communication entries
' attached to it. The caller fills InDataSet and the flag properties before showing the form, and
' Load turns them into control values and a grid bound to dtLeadContactCommunication. While the
' user edits the grid, its cell events enforce per-row rules. The Update and Delete buttons run
' ValidateInput, build a new dataset holding one tblLeadContact row plus a communication table
' with an added bDelete column, store it in OutDataSet and close the form. Only those two handlers
' assign the result, so closing the form any other way leaves OutDataSet as the caller left it.
Imports Calritro.View.Common
Imports Calritro.View.Common.wsReference
Imports System.ComponentModel
Imports System.Text.RegularExpressions
''' <summary>
''' The grid edits dtLeadContactCommunication directly. All other input and output passes through
''' the public properties, which the caller sets before the form loads and reads after it closes.
''' </summary>
Public Class frmLeadNewContactCorporate
    Inherits Calritro.View.Common.frmBase

    ''' <summary>
    ''' A value of 0 marks a new contact and is written to the output as DBNull. ValidateInput
    ''' overwrites it with the LeadContactID from the input row when one exists.
    ''' </summary>
    Private intLeadContactIDIN As Integer = 0
    ''' <summary>
    ''' Assigned only by btnUpdate_Click and btnDelete_Click, just before the form closes.
    ''' </summary>
    Private dsOutDataset As DataSet
    ''' <summary>
    ''' Holds either a tblLeadContact row (editing an existing contact) or a tblLeadContactAll table
    ''' (adding a new one). Load reads its Tables near the end unconditionally, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Private dsInDataset As DataSet
    ''' <summary>
    ''' Its tblCommunicationType rows list the communication types a main contact must have;
    ''' ValidateInput checks them.
    ''' </summary>
    Private dsInValidateNewContact As DataSet
    ''' <summary>
    ''' Acts as the grid's data source. Load gives this instance six columns, then replaces it with
    ''' the input's own communication table when editing, so later grid edits change that table in
    ''' the caller's dataset.
    ''' </summary>
    Private dtLeadContactCommunication As New DataTable("tblLeadContactCommunication")
    Private bDesableDeleteButton As Boolean
    ''' <summary>
    ''' Stays True while Load sets chkMainContact, so the confirmation in
    ''' chkMainContact_CheckedChanged does not fire for loaded values.
    ''' </summary>
    Private bFormLoadChkChange As Boolean = True
    Private bInactiveDeleteContactIn As Boolean = False
    Private bLeadContact As Boolean = False
    ''' <summary>
    ''' Passed to the credentials dialog. Load overwrites it from the input row's EmployeeID, with
    ''' null becoming 0.
    ''' </summary>
    Private iEmployeeID As Integer = 0
    ''' <summary>
    ''' Filters the contact category list in BindContactCategory. A value of 0 or less falls back to
    ''' customer type 2.
    ''' </summary>
    Private iCustomerTypeID As Integer = 0
    ''' <summary>
    ''' Both employee datasets are handed to the credentials dialog and replaced by its results when
    ''' that dialog returns OK.
    ''' </summary>
    Private mdsEmp As DataSet
    Private mdsEmpRole As DataSet

    Public Property isLeadContact() As Boolean
        Get
            Return bLeadContact
        End Get
        Set(ByVal value As Boolean)
            bLeadContact = value
        End Set
    End Property

    Public Property EmployeeID() As Integer
        Get
            Return iEmployeeID
        End Get
        Set(ByVal value As Integer)
            iEmployeeID = value
        End Set
    End Property

    Public Property CustomerTypeID() As Integer
        Get
            Return iCustomerTypeID
        End Get
        Set(ByVal value As Integer)
            iCustomerTypeID = value
        End Set
    End Property


    Public Property EmployeeData() As DataSet
        Get
            Return mdsEmp
        End Get
        Set(ByVal value As DataSet)
            mdsEmp = value
        End Set
    End Property

    Public Property EmployeePermissionData() As DataSet
        Get
            Return mdsEmpRole
        End Get
        Set(ByVal value As DataSet)
            mdsEmpRole = value
        End Set
    End Property

    ''' <summary>
    ''' ValidateInput reads this dataset only when chkMainContact is checked and the communication
    ''' table has rows.
    ''' </summary>
    Public Property InValidateNewContact() As DataSet
        Get
            Return dsInValidateNewContact
        End Get
        Set(ByVal value As DataSet)
            dsInValidateNewContact = value
        End Set
    End Property

    ''' <summary>
    ''' ValidateInput writes through this property, so its value after validation comes from the
    ''' input row rather than from the caller.
    ''' </summary>
    Public Property intLeadContactID() As Integer
        Get
            Return intLeadContactIDIN
        End Get
        Set(ByVal value As Integer)
            intLeadContactIDIN = value
        End Set
    End Property

    Public Property InDataSet() As DataSet
        Get
            Return dsInDataset
        End Get
        Set(ByVal value As DataSet)
            dsInDataset = value
        End Set
    End Property

    Public Property OutDataSet() As DataSet
        Get
            Return dsOutDataset
        End Get
        Set(ByVal value As DataSet)
            dsOutDataset = value
        End Set
    End Property

    ''' <summary>
    ''' Load disables the Delete button when either this flag or bInactiveDeleteContact is True.
    ''' </summary>
    Public Property bDesableDelete() As Boolean
        Get
            Return bDesableDeleteButton
        End Get
        Set(ByVal value As Boolean)
            bDesableDeleteButton = value
        End Set
    End Property

    Public Property bInactiveDeleteContact() As Boolean
        Get
            Return bInactiveDeleteContactIn
        End Get
        Set(ByVal value As Boolean)
            bInactiveDeleteContactIn = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the form from InDataSet: Title combo, contact categories, grid columns, then contact
    ''' fields when editing. It finishes by fixing the Delete button state and the Active checkbox.
    ''' </summary>
    Private Sub frmLeadNewContactCorporate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bFormLoadChkChange = True
        Dim dsTitle As DataSet
        ' The call's return value is not kept. The Title list is read back from
        ' cSession.ReferenceData just below, so that entry must exist after this call; otherwise
        ' lstReferenceData stays Nothing and the loop throws, ending Load.
        Common.GetReferenceData(New ReferenceDataType() {ReferenceDataType.Title})
        Dim lstReferenceData As List(Of ReferenceData) = Nothing
        Dim dtReferenceData As DataTable = New DataTable
        dtReferenceData.Columns.Add("ID", Type.GetType("System.Int32"))
        dtReferenceData.Columns.Add("Name", Type.GetType("System.String"))
        cSession.ReferenceData.TryGetValue(ReferenceDataType.Title, lstReferenceData)

        For Each drData As ReferenceData In lstReferenceData
            dtReferenceData.Rows.Add(New Object() {drData.ID, drData.Name})
        Next drData

        If (Not dtReferenceData Is Nothing) Then
            With Me.cmbTitle
                .DataSource = dtReferenceData
                .DisplayMember = "Name"
                .ValueMember = "ID"
            End With

        End If

        'Gets contact category list and assign to combobox on contact detail screen
        BindContactCategory()

        ' Rows can only be added through btnAdd_Click, and AutoGenerateColumns is off because the
        ' columns are defined explicitly below.
        mCommon.GridStyling(Me.dgvCommunication)
        With Me.dgvCommunication
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AutoGenerateColumns = False
            .EnableHeadersVisualStyles = False
            .RowHeadersVisible = True
            .RowHeadersWidth = 22
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .ScrollBars = ScrollBars.Both
        End With

        ' Although the variable is named dsTitle, it holds the communication type list. Its
        ' tblCommunicationType view feeds the type combo column.
        dsTitle = oWS.CommunicationTypeList(0, cSession.DealerCode)
        ' These column names must match the DataPropertyName values of the grid columns and the
        ' positional Rows.Add calls in the Update and Delete handlers.
        dtLeadContactCommunication.Columns.Add("LeadContactCommunicationID", Type.GetType("System.Int32"))
        dtLeadContactCommunication.Columns.Add("CommunicationTypeID", Type.GetType("System.Int32"))
        dtLeadContactCommunication.Columns.Add("CommunicationData", Type.GetType("System.String"))
        dtLeadContactCommunication.Columns.Add("bPreferredMedium", Type.GetType("System.Boolean"))
        dtLeadContactCommunication.Columns.Add("bDisable", Type.GetType("System.Boolean"))
        dtLeadContactCommunication.Columns.Add("bPreferenceService", Type.GetType("System.Boolean"))

        ' When the service returns Nothing, the grid gets no columns or data source and no input
        ' fields are loaded.
        If (Not dsTitle Is Nothing) Then
            With dgvCommunication.Columns
                .Clear()
                ' The cell handlers below address cells by index, so this order must be kept: 0 is
                ' the type, 1 the data, 2 the preferred flag, 3 bDisable, 4 the preference service
                ' flag.
                .Add(mCommon.AddDataGridViewColumn("Communication Type", "CommunicationTypeID", 120, DataGridViewContentAlignment.MiddleLeft, False, mCommon.GridColumnType.Combo, "", Nothing, dsTitle.Tables("tblCommunicationType").DefaultView, "Name", "CommunicationTypeID", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
                .Add(mCommon.AddDataGridViewColumn("Communication Data", "CommunicationData", 150, DataGridViewContentAlignment.MiddleLeft, False, mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
                .Add(mCommon.AddDataGridViewColumn("Preferred Medium", "bPreferredMedium", 70, DataGridViewContentAlignment.MiddleCenter, False, mCommon.GridColumnType.CheckBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
                .Add(mCommon.AddDataGridViewColumn("bDisable", "bDisable", 70, DataGridViewContentAlignment.MiddleCenter, True, mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, False, 2, Nothing, False))
                .Add(mCommon.AddDataGridViewColumn("TPS/FPS/MPS", "bPreferenceService", 90, DataGridViewContentAlignment.MiddleCenter, False, mCommon.GridColumnType.CheckBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
            End With

            If (Not dsInDataset Is Nothing) Then


                ' Editing an existing contact: only the first row of tblLeadContact is read.
                If (dsInDataset.Tables.Contains("tblLeadContact")) Then
                    Me.cmbTitle.SelectedValue = dsInDataset.Tables("tblLeadContact").Rows(0).Item("TitleID")
                    Me.txtFirstName.Text = dsInDataset.Tables("tblLeadContact").Rows(0).Item("FirstName")
                    Me.txtLastName.Text = dsInDataset.Tables("tblLeadContact").Rows(0).Item("LastName")
                    ' IIf evaluates both branches, so both calls read the row. Null or empty
                    ' designations become an empty string.
                    Me.txtDesignation.Text = IIf(IsNullOrEmpty(dsInDataset.Tables("tblLeadContact").Rows(0).Item("Designation")), "", dsInDataset.Tables("tblLeadContact").Rows(0).Item("Designation"))
                    Me.chkMainContact.Checked = IIf(IsDBNull(CBool(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bMainContact"))), False, CBool(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bMainContact")))


                    ' A null decision maker flag loads as unchecked.
                    If IsDBNull(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bDicisionMaker")) Then
                        Me.chkIsDecisionMaker.Checked = False
                    Else
                        Me.chkIsDecisionMaker.Checked = dsInDataset.Tables("tblLeadContact").Rows(0).Item("bDicisionMaker")
                    End If

                    ' A null birthday leaves the picker unchecked, and btnUpdate_Click then writes
                    ' DBNull for it.
                    If IsDBNull(dsInDataset.Tables("tblLeadContact").Rows(0).Item("Birthday")) Then
                        Me.dtpDateOfBirth.Checked = False
                    Else
                        Me.dtpDateOfBirth.Checked = True
                        Me.dtpDateOfBirth.Value = dsInDataset.Tables("tblLeadContact").Rows(0).Item("Birthday")
                    End If

                    ' Whether this column exists decides whether the portal checkbox, the Active
                    ' checkbox and the last-name star are shown. ValidateInput requires a last
                    ' name only while the star is visible.
                    If (dsInDataset.Tables("tblLeadContact").Columns.Contains("bAllowedAccessToPortal")) Then
                        Me.chkAllowAccessToPortal.Visible = True
                        Me.chkAllowAccessToPortal.Checked = IIf(IsDBNull(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bAllowedAccessToPortal")), False, dsInDataset.Tables("tblLeadContact").Rows(0).Item("bAllowedAccessToPortal"))
                        iEmployeeID = IIf(IsDBNull(dsInDataset.Tables("tblLeadContact").Rows(0).Item("EmployeeID")), 0, dsInDataset.Tables("tblLeadContact").Rows(0).Item("EmployeeID"))
                        Me.chkActive.Visible = True
                        Me.lblStarForLastName.Visible = True
                        ' A null bActive loads as active.
                        Me.chkActive.Checked = IIf(IsDBNull(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bActive")), True, dsInDataset.Tables("tblLeadContact").Rows(0).Item("bActive"))
                    Else
                        Me.chkAllowAccessToPortal.Visible = False
                        Me.chkAllowAccessToPortal.Checked = False
                        Me.chkActive.Visible = False
                        ' With the Active box hidden it is forced on, so the output row marks the
                        ' contact active.
                        Me.chkActive.Checked = True
                        Me.lblStarForLastName.Visible = False
                    End If

                    If (dsInDataset.Tables("tblLeadContact").Columns.Contains("ContactCategoryID")) Then
                        ' A null category becomes 0, the <<Not Set>> row that BindContactCategory
                        ' inserted earlier in Load.
                        Me.cboContactCategory.SelectedValue = IIf(IsDBNull(dsInDataset.Tables("tblLeadContact").Rows(0).Item("ContactCategoryID")), 0, dsInDataset.Tables("tblLeadContact").Rows(0).Item("ContactCategoryID"))
                    End If


                    ' The columns added above are discarded along with the original table. The
                    ' input's table must carry the same six columns for the grid and the output
                    ' code.
                    dtLeadContactCommunication = dsInDataset.Tables("tblLeadContactCommunication")

                ElseIf (dsInDataset.Tables.Contains("tblLeadContactAll")) Then
                    Me.chkAllowAccessToPortal.Checked = False
                    ' Setting Checked to False when it is already False raises no CheckedChanged
                    ' event, so the button is hidden explicitly here.
                    btnSetCredentials.Visible = False
                    If (dsInDataset.Tables("tblLeadContactAll").Columns.Contains("bAllowedAccessToPortal")) Then
                        Me.chkAllowAccessToPortal.Visible = True
                        Me.lblStarForLastName.Visible = True
                    Else
                        Me.chkAllowAccessToPortal.Visible = False
                        Me.lblStarForLastName.Visible = False
                    End If


                    If (dsInDataset.Tables("tblLeadContactAll").Columns.Contains("bActive")) Then
                        Me.chkActive.Visible = True
                    Else
                        Me.chkActive.Visible = False
                    End If

                End If
            End If
            dgvCommunication.DataSource = dtLeadContactCommunication

        End If

        ' The flag is cleared only after every checkbox has been set, so user changes from now on
        ' prompt for confirmation.
        bFormLoadChkChange = False

        ' After this call every loaded row is Unchanged. Row.Delete then marks such rows Deleted
        ' while keeping their Original values, which the output code reads. Rows added later are
        ' removed outright when deleted.
        dtLeadContactCommunication.AcceptChanges()

        If (bDesableDeleteButton = True) Then
            btnDelete.Enabled = False
        Else
            btnDelete.Enabled = True
        End If

        ' This second check settles the state: Delete is enabled only when neither flag is set.
        If bInactiveDeleteContactIn = True Or bDesableDeleteButton = True Then
            btnDelete.Enabled = False
        Else
            btnDelete.Enabled = True
        End If

        ' A main contact cannot be set inactive. A new contact starts as active.
        If (dsInDataset.Tables.Contains("tblLeadContact")) Then
            If CBool(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bMainContact")) = True Then
                chkActive.Enabled = False
            End If
        Else
            chkActive.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Adds a blank row only when every live row already has a type and data. For example, if one
    ''' row has type 3 and empty data, the click does nothing. Exceptions are swallowed.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            For Each drCommunication As DataRow In dtLeadContactCommunication.Rows
                ' Current values of Deleted rows cannot be read, so those rows are skipped.
                If (Not drCommunication.RowState = DataRowState.Deleted) And Not (drCommunication.RowState = DataRowState.Detached) Then
                    If IIf(IsDBNull(drCommunication.Item("CommunicationTypeID")), -1, drCommunication.Item("CommunicationTypeID")) = -1 Then
                        Exit Sub
                    End If
                    If IIf(IsDBNull(drCommunication.Item("CommunicationData")), "", drCommunication.Item("CommunicationData")) = "" Then
                        Exit Sub
                    End If
                End If
            Next
            ' The new row holds all nulls. CellBeginEdit keeps its data and preferred cells locked
            ' until a type is chosen.
            dtLeadContactCommunication.Rows.Add()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rows whose bDisable is True cannot be removed, and the confirmation defaults to No. With no
    ''' current row, the resulting exception is swallowed.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            If IIf(IsDBNull(CType(dgvCommunication.CurrentRow.DataBoundItem, DataRowView).Row.Item("bDisable")), False, CType(dgvCommunication.CurrentRow.DataBoundItem, DataRowView).Row.Item("bDisable")) = True Then
                Exit Sub
            End If

            If (MessageBox.Show("The selected communication type will be deleted. Do you want to continue?", cSession.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                ' A loaded row becomes Deleted and drops out of the bound view but stays in the
                ' table for the output. A newly added row disappears completely.
                CType(dgvCommunication.CurrentRow.DataBoundItem, DataRowView).Row.Delete()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Validates only the data column, checking it by the type held in cell 0. An empty value is
    ''' allowed for every type. Setting e.Cancel keeps the user in the cell.
    ''' </summary>
    Private Sub dgvCommunication_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvCommunication.CellValidating
        Try
            If e.ColumnIndex = 1 Then
                ' Rows whose type is one of these IDs are checked as phone numbers by
                ' frmCustomerUpgradeCheckEligibilityStatus.ValidatePhoneNumber.
                If ((dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 1) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 2) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 4) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 7) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 8) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 10) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 11) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 12) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 13) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 14) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 15) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 16) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 18)) Then
                    If (e.FormattedValue <> "" AndAlso Not frmCustomerUpgradeCheckEligibilityStatus.ValidatePhoneNumber(e.FormattedValue, True)) Then
                        e.Cancel = True
                        Exit Sub
                    End If
                ElseIf (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 3) Or (dgvCommunication.Rows(e.RowIndex).Cells(0).Value = 9) Then
                    ' ValidateEmail shows its own message before returning False, so no message is
                    ' shown here.
                    If (e.FormattedValue <> "" AndAlso ValidateEmail(e.FormattedValue) = False) Then
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
                ' Flags a duplicate when another row has the same type and the same data. For
                ' example, two rows of type 3 with identical text cancel the second edit with a
                ' message.
                For intRow As Integer = 0 To dgvCommunication.Rows.Count - 1
                    If e.RowIndex <> intRow Then
                        If (e.FormattedValue = dgvCommunication.Rows(intRow).Cells(1).Value) And ((dgvCommunication.Rows(e.RowIndex).Cells(0).Value) = (dgvCommunication.Rows(intRow).Cells(0).Value)) Then
                            MessageBox.Show("Communication data already exist.", cSession.Title, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                            e.Cancel = True
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After the type changes, any existing data is cleared, so data entered for the old type
    ''' cannot stay unvalidated under the new one.
    ''' </summary>
    Private Sub dgvCommunication_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCommunication.CellEndEdit
        If e.ColumnIndex = 0 Then
            If (IIf(IsDBNull(dgvCommunication.Rows(e.RowIndex).Cells(1).Value), "", dgvCommunication.Rows(e.RowIndex).Cells(1).Value) <> "") Then
                dgvCommunication.Rows(e.RowIndex).Cells(1).Value = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies three edit rules in order: bDisable rows lock their type and data; changing the type
    ''' of a row that has data asks for confirmation; and a row without a type locks its data and
    ''' preferred cells. Column 4 always stays editable.
    ''' </summary>
    Private Sub dgvCommunication_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles dgvCommunication.CellBeginEdit

        If IIf(IsDBNull(dgvCommunication.Rows(e.RowIndex).Cells(3).Value), False, dgvCommunication.Rows(e.RowIndex).Cells(3).Value) = True Then
            If (e.ColumnIndex = 0 Or e.ColumnIndex = 1) Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        If (IIf(IsDBNull(dgvCommunication.Rows(e.RowIndex).Cells(1).Value), "", dgvCommunication.Rows(e.RowIndex).Cells(1).Value) <> "" AndAlso e.ColumnIndex = 0) Then
            If (MessageBox.Show("Contact Data will be lost. Do you want to continue?", cSession.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No) Then
                e.Cancel = True
            End If
        End If

        If (IIf(IsDBNull(dgvCommunication.Rows(e.RowIndex).Cells(0).Value), -1, dgvCommunication.Rows(e.RowIndex).Cells(0).Value) = -1 AndAlso (e.ColumnIndex = 1 Or e.ColumnIndex = 2)) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Validates the input, then returns the contact with bDelete False and only the complete
    ''' communication rows, and closes the form.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        dgvCommunication.Update()
        If Not ValidateInput() Then
            Exit Sub
        End If
        ' The column order must match the positional values in the Rows.Add calls below.
        Dim dsContact As New DataSet
        Dim dtContact As New DataTable("tblLeadContact")

        dtContact.Columns.Add("LeadContactID", Type.GetType("System.Int32"))
        dtContact.Columns.Add("TitleID", Type.GetType("System.Int32"))
        dtContact.Columns.Add("FirstName", Type.GetType("System.String"))
        dtContact.Columns.Add("LastName", Type.GetType("System.String"))
        dtContact.Columns.Add("Designation", Type.GetType("System.String"))
        dtContact.Columns.Add("bMainContact", Type.GetType("System.Boolean"))
        dtContact.Columns.Add("bDelete", Type.GetType("System.Boolean"))
        dtContact.Columns.Add("bDicisionMaker", Type.GetType("System.Boolean"))
        dtContact.Columns.Add("Birthday", Type.GetType("System.DateTime"))
        dtContact.Columns.Add("ContactCategoryID", Type.GetType("System.Int32"))
        dtContact.Columns.Add("bAllowedAccessToPortal", Type.GetType("System.Boolean"))
        dtContact.Columns.Add("bActive", Type.GetType("System.Boolean"))

        If (dtpDateOfBirth.Checked) Then
            ' A new contact gets a DBNull LeadContactID. The seventh value is bDelete.
            dtContact.Rows.Add(IIf(intLeadContactIDIN = 0, DBNull.Value, intLeadContactIDIN), cmbTitle.SelectedValue, txtFirstName.Text, txtLastName.Text, txtDesignation.Text, chkMainContact.Checked, False, chkIsDecisionMaker.Checked, dtpDateOfBirth.Value, cboContactCategory.SelectedValue, chkAllowAccessToPortal.Checked, chkActive.Checked)
        Else
            dtContact.Rows.Add(IIf(intLeadContactIDIN = 0, DBNull.Value, intLeadContactIDIN), cmbTitle.SelectedValue, txtFirstName.Text, txtLastName.Text, txtDesignation.Text, chkMainContact.Checked, False, chkIsDecisionMaker.Checked, DBNull.Value, cboContactCategory.SelectedValue, chkAllowAccessToPortal.Checked, chkActive.Checked)
        End If
        dsContact.Merge(dtContact)

        ' Clone copies only the schema. Appending bDelete as the seventh column lets each
        ' positional Rows.Add place True or False there.
        Dim dtLeadContactCommunicationOut As DataTable = dtLeadContactCommunication.Clone()
        dtLeadContactCommunicationOut.Columns.Add("bDelete", Type.GetType("System.Boolean"))

        For Each dr As DataRow In dtLeadContactCommunication.Rows
            ' Deleted rows are read through their Original version, because their current values
            ' cannot be read, and go out with bDelete True.
            If dr.RowState = DataRowState.Deleted Then
                dtLeadContactCommunicationOut.Rows.Add(dr.Item("LeadContactCommunicationID", DataRowVersion.Original), dr.Item("CommunicationTypeID", DataRowVersion.Original), dr.Item("CommunicationData", DataRowVersion.Original), dr.Item("bPreferredMedium", DataRowVersion.Original), dr.Item("bDisable", DataRowVersion.Original), dr.Item("bPreferenceService", DataRowVersion.Original), True)
            ElseIf (IIf(IsDBNull(dr.Item("CommunicationTypeID")), -2, dr.Item("CommunicationTypeID")) <> -2 AndAlso IIf(IsDBNull(dr.Item("CommunicationData")), "", dr.Item("CommunicationData")) <> "") Then
                dtLeadContactCommunicationOut.Rows.Add(dr.Item("LeadContactCommunicationID"), dr.Item("CommunicationTypeID"), dr.Item("CommunicationData"), dr.Item("bPreferredMedium"), dr.Item("bDisable"), dr.Item("bPreferenceService"), False)
            End If
        Next

        dsContact.Merge(dtLeadContactCommunicationOut)
        ' The caller reads this dataset after the dialog closes.
        dsOutDataset = dsContact
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the same shape as btnUpdate_Click but with bDelete True on the contact. It also
    ''' copies every non-deleted communication row, including incomplete ones.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If (MessageBox.Show("Do you want to delete the selected contact?", cSession.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
            dgvCommunication.Update()
            ' The main contact is refused with a message. A new contact (tblLeadContactAll input)
            ' returns with no message, because there is no saved record to flag.
            If (dsInDataset.Tables.Contains("tblLeadContact")) Then
                If CBool(dsInDataset.Tables("tblLeadContact").Rows(0).Item("bMainContact")) Then
                    MessageBox.Show("Main Contact cannot be deleted.", cSession.Title, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
                End If
            ElseIf (dsInDataset.Tables.Contains("tblLeadContactAll")) Then
                Exit Sub
            End If

            If Not ValidateInput() Then
                Exit Sub
            End If

            Dim dsContact As New DataSet
            Dim dtContact As New DataTable("tblLeadContact")

            dtContact.Columns.Add("LeadContactID", Type.GetType("System.Int32"))
            dtContact.Columns.Add("TitleID", Type.GetType("System.Int32"))
            dtContact.Columns.Add("FirstName", Type.GetType("System.String"))
            dtContact.Columns.Add("LastName", Type.GetType("System.String"))
            dtContact.Columns.Add("Designation", Type.GetType("System.String"))
            dtContact.Columns.Add("bMainContact", Type.GetType("System.Boolean"))
            dtContact.Columns.Add("bDelete", Type.GetType("System.Boolean"))
            dtContact.Columns.Add("bDicisionMaker", Type.GetType("System.Boolean"))
            dtContact.Columns.Add("Birthday", Type.GetType("System.DateTime"))
            dtContact.Columns.Add("ContactCategoryID", Type.GetType("System.Int32"))
            dtContact.Columns.Add("bAllowedAccessToPortal", Type.GetType("System.Boolean"))
            dtContact.Columns.Add("bActive", Type.GetType("System.Boolean"))

            If (dtpDateOfBirth.Checked) Then
                dtContact.Rows.Add(IIf(intLeadContactIDIN = 0, DBNull.Value, intLeadContactIDIN), cmbTitle.SelectedValue, txtFirstName.Text, txtLastName.Text, txtDesignation.Text, chkMainContact.Checked, True, chkIsDecisionMaker.Checked, dtpDateOfBirth.Value, cboContactCategory.SelectedValue, chkAllowAccessToPortal.Checked, chkActive.Checked)
            Else
                dtContact.Rows.Add(IIf(intLeadContactIDIN = 0, DBNull.Value, intLeadContactIDIN), cmbTitle.SelectedValue, txtFirstName.Text, txtLastName.Text, txtDesignation.Text, chkMainContact.Checked, True, chkIsDecisionMaker.Checked, DBNull.Value, cboContactCategory.SelectedValue, chkAllowAccessToPortal.Checked, chkActive.Checked)
            End If
            dsContact.Merge(dtContact)

            Dim dtLeadContactCommunicationOut As DataTable = dtLeadContactCommunication.Clone()
            dtLeadContactCommunicationOut.Columns.Add("bDelete", Type.GetType("System.Boolean"))

            For Each dr As DataRow In dtLeadContactCommunication.Rows
                If dr.RowState = DataRowState.Deleted Then
                    dtLeadContactCommunicationOut.Rows.Add(dr.Item("LeadContactCommunicationID", DataRowVersion.Original), dr.Item("CommunicationTypeID", DataRowVersion.Original), dr.Item("CommunicationData", DataRowVersion.Original), dr.Item("bPreferredMedium", DataRowVersion.Original), dr.Item("bDisable", DataRowVersion.Original), dr.Item("bPreferenceService", DataRowVersion.Original), True)
                Else
                    dtLeadContactCommunicationOut.Rows.Add(dr.Item("LeadContactCommunicationID"), dr.Item("CommunicationTypeID"), dr.Item("CommunicationData"), dr.Item("bPreferredMedium"), dr.Item("bDisable"), dr.Item("bPreferenceService"), False)
                End If
            Next

            dsContact.Merge(dtLeadContactCommunicationOut)
            dsOutDataset = dsContact
            Me.Close()
            ' The form only returns the flagged dataset; the caller's final save is what removes
            ' the contact.
            MessageBox.Show("The selected contact will be deleted in the final save.", cSession.Title, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Confirmation is asked only when the user checks the box after Load. Answering No unchecks
    ''' it, which raises this event again with Checked False, and that second call does nothing.
    ''' </summary>
    Private Sub chkMainContact_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMainContact.CheckedChanged
        If (bFormLoadChkChange = False) Then
            If (chkMainContact.Checked = True) Then
                If MessageBox.Show("Are you sure you want to change the main contact person?", cSession.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    chkMainContact.Checked = True
                Else
                    chkMainContact.Checked = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Collects every failed rule into one message box and returns False if any failed. The
    ''' duplicate-name check is the exception: it returns at once with its own message. As a side
    ''' effect it sets intLeadContactID from the input row.
    ''' </summary>
    Public Function ValidateInput() As Boolean
        Dim strError As String = ""
        If (Not dsInDataset Is Nothing) Then
            If (dsInDataset.Tables.Contains("tblLeadContact")) Then
                intLeadContactID = dsInDataset.Tables("tblLeadContact").Rows(0).Item("LeadContactID")
            End If
        End If

        If (Not dsInDataset Is Nothing) Then
            If (dsInDataset.Tables.Contains("tblLeadContactAll")) Then
                If (Not dsInDataset.Tables("tblLeadContactAll") Is Nothing AndAlso dsInDataset.Tables("tblLeadContactAll").Rows.Count > 0) Then
                    For Each dr As DataRow In dsInDataset.Tables("tblLeadContactAll").Rows
                        ' For a new contact the ID is 0, so every listed contact is compared.
                        ' Names are compared against the trimmed text boxes.
                        If dr.Item("leadContactID") <> intLeadContactIDIN Then
                            If (dr.Item("FirstName") = txtFirstName.Text.Trim() And dr.Item("LastName") = txtLastName.Text.Trim()) Then
                                MessageBox.Show("Contact data already exist.", cSession.Title, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                Return False
                            End If
                        End If
                    Next

                End If
            End If
        End If
        ' Only a truly empty first name fails here; a name made of spaces passes.
        If (txtFirstName.Text = "") Then
            If (strError <> "") Then
                strError &= vbNewLine & "Please enter First Name."
            Else
                strError = "Please enter First Name."
            End If
        End If
        If Me.lblStarForLastName.Visible Then 'LastName is mandatory when the star is shown
            If (txtLastName.Text = "") Then
                If (strError <> "") Then
                    strError &= vbNewLine & "Please enter Last Name."
                Else
                    strError = "Please enter Last Name."
                End If
            End If
        End If


        ' Select skips Deleted rows, and null data does not satisfy the filter. A table whose only
        ' filled row was removed therefore fails this check.
        If dtLeadContactCommunication.Select("CommunicationData<>''").Length < 1 Then
            If (strError <> "") Then
                strError &= vbNewLine & "Please specify at least one communication information."
            Else
                strError = "Please specify at least one communication information."
            End If
        End If
        ' Each type listed in dsInValidateNewContact must appear in at least one row, whether or
        ' not that row has data. For example, a required type missing from the grid adds "Please
        ' specify" followed by that type's name.
        If chkMainContact.Checked Then
            If (Not dsInValidateNewContact Is Nothing) Then
                If (dtLeadContactCommunication.Rows.Count > 0) Then
                    For Each drCommunicationTypeID As DataRow In dsInValidateNewContact.Tables("tblCommunicationType").Rows
                        If (Not drCommunicationTypeID.RowState = DataRowState.Deleted) And Not (drCommunicationTypeID.RowState = DataRowState.Detached) Then
                            ' The filter string is built by concatenation, so CommunicationTypeID
                            ' must be numeric for the expression to parse.
                            If dtLeadContactCommunication.Select("CommunicationTypeID = " & drCommunicationTypeID.Item("CommunicationTypeID")).Length < 1 Then
                                If (strError <> "") Then
                                    strError &= vbNewLine & "Please specify " & drCommunicationTypeID.Item("Name")
                                Else
                                    strError = "Please specify " & drCommunicationTypeID.Item("Name")
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        End If

        If dtLeadContactCommunication.Rows.Count > 0 Then
            ' At least one row must have its preferred flag set.
            If dtLeadContactCommunication.Select("bPreferredMedium = 1").Length < 1 Then
                If (strError <> "") Then
                    strError &= vbNewLine & "Please specify at least one contact type as a preferred medium."
                Else
                    strError = "Please specify at least one contact type as a preferred medium."
                End If
            End If
        End If
        ' Messages are joined with newlines in the order the checks ran.
        If (strError <> "") Then
            MessageBox.Show(strError, cSession.Title, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Returns True when the address matches and otherwise shows a message and returns False; the
    ''' return type is implicitly Object. The local part is word characters and hyphens in
    ''' dot-separated segments. The domain is lowercase labels ending in 2 to 6 letters, or four
    ''' dotted groups of digits, with an optional colon and 4-digit port. An uppercase domain letter
    ''' fails, since no IgnoreCase option is passed.
    ''' </summary>
    Private Function ValidateEmail(ByVal Email As String)
        Dim match As Match = Regex.Match(Email, "^[\w-]+(\.[\w-]+)*@([a-z0-9-]+(\.[a-z0-9-]+)*?\.[a-z]{2,6}|(\d{1,3}\.){3}\d{1,3})(:\d{4})?$")
        If (match.Success) Then
            Return True
        Else
            MessageBox.Show("Please enter valid Email", cSession.Title, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return False
        End If
    End Function

    Private Sub dgvCommunication_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvCommunication.CellValueChanged
    End Sub

    ''' <summary>
    ''' Binds the contact category combo to the service list, with a &lt;&lt;Not Set&gt;&gt; row of
    ''' ID 0 at the top, filtered by customer type. For example, with iCustomerTypeID 5 the combo
    ''' keeps rows whose CustomerTypeID is null, 0 or 5. Any error is shown in a message box and
    ''' leaves the combo unbound.
    ''' </summary>
    Private Sub BindContactCategory()
        Try
            'Get data source for contact category
            Dim ds As DataSet = oWS.ContactCategoryList(0, cSession.DealerCode)

            'Add <<not set>> value to dataset for binding combobox
            Dim dr As DataRow = ds.Tables(0).NewRow()
            dr("ContactCategoryID") = 0
            dr("Name") = mCommon.TranslateText("<<Not Set>>", "")
            ' Inserting at index 0 makes this row first. It has no CustomerTypeID, so ISNULL
            ' treats it as 0 and the filter keeps it, which makes SelectedIndex 0 the <<Not Set>>
            ' entry.
            ds.Tables(0).Rows.InsertAt(dr, 0)

            'Create table view for being able to filter list
            Dim dv As DataView = ds.Tables(0).Copy().DefaultView

            'Filter contact category according to customer type
            If iCustomerTypeID > 0 Then
                ' ISNULL keeps categories that are not tied to any customer type visible for every
                ' customer type.
                dv.RowFilter = "ISNULL(CustomerTypeID,0) = 0 OR ISNULL(CustomerTypeID,0) = " & iCustomerTypeID
            Else
                dv.RowFilter = "ISNULL(CustomerTypeID,0) = 0 OR ISNULL(CustomerTypeID,0) = " & 2 ' corporate
            End If

            'Bind contact category filtered list to contact category combobox
            With Me.cboContactCategory
                .DisplayMember = "Name"
                .ValueMember = "ContactCategoryID"
                .DataSource = dv
                .SelectedIndex = 0
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, cSession.Title)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the credentials dialog with the employee ID, the employee datasets and the same
    ''' communication table the grid edits. On OK it takes the dialog's datasets back, and it
    ''' disposes the dialog, since ShowDialog does not dispose a form when it closes.
    ''' </summary>
    Private Sub btnSetCredentials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetCredentials.Click
        Dim frmUserProfileCredentials As New frmUserCredentials
        Dim dlgResult As DialogResult
        frmUserProfileCredentials.StartPosition = FormStartPosition.CenterParent
        frmUserProfileCredentials.EmployeeID = iEmployeeID
        frmUserProfileCredentials.EmployeeData = EmployeeData
        frmUserProfileCredentials.EmployeePermissionData = EmployeePermissionData
        frmUserProfileCredentials.CommunicationContactTable = dtLeadContactCommunication
        dlgResult = frmUserProfileCredentials.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            EmployeeData = frmUserProfileCredentials.EmployeeData
            EmployeePermissionData = frmUserProfileCredentials.EmployeePermissionData
        End If
        frmUserProfileCredentials.Dispose()
    End Sub

    Private Sub chkAllowAccessToPortal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllowAccessToPortal.CheckedChanged
        ' The credentials button appears only while portal access is checked.
        btnSetCredentials.Visible = chkAllowAccessToPortal.Checked
    End Sub

    ''' <summary>
    ''' Runs only when a birthday is checked. A future date or one earlier than the dteSqlMinDate
    ''' bound cancels validation, keeping focus on the picker. Exceptions are swallowed.
    ''' </summary>
    Private Sub dtpDateOfBirth_Validating(ByVal sender As System.Object, ByVal e As CancelEventArgs) Handles dtpDateOfBirth.Validating
        Try
            Dim dteDateOfBirth As New DateTime
            Dim dteSqlMinDate As New DateTime
            If dtpDateOfBirth.Checked Then
                dteDateOfBirth = dtpDateOfBirth.Value
                dteSqlMinDate = #1/1/1753#
                If dteDateOfBirth > Date.Now Then
                    MsgBox("The date of birth cannot be a future date.", MsgBoxStyle.Information, cSession.Title)
                    e.Cancel = True
                ElseIf dteDateOfBirth < dteSqlMinDate Then
                    MsgBox("Please enter valid date.", MsgBoxStyle.Information, cSession.Title)
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
