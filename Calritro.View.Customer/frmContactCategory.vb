' Shows contact categories from the customer web service in an editable grid and sends the user's
' changes back. On load it points the service at the customer API, builds the grid columns, then
' fills dtContactCategories from the service and binds it to the grid. Save validates the grid
' rows, sends only the rows that DataTable.GetChanges reports, and reloads from the service on
' success, which replaces the table. The helper routines rethrow their exceptions so the event
' handlers can show them in a message box.
Imports Calritro.View.Common

Public Class frmContactCategory

    ''' <summary>
    ''' Rebuilt on every load. Because loaded rows are accepted, GetChanges on this table later
    ''' returns only the rows the user added or edited.
    ''' </summary>
    Private dtContactCategories As DataTable = Nothing

#Region "Private Function"
    Private Sub CreateGridColumnStyle()
        Try
            dgvContactCategories.Columns.Clear()
            ' Adding rows is allowed so new categories can be typed into the placeholder row; both
            ' validators skip that row through IsNewRow.
            dgvContactCategories.AllowUserToAddRows = True
            dgvContactCategories.AutoGenerateColumns = False
            dgvContactCategories.EnableHeadersVisualStyles = False
            dgvContactCategories.RowHeadersVisible = False
            dgvContactCategories.MultiSelect = False
            dgvContactCategories.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvContactCategories.DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Fixed lookup for the customer type combo. Stored type ids 1, 2 and 6 map to
            ' translated display names, so a stored CustomerTypeID outside these three has no
            ' matching entry in the list.
            Dim dtCustomerType As DataTable = New DataTable()
            Dim dcCustomerType() As DataColumn = {New DataColumn("CustomerTypeID_1", GetType(System.Int32)), _
                                                    New DataColumn("CustomerTypeName", GetType(System.String))}

            dtCustomerType.Columns.AddRange(dcCustomerType)
            Dim dr As DataRow = dtCustomerType.NewRow
            dr.BeginEdit()
            dr.Item("CustomerTypeID_1") = 1
            dr.Item("CustomerTypeName") = TranslateText("Personal")
            dr.EndEdit()
            dtCustomerType.Rows.Add(dr)
            dr = Nothing

            dr = dtCustomerType.NewRow
            dr.BeginEdit()
            dr.Item("CustomerTypeID_1") = 2
            dr.Item("CustomerTypeName") = TranslateText("Corporate")
            dr.EndEdit()
            dtCustomerType.Rows.Add(dr)
            dr = Nothing

            dr = dtCustomerType.NewRow
            dr.BeginEdit()
            dr.Item("CustomerTypeID_1") = 6
            dr.Item("CustomerTypeName") = TranslateText("Dealer")
            dr.EndEdit()
            dtCustomerType.Rows.Add(dr)

            With dgvContactCategories.Columns
                'Main Object ID
                .Add(mCommon.AddDataGridViewColumn("ObjectID", "ObjectID", 0, , True))
                ' The lookup view and its name and id columns are passed with the bound
                ' CustomerTypeID field, so the cell stores the id while showing the translated
                ' name.
                .Add(mCommon.AddDataGridViewColumn("Customer Type", "CustomerTypeID", 100, , , mCommon.GridColumnType.ComboBox_as_Text, , Nothing, dtCustomerType.DefaultView, "CustomerTypeName", "CustomerTypeID_1"))
                .Add(mCommon.AddDataGridViewColumn("Name", "Name", 150))
                .Add(mCommon.AddDataGridViewColumn("Description", "Description", 200))
            End With
            mCommon.GridStyling(dgvContactCategories)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub LoadContactCategories()
        Try
            ' Session credentials are sent with each service call. This method and OnSave both
            ' build them the same way.
            Dim Params As New wsCustomerAPI.Authentication
            Params.DealerCode = cSession.DealerCode
            Params.UserName = cSession.UserName
            Params.Password = cSession.Password

            Dim objectList As wsCustomerAPI.BusinessObjectOutOfContactCategory = oWsCustomerAPI.ContactCategoryList(Params)
            ' On a service error the method returns before the table is rebuilt, so the previous
            ' table and grid binding stay in place.
            If objectList.IsError Then
                MsgBox(objectList.ErrorMessage, MsgBoxStyle.Critical, "calritro connect")
                Return
            End If

            ' A fresh empty table replaces the old one, which discards any unsaved edits.
            CreateContactCategoryTable()

            Dim ContactCategory As wsCustomerAPI.ContactCategory
            Dim dr As DataRow
            If Not objectList Is Nothing AndAlso objectList.BusinessObjectList.Length > 0 Then
                For Each ContactCategory In objectList.BusinessObjectList
                    dr = dtContactCategories.NewRow
                    dr.BeginEdit()
                    With dr
                        .Item("ObjectID") = ContactCategory.ObjectID
                        .Item("CustomerTypeID") = ContactCategory.CustomerTypeID
                        .Item("Name") = ContactCategory.Name
                        .Item("Description") = ContactCategory.Description
                    End With
                    dr.EndEdit()
                    dtContactCategories.Rows.Add(dr)
                Next

                ' Marks every loaded row Unchanged, so they are not sent back on the next save
                ' unless the user edits them.
                dtContactCategories.AcceptChanges()
            End If

            ' The table is bound even when the service returns no categories, so the user can
            ' still add rows to an empty grid.
            dgvContactCategories.DataSource = dtContactCategories

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub CreateContactCategoryTable()
        Try
            ' These column names must match the DataPropertyNames set in CreateGridColumnStyle and
            ' the names used in the IsNameAlreadyExists filters.
            Dim dcContactCategories() As DataColumn = {New DataColumn("ObjectID", GetType(System.Int32)), _
                                                      New DataColumn("CustomerTypeID", GetType(System.Int32)), _
                                                      New DataColumn("Name", GetType(System.String)), _
                                                      New DataColumn("Description", GetType(System.String))}

            dtContactCategories = New DataTable()
            dtContactCategories.Columns.Clear()
            dtContactCategories.Columns.AddRange(dcContactCategories)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub OnFormLoad()
        Try
            ' The service URL must be set before LoadContactCategories calls the service. The
            ' columns are built before binding so that the bound data lands in the styled columns;
            ' AutoGenerateColumns is off.
            Common.SetAPIServiceURL(APIServices.CustomerAPI)

            CreateGridColumnStyle()

            LoadContactCategories()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub OnFormClose()
        Try
            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub OnSave()
        Try
            ' Rows.Count includes the new-row placeholder, so once a table is bound this check
            ' passes even when the grid shows no data rows.
            If Not dgvContactCategories.DataSource Is Nothing AndAlso dgvContactCategories.Rows.Count > 0 Then

                ' An empty result means every non-placeholder row passed. Otherwise the first
                ' failure is shown and nothing is sent.
                Dim errorMessage As Object = ValidateChanges()
                If errorMessage <> String.Empty Then
                    MsgBox(errorMessage, MsgBoxStyle.Exclamation, "calritro connect")
                    Return
                End If

                Dim Params As New wsCustomerAPI.Authentication
                Params.DealerCode = cSession.DealerCode
                Params.UserName = cSession.UserName
                Params.Password = cSession.Password

                ' GetChanges returns Nothing when nothing was edited. In that case no service call
                ' is made and no message is shown.
                Dim dtChangeContactCategories As DataTable = dtContactCategories.GetChanges
                If Not dtChangeContactCategories Is Nothing AndAlso dtChangeContactCategories.Rows.Count > 0 Then
                    Dim lstContactCategories As New List(Of wsCustomerAPI.ContactCategory)

                    ' Only the changed rows are converted to service objects and sent together in
                    ' a single ContactCategorySaveList call.
                    lstContactCategories = mCommon.ToCollection(Of wsCustomerAPI.ContactCategory)(dtChangeContactCategories)

                    Dim objectList As wsCustomerAPI.BusinessObjectOutOfContactCategory = oWsCustomerAPI.ContactCategorySaveList(lstContactCategories.ToArray(), Params)
                    If objectList.IsError Then
                        MsgBox(objectList.ErrorMessage, MsgBoxStyle.Critical, "calritro connect")
                        Return
                    End If

                    MsgBox("Contact Category successfully saved", MsgBoxStyle.Information, "calritro connect")
                    ' Reloading replaces the table with what the service now returns and resets
                    ' change tracking for the next save.
                    LoadContactCategories()
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Checks every row instead of stopping at the first failure. It sets ErrorText on each failing
    ''' cell, clears it on passing cells, and returns False if any row failed.
    ''' </summary>
    Private Function ValidateChangesAll() As Boolean
        Dim isValied As Boolean = True
        Dim intObjID As Integer = 0
        Dim intCusType As Integer = 0
        Dim strName As String = String.Empty
        Try
            For Each row As DataGridViewRow In dgvContactCategories.Rows
                If Not row.IsNewRow Then
                    ' An empty cell becomes 0. A DBNull value gives an empty string, so a newly
                    ' added row gets ObjectID 0, and a failed TryParse also leaves 0. For example,
                    ' ObjectID DBNull becomes "" then "0" then 0.
                    Integer.TryParse(IIf(row.Cells("ObjectID").Value.ToString = String.Empty, "0", row.Cells("ObjectID").Value.ToString), intObjID)
                    Integer.TryParse(IIf(row.Cells("CustomerTypeID").Value.ToString = String.Empty, "0", row.Cells("CustomerTypeID").Value.ToString), intCusType)
                    strName = IIf(IsDBNull(row.Cells("Name").Value), String.Empty, row.Cells("Name").Value().ToString)

                    ' A type of 0 means no selection was made, because the lookup ids are 1, 2 and
                    ' 6.
                    If intCusType = 0 Then
                        isValied = False
                        row.Cells("CustomerTypeID").ErrorText = "Please select a Customer Type"
                    Else
                        row.Cells("CustomerTypeID").ErrorText = String.Empty
                    End If

                    If strName = String.Empty Then
                        isValied = False
                        row.Cells("Name").ErrorText = "Name is mandatory"
                    ElseIf IsNameAlreadyExists(intObjID, intCusType, strName) = True Then
                        isValied = False
                        row.Cells("Name").ErrorText = "Name is already exists for the selected Customer Type"
                    Else
                        row.Cells("Name").ErrorText = String.Empty
                    End If
                End If
            Next
        Catch ex As Exception
            isValied = False
            Throw ex
        End Try

        Return isValied
    End Function

    ''' <summary>
    ''' Checks are made in this order: customer type, empty name, then duplicate name. The first
    ''' failure selects the offending cell and returns its message, so only one problem is reported
    ''' per save attempt.
    ''' </summary>
    Private Function ValidateChanges() As String
        Dim errorMessage As String = String.Empty
        Dim intObjID As Integer = 0
        Dim intCusType As Integer = 0
        Dim strName As String = String.Empty

        Try
            For Each row As DataGridViewRow In dgvContactCategories.Rows
                If Not row.IsNewRow Then
                    Integer.TryParse(IIf(row.Cells("ObjectID").Value.ToString = String.Empty, "0", row.Cells("ObjectID").Value.ToString), intObjID)
                    Integer.TryParse(IIf(row.Cells("CustomerTypeID").Value.ToString = String.Empty, "0", row.Cells("CustomerTypeID").Value.ToString), intCusType)
                    strName = IIf(IsDBNull(row.Cells("Name").Value), String.Empty, row.Cells("Name").Value().ToString)

                    If intCusType = 0 Then
                        errorMessage = "Please select a Customer Type"
                        ' The failing cell is selected so the user can see which row the message
                        ' refers to.
                        dgvContactCategories.Rows(row.Index).Cells("CustomerTypeID").Selected = True
                        Return errorMessage
                    End If

                    If strName = String.Empty Then
                        errorMessage = "Name is mandatory"
                        dgvContactCategories.Rows(row.Index).Cells("Name").Selected = True
                        Return errorMessage
                    ElseIf IsNameAlreadyExists(intObjID, intCusType, strName) = True Then
                        errorMessage = "Name is already exists for the selected Customer Type"
                        dgvContactCategories.Rows(row.Index).Cells("Name").Selected = True
                        Return errorMessage
                    End If
                End If
            Next
        Catch ex As Exception
            errorMessage = String.Empty
            Throw ex
        End Try

        Return errorMessage
    End Function

    Private Function IsNameAlreadyExists(ByVal objectID As Integer, ByVal cusTypeID As Integer, ByVal strName As String) As Boolean
        Try
            ' Checks the bound table, so unsaved grid edits count. The row's own ObjectID is
            ' excluded so a row does not clash with itself; a new row has no ObjectID, so it
            ' clashes when more than one row matches its trimmed name (itself included). Single
            ' quotes are doubled for the filter syntax, so O'Neil becomes Name ='O''Neil'.
            ' DataTable.CaseSensitive defaults to False, so names differing only in case are
            ' treated as duplicates.
            If objectID = 0 Then
                Return dtContactCategories.Select("TRIM(Name) ='" & strName.Trim.Replace("'", "''") & "' AND CustomerTypeID=" & cusTypeID).Length > 1
            End If
            ' For an existing row, the filter is built from the row's own id. For example, id 5,
            ' type 2 and name "Retail" give ISNULL(ObjectID, 0) <>5 AND CustomerTypeID=2 AND Name
            ' ='Retail'. ISNULL makes unsaved rows count as id 0, so they can still collide with
            ' this row. Here the stored Name is compared without trimming.
            Dim dr As DataRow() = dtContactCategories.Select("ISNULL(ObjectID, 0) <>" & objectID & " AND CustomerTypeID=" & cusTypeID & " AND Name ='" & strName.Trim.Replace("'", "''") & "'")
            If Not dr Is Nothing AndAlso dr.Length > 0 Then
                Return True
            End If
        Catch ex As Exception
            Throw ex
        End Try
        Return False
    End Function
#End Region

#Region "Form Controls Events"
    ''' <summary>
    ''' Each handler catches the exceptions rethrown by the helpers and shows their text. A load
    ''' failure leaves the form open with whatever was built before the error.
    ''' </summary>
    Private Sub frmContactCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            OnFormLoad()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Any failure in validation, the service call or the reload ends here as a message, and the
    ''' table keeps its pending changes.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            OnSave()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Closing does not check for unsaved edits; pending changes in dtContactCategories are simply
    ''' dropped.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            OnFormClose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try
    End Sub
#End Region

End Class
