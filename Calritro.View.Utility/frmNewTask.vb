' Builds a network password change request by pairing sites with users in a grid, marked either ad
' hoc or recurring, and sends it through the shared service object oWS. On load the site list is
' fetched before the grid columns are built, because the Site column binds to it. Each row's User
' column is bound later, when a site is picked, to that site's employee list. The scheduler dialog
' fills dsJob and the summary label. Generate validates the grid and schedule, then rebuilds the
' request dataset from the grid and saves its added rows together with dsJob.
Imports Calritro.View.Common
Imports Calritro.View.Common.mCommon
Public Class frmNewTask


    Dim dsSite As DataSet
    Dim dsEmployee As DataSet
    ''' <summary>
    ''' Schedule plan returned by the scheduler dialog; Nothing until a schedule is chosen, and
    ''' passed to the save call as it stands.
    ''' </summary>
    Dim dsJob As DataSet
    Dim siteComboBox As ComboBox
    Dim dsNetworkChangePasswordRequest As DataSet
    ''' <summary>
    ''' Site most recently picked in the Site column, used to fetch that site's employees and to
    ''' detect duplicate sites.
    ''' </summary>
    Private iSiteID As Integer = 0

    Const strJobTable As String = "tblJob"

#Region "Data & Grid setup"
    ''' <summary>
    ''' Must run after LoadLookUp, because the Site column binds to dsSite's tblSite view. If dsSite
    ''' is Nothing, the access throws and the error is only shown in a message.
    ''' </summary>
    Private Sub CreateGridColumnStyle()
        Try
            GridStyling(dgvSiteUser)
            dgvSiteUser.AllowUserToAddRows = True
            dgvSiteUser.AllowUserToDeleteRows = True
            dgvSiteUser.AutoGenerateColumns = False
            dgvSiteUser.MultiSelect = False
            dgvSiteUser.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvSiteUser.AllowUserToResizeColumns = True
            dgvSiteUser.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            With dgvSiteUser.Columns
                .Clear()

                ' Site combo column shows Name and stores SiteID, so cell values are site IDs.
                .Add(AddDataGridViewColumn("Site", "Site", 188, DataGridViewContentAlignment.MiddleLeft, False, GridColumnType.ComboBox, "", Nothing, dsSite.Tables("tblSite").DefaultView, "Name", "SiteID", DataGridViewColumnSortMode.NotSortable, 0))
                ' User column starts with no data source; cb_SelectedIndexChanged binds each row's
                ' cell to the chosen site's employees.
                .Add(AddDataGridViewColumn("User", "User", 188, DataGridViewContentAlignment.MiddleLeft, False, GridColumnType.ComboBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.NotSortable, 0))

            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadLookUp()
        Try
            dsSite = oWS.ActiveSiteList(0, cSession.DealerCode)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    Private Sub InitialSettings()
        Me.rdAdHoc.Checked = True
        Me.MaximizeBox = False
    End Sub

    ''' <summary>
    ''' Refetches the request dataset on every call, so rows added by an earlier call, such as the
    ''' one at load, are dropped. Adds one header row, then one child row per grid row.
    ''' </summary>
    Private Sub GetData()
        Try
            dsNetworkChangePasswordRequest = oWS.NetworkChangePasswordRequestList(-1, cSession.DealerCode)
            ' ----------------------- Entry ----------------------
            Dim drRequest As DataRow
            drRequest = dsNetworkChangePasswordRequest.Tables("tblNetworkChangePasswordRequest").NewRow
            drRequest.Item("bRecurring") = Me.rbRecurring.Checked
            drRequest.Item("bAdhoc") = Me.rdAdHoc.Checked
            ' Dates are stored as short date strings, not full DateTime values.
            drRequest.Item("CreatedDate") = DateTime.Now.ToShortDateString
            drRequest.Item("UpdatedDate") = System.DBNull.Value
            drRequest.Item("CreatedEmployeeID") = cSession.LogedInEmployeeID
            drRequest.Item("UpdatedEmployeeID") = System.DBNull.Value
            dsNetworkChangePasswordRequest.Tables("tblNetworkChangePasswordRequest").Rows.Add(drRequest)

            For Each row As DataGridViewRow In dgvSiteUser.Rows
                Dim drUserRequest As DataRow
                drUserRequest = dsNetworkChangePasswordRequest.Tables("tblNetworkChangePasswordRequestSiteUser").NewRow
                ' Rows missing a site or a user are skipped, which includes the empty new-row
                ' placeholder at the bottom of the grid.
                If (Not row.Cells(0).Value Is Nothing AndAlso Not row.Cells(1).Value Is Nothing) Then
                    drUserRequest.Item("SiteID") = row.Cells(0).Value
                    drUserRequest.Item("UserID") = row.Cells(1).Value
                    drUserRequest.Item("CreatedDate") = DateTime.Now.ToShortDateString
                    drUserRequest.Item("UpdatedDate") = System.DBNull.Value
                    drUserRequest.Item("CreatedEmployeeID") = cSession.LogedInEmployeeID
                    drUserRequest.Item("UpdatedEmployeeID") = System.DBNull.Value
                    dsNetworkChangePasswordRequest.Tables("tblNetworkChangePasswordRequestSiteUser").Rows.Add(drUserRequest)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches a job list only when dsJob is absent or its first table is empty, so an existing
    ''' schedule is kept.
    ''' </summary>
    Private Sub JobList()
        Try
            If dsJob Is Nothing OrElse dsJob.Tables(0).Rows.Count = 0 Then
                dsJob = Nothing
                dsJob = oWS.StockTakeRequestJobList(3, cSession.DealerCode)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' GetData catches its own errors, so the save still runs after a failed rebuild. GetChanges
    ''' sends only the newly added rows. Errors are rethrown so the Generate handler reports them
    ''' and keeps the form open.
    ''' </summary>
    Private Sub Save()
        Try
            GetData()
            oWS.NetworkChangePasswordRequestSave(dsNetworkChangePasswordRequest.GetChanges, dsJob, cSession.DealerCode)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' EndEdit commits the cell being edited so its value is seen below. If an exception occurs,
    ''' the function falls through and returns the default False.
    ''' </summary>
    Private Function ValidateTask() As Boolean
        Try
            dgvSiteUser.EndEdit()
            If Me.rbRecurring.Checked Then
                If dsJob Is Nothing OrElse dsJob.Tables(strJobTable).Rows.Count = 0 Then
                    MessageBox.Show("Select a password change request plan.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            End If

            ' AllowUserToAddRows keeps a placeholder row, so a count of 1 means no real rows. With
            ' two filled rows, the count is 3.
            If Me.dgvSiteUser.Rows.Count = 1 Then
                MessageBox.Show("Select a site and a user.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            ' A row with a site but no user fails. A row with neither, such as the placeholder,
            ' passes.
            For Each row As DataGridViewRow In dgvSiteUser.Rows
                If Not row.Cells(0).Value Is Nothing Then
                    If row.Cells(1).Value Is Nothing Then
                        MessageBox.Show("Select a user for site " & row.Cells(0).FormattedValue.ToString & ".", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
            Next
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Function ValidateDgvSiteUser() As Boolean
    End Function
#End Region

    ''' <summary>
    ''' Properties are read from the dialog after ShowDialog returns and before Dispose. The
    ''' dialog's Job replaces dsJob even when it has no rows, and in that case the summary is
    ''' cleared.
    ''' </summary>
    Private Sub btnSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchedule.Click
        Try
            Dim frmScheduler As New frmScheduler
            frmScheduler.CalritroOwner = Me
            frmScheduler.ShowDialog()
            dsJob = frmScheduler.Job
            If dsJob.Tables(strJobTable).Rows.Count = 0 Then
                Me.lblSummary.Text = ""
            Else
                Me.lblSummary.Text = frmScheduler.Summery
            End If
            frmScheduler.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: the site lookup must come before the grid columns, and InitialSettings checks
    ''' Ad hoc before GetData reads the radio buttons.
    ''' </summary>
    Private Sub frmNewTask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadLookUp()
            CreateGridColumnStyle()

            InitialSettings()

            GetData()

            ' The credential object is attached to oWS only after the calls above, so those calls
            ' run without it on the first load.
            Dim ws As New Common.ws.cCalritroAuthentication
            ws.UserName = "administrator"
            ws.Password = "<password>"
            oWS.cCalritroAuthenticationValue = ws
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' The Schedule button is enabled only while Recurring is checked. rdAdHoc_CheckedChanged
    ''' mirrors this from the other radio button.
    ''' </summary>
    Private Sub rbRecurring_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRecurring.CheckedChanged
        Try
            If rbRecurring.Checked = True Then
                btnSchedule.Enabled = True
            Else
                btnSchedule.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    Private Sub rdAdHoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAdHoc.CheckedChanged
        Try
            If rdAdHoc.Checked = True Then
                btnSchedule.Enabled = False
            Else
                btnSchedule.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' The grid reuses one editing combo box across cells, so the handler is removed before being
    ''' added to keep it attached once. Only Site column edits get it.
    ''' </summary>
    Private Sub dgvSiteUser_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgvSiteUser.EditingControlShowing
        Dim editComboBox As ComboBox
        Try
            If dgvSiteUser.CurrentCell.ColumnIndex = 0 Then
                editComboBox = TryCast(e.Control, ComboBox)
                If Not editComboBox Is Nothing Then
                    'First remove an event handler to avoid adding multiple handlers
                    RemoveHandler editComboBox.SelectedIndexChanged, AddressOf cb_SelectedIndexChanged
                    AddHandler editComboBox.SelectedIndexChanged, AddressOf cb_SelectedIndexChanged
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub


    ''' <summary>
    ''' Runs on each selection change in the Site editor. It rejects duplicate sites, then binds the
    ''' row's User cell to the chosen site's employees.
    ''' </summary>
    Private Sub cb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim valid As Boolean = True
            If dgvSiteUser.CurrentCell.ColumnIndex = 0 Then
                Dim comboBox As ComboBox = DirectCast(sender, ComboBox)
                If Not comboBox.SelectedValue Is Nothing Then
                    ' While the combo is being bound, SelectedValue can be the row view itself
                    ' rather than a site ID; such changes are ignored.
                    If comboBox.SelectedValue.ToString <> "System.Data.DataRowView" Then
                        If Integer.TryParse(comboBox.SelectedValue, iSiteID) Then
                            iSiteID = comboBox.SelectedValue
                            ' True for a committed row, false for the placeholder. With three
                            ' rows, editing index 1 takes this branch (1 < 2), while editing index
                            ' 2 does not.
                            If Me.dgvSiteUser.CurrentCell.RowIndex < Me.dgvSiteUser.Rows.Count - 1 Then
                                ' A changed site invalidates the previously chosen user.
                                dgvSiteUser.CurrentRow.Cells.Item(1).Value = Nothing
                                For Each row As DataGridViewRow In Me.dgvSiteUser.Rows
                                    If Not row Is dgvSiteUser.CurrentRow Then
                                        If iSiteID = row.Cells(0).Value Then
                                            MsgBox("You have already selected this site.", MsgBoxStyle.Information, "calritro connect")
                                            comboBox.SelectedIndex = -1
                                            Exit Sub
                                        End If
                                    End If
                                Next
                                ' Existing rows skip the new-row checks below and go straight to
                                ' loading employees.
                                valid = False
                            End If
                        End If
                    Else
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If
                If valid Then
                    ' For the placeholder row, every row is compared, and earlier rows are then
                    ' required to have a user before another site is added.
                    For Each row As DataGridViewRow In Me.dgvSiteUser.Rows
                        If iSiteID = row.Cells(0).Value Then
                            MsgBox("You have already selected this site.", MsgBoxStyle.Information, "calritro connect")
                            comboBox.SelectedIndex = -1
                            Exit Sub
                        End If
                    Next
                    For Each row As DataGridViewRow In Me.dgvSiteUser.Rows
                        ' The current row's own empty user cell is excluded, because that cell is
                        ' about to be filled.
                        If row.Cells(1).Value Is Nothing AndAlso row.Cells(0) IsNot dgvSiteUser.CurrentCell Then
                            MsgBox("Select a user for the site.", MsgBoxStyle.Information, "calritro connect")
                            row.Cells(1).Selected = True
                            Exit Sub
                        End If
                    Next
                End If
                dsEmployee = oWS.EmployeeList(iSiteID, cSession.DealerCode)
                ' A site with no employees is deselected rather than left with an empty user list.
                If dsEmployee.Tables(0).Rows.Count = 0 Then
                    MsgBox("There are no users for the selected site.", MsgBoxStyle.Information, "calritro connect")
                    comboBox.SelectedIndex = -1
                    Exit Sub
                End If
                Dim comboBoxCell As DataGridViewComboBoxCell = TryCast(dgvSiteUser.CurrentRow.Cells(1), DataGridViewComboBoxCell)
                comboBoxCell.DataSource = dsEmployee.Tables(0)
                comboBoxCell.ValueMember = "EmployeeID"
                comboBoxCell.DisplayMember = "UserName"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form closes only after validation and the save both succeed. A save error is shown and
    ''' the form stays open.
    ''' </summary>
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        Try
            If Not ValidateTask() Then Exit Sub
            Save()
            MessageBox.Show("Successfully saved.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
        End Try
    End Sub
End Class
