' Lets the user search dealers through web service calls and pick one for the owning form. On load
' the form fetches category and employee lookups, adds an all/any row to the top of each and binds
' them to the two filter combos. Search fills mdsSearchData from the filter controls, and
' DisplaySearchResults builds the count label from table tblCustomerSearch1. BindSearchResult then
' shows tblCustomerSearch in the grid through mdvSearchData, filters it by approval and colours
' on-stop rows red. Search has to run before BindSearchResult, because binding reads
' mdsSearchData. Selecting a row fetches that dealer again and, when the owner is
' frmAddressImport, passes its ID and name back and closes.
Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.View.Common.mCommon


Public Class frmDealerSearch
    Inherits Calritro.View.Common.frmBase
    ''' <summary>
    ''' Category and employee tables from LoadLookups, each with an extra first row whose ID is 0,
    ''' used as the sources of the two filter combos.
    ''' </summary>
    Private mdsLookUps As DataSet
    ''' <summary>
    ''' Latest search reply: tblCustomerSearch holds the dealer rows and tblCustomerSearch1 holds
    ''' RecordsCount in its first row. It stays Nothing until the first search, so Load only binds
    ''' it when it is already set.
    ''' </summary>
    Private mdsSearchData As DataSet
    ''' <summary>
    ''' DefaultView of tblCustomerSearch, made read-only and bound to the grid; it is taken again on
    ''' every bind.
    ''' </summary>
    Private mdvSearchData As DataView
    ''' <summary>
    ''' Written by the caller before searching; the distribution search sends 0 as -1 and any other
    ''' value as given.
    ''' </summary>
    Private miSaleEmployeeID As Integer
    ''' <summary>
    ''' Link texts toggled by llAdvance_Click, which compares the trimmed link text with
    ''' SHOWADVANCE, so the link's starting text must match it for the first click to open the
    ''' panel.
    ''' </summary>
    Const SHOWADVANCE As String = "Advanced >>"
    Const HIDEADVANCE As String = "<< Simple"
    ''' <summary>
    ''' Row cap for the count label; DisplaySearchResults resets it to 100 each time and raises it
    ''' to the full count when Show All is asked for.
    ''' </summary>
    Private NumberOfRecordsToBeDisplayed As Integer

    Public WriteOnly Property SaleEmployeeID() As Integer
        Set(ByVal Value As Integer)
            miSaleEmployeeID = Value
        End Set
    End Property

    ''' <summary>
    ''' Any error from the collection call is swallowed, so closing always completes.
    ''' </summary>
    Private Sub frmDealerSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            CallGarbageCollector()
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Lookups are loaded before they are bound, since BindLookups reads the tables that
    ''' LoadLookups builds.
    ''' </summary>
    Private Sub frmSaleSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            NumberOfRecordsToBeDisplayed = 100
            lblSearchResults.Visible = False
            lnkShowAll.Visible = False

            Me.Text = TranslateText("dealer search", "")
            Call LoadLookups()
            Call BindLookups()
            If Not mdsSearchData Is Nothing Then
                Call BindSearchResult()
            End If
            CreateGridColumnStyle()
            btnNew.Visible = False
            cmbApproved.Text = TranslateText("<< All >>", "")
            Dim bRights As Boolean = False
            ' Rights are only checked when the owner is frmMain; btnSelect stays enabled if either
            ' right passes, and btnNew additionally needs right 128 on its own.
            If CalritroOwner.Name = "frmMain" Then
                If Not (CheckUserRight(275, bRights) Or CheckUserRight(128, bRights)) Then btnSelect.Enabled = False : btnNew.Enabled = False
                If Not CheckUserRight(128, bRights) Then btnNew.Enabled = False
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message, TranslateText("calritro connect", ""), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub llAdvance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles llAdvance.Click
        Try
            ' Trim lets padded link text still match the constant.
            If Trim(llAdvance.Text) = SHOWADVANCE Then
                llAdvance.Text = HIDEADVANCE
                pnlAdvanceSearch.Visible = True
            Else
                llAdvance.Text = SHOWADVANCE
                pnlAdvanceSearch.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' Finally restores the cursor even when the search or the bind fails.
            Me.Cursor = Cursors.WaitCursor
            Search()
            Call BindSearchResult()
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim oWSResult As DataSet
        Dim drWSResult As DataRow
        Dim cm As CurrencyManager
        Dim drv As DataRowView

        Try
            ' With no current row nothing happens, and the form stays open.
            If dgvDetails.CurrentRow Is Nothing Then Exit Sub
            If dgvDetails.CurrentRow.Index > -1 Then
                ' The current item is read through the grid source's CurrencyManager, so it is the
                ' DataRowView under the cursor after any sort or filter.
                cm = Me.BindingContext.Item(dgvDetails.DataSource)
                drv = cm.Current
                ' Fetches the dealer again by its CustomerID. Rows(0) assumes the reply has a row;
                ' an empty reply throws, and the Catch below shows the error.
                oWSResult = oWS.DealerListForSale(drv.Row.Item("CustomerID"), Calritro.View.Common.cSession.DealerCode)
                drWSResult = oWSResult.Tables("tblCustomerSearch").Rows(0)
                ' Only a frmAddressImport owner receives the choice and closes the form; for any
                ' other owner control falls through to a new search and rebind, and the form stays
                ' open.
                If TypeOf (Me.CalritroOwner) Is frmAddressImport Then
                    CType(Me.CalritroOwner, frmAddressImport).CustomerID = drWSResult("CustomerID")
                    CType(Me.CalritroOwner, frmAddressImport).CustomerName = drWSResult("organisationName")
                    CType(Me.CalritroOwner, frmAddressImport).CustomerType = 6 '1,6 is customer of aftersales
                    Me.Close()
                    Exit Sub
                End If
            Else
                MsgBox("Please select dealer", MsgBoxStyle.OkOnly, "calritro connect")
            End If

            Call Search()
            Call BindSearchResult()
        Catch Exp As Exception
            MessageBox.Show(Exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = cSession.NormalMousePointer
        End Try
    End Sub

    ''' <summary>
    ''' btnSelect_Click ignores its arguments, so passing Nothing is enough.
    ''' </summary>
    Private Sub dgResult_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Call btnSelect_Click(Nothing, Nothing)
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
    End Sub

    ''' <summary>
    ''' One handler for the filter text boxes and both combos; any key except Enter is ignored, and
    ''' Enter runs the same search and bind as the Search button.
    ''' </summary>
    Private Sub txtDealerRef_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDealerRef.KeyUp, txtName.KeyUp, txtContactName.KeyUp, txtPostCode.KeyUp, cmbDealerCategory.KeyUp, cmbAccountManager.KeyUp, txtAlternativeDRef.KeyUp, txtPhoneNo.KeyUp
        Try
            If e.KeyCode <> Keys.Enter Then Return
            Search()
            Call BindSearchResult()
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' After the user sorts, the rebind reruns the on-stop colouring over the reordered rows; an
    ''' empty grid skips it.
    ''' </summary>
    Private Sub dgvDetails_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles dgvDetails.Sorted
        Try
            If dgvDetails.Rows.Count = 0 Then Exit Sub
            BindSearchResult()
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' LoadLookups is set True once the employee call succeeds. A SOAP fault shows a message and
    ''' returns False before the all/any rows are added, and other errors are rethrown, shown by the
    ''' outer Catch, and leave the default False.
    ''' </summary>
    Private Function LoadLookups() As Boolean
        Try
            mdsLookUps = New DataSet
            ' Starts from a new DataSet each time, so calling it again replaces the earlier
            ' lookups instead of adding to them.
            mdsLookUps.Merge(oWS.CustomerCategoryList(-1, "Dealer", cSession.DealerCode))
            Dim oWSAuth As New ws.cCalritroAuthentication

            ' Session credentials are placed on oWS as its authentication value before the
            ' employee call, so that call carries them.
            Try
                oWSAuth.UserName = cSession.UserName
                oWSAuth.Password = cSession.Password
                oWS.cCalritroAuthenticationValue = oWSAuth
                mdsLookUps.Merge(oWS.GetEmployee(0, cSession.DealerCode))
                LoadLookups = True
            Catch exp As Web.Services.Protocols.SoapException
                ' The fault is recognised by a substring of its message text, so a change in the
                ' server's wording falls to the generic branch.
                If exp.Message.Contains("Authentication failed") Then
                    MessageBox.Show("Authentication failed", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ElseIf exp.Message.Contains("Please supply credentials") Then
                    MessageBox.Show("Please supply credentials", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Return False
            Catch exp As Exception
                Throw exp
            End Try

            ' Placeholder rows are inserted at index 0 so that SelectedIndex = 0 in BindLookups
            ' selects them, and their ID 0 is the value Search sends when no particular category
            ' or manager is chosen.
            Dim dr As DataRow
            dr = mdsLookUps.Tables("tblCustomerCategory").NewRow
            dr("CustomerCategoryID") = 0
            dr("Name") = TranslateText("<< All >>", "")
            mdsLookUps.Tables("tblCustomerCategory").Rows.InsertAt(dr, 0)
            dr = Nothing

            dr = mdsLookUps.Tables("tblemployee").NewRow
            dr("EmployeeID") = 0
            dr("FullName") = TranslateText("<< Any >>", "")
            mdsLookUps.Tables("tblemployee").Rows.InsertAt(dr, 0)
            dr = Nothing
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Display and value members are set before DataSource, so the combo lists names and
    ''' SelectedValue returns the IDs.
    ''' </summary>
    Private Function BindLookups()
        Try
            With cmbDealerCategory
                .DisplayMember = "Name"
                .ValueMember = "CustomerCategoryID"
                .DataSource = mdsLookUps.Tables("tblCustomerCategory")
                .SelectedIndex = 0
            End With
            With cmbAccountManager
                .DisplayMember = "FullName"
                .ValueMember = "EmployeeID"
                .DataSource = mdsLookUps.Tables("tblemployee")
                .SelectedIndex = 0
            End With
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' bLoading sends a query with blank filters that keeps only the session employee and dealer
    ''' code; otherwise the filter controls are read. The result replaces mdsSearchData and the
    ''' count label is updated.
    ''' </summary>
    Private Function Search(Optional ByVal bLoading As Boolean = False, Optional ByVal bShowAll As Boolean = False)
        Dim oWSResult As DataSet

        Try
            If bLoading = True Then
                oWSResult = oWS.DealerSearchWithVatNumberForDisplay("", "", "", "", "", "", True, "", "", "", 0, "", "", False, "", 0, 0, "", "", cSession.LogedInEmployeeID, "", 0, cSession.DealerCode, 0, False, bShowAll)
            Else

                ' The first Select makes sure setting row 77 exists before its Value is read. When
                ' it exists and is True, the distribution search runs and passes miSaleEmployeeID
                ' with no approval index; otherwise the display search passes 0 in that place and
                ' cmbApproved.SelectedIndex.
                If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=77").Length > 0 AndAlso cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=77")(0)("Value") = True Then
                    oWSResult = oWS.DealerSearchWithVatNumberForDistribution(txtContactName.Text.Trim, txtContactName.Text.Trim, "", txtName.Text.Trim, "", txtDealerRef.Text.Trim, chkActive.Checked, txtPostCode.Text.Trim, "", "", 0, "", "", False, txtAlternativeDRef.Text.Trim, cmbDealerCategory.SelectedValue, cmbAccountManager.SelectedValue, txtPhoneNo.Text.Trim, txtDealerNetworkCode.Text.Trim, cSession.LogedInEmployeeID, txtVatNumber.Text.Trim, IIf(miSaleEmployeeID = 0, -1, miSaleEmployeeID), cSession.DealerCode, False, bShowAll)
                Else
                    oWSResult = oWS.DealerSearchWithVatNumberForDisplay(txtContactName.Text.Trim, txtContactName.Text.Trim, "", txtName.Text.Trim, "", txtDealerRef.Text.Trim, chkActive.Checked, txtPostCode.Text.Trim, "", "", 0, "", "", False, txtAlternativeDRef.Text.Trim, cmbDealerCategory.SelectedValue, cmbAccountManager.SelectedValue, txtPhoneNo.Text.Trim, txtDealerNetworkCode.Text.Trim, cSession.LogedInEmployeeID, txtVatNumber.Text.Trim, 0, cSession.DealerCode, cmbApproved.SelectedIndex, False, bShowAll)
                End If
            End If
            ' If a service call throws, this line is skipped and the previous data stays, so the
            ' caller's BindSearchResult shows the older results again.
            mdsSearchData = oWSResult
            DisplaySearchResults(bShowAll)

        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Approval filtering is done on the client view and not by the service. For example, with
    ''' cmbApproved showing Unapproved, only rows whose isapproved is False reach the grid.
    ''' </summary>
    Private Function BindSearchResult()
        Dim row As DataGridViewRow
        Dim column As DataGridViewColumn
        Dim bOnstop As Boolean = False

        Try
            mdvSearchData = mdsSearchData.Tables("tblCustomerSearch").DefaultView
            With mdvSearchData
                .AllowDelete = False
                .AllowEdit = False
                .AllowNew = False
            End With
            ' Text other than these two values sets no filter here.
            Select Case cmbApproved.Text
                Case "Approved"
                    mdvSearchData.RowFilter = "isapproved = True"
                Case "Unapproved"
                    mdvSearchData.RowFilter = "isapproved = False"
            End Select
            dgvDetails.DataSource = mdvSearchData
            ' A DBNull in bonstop counts as not on stop; a row with bonstop True has every cell's
            ' text coloured red.
            For Each row In dgvDetails.Rows
                bOnstop = IIf(row.Cells("bonstop").Value Is System.DBNull.Value, False, row.Cells("bonstop").Value)
                If bOnstop = True Then
                    For Each column In dgvDetails.Columns
                        row.Cells(column.Name).Style.ForeColor = Color.Red
                    Next
                End If
            Next
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Defines the eight fixed grid columns and turns AutoGenerateColumns off, so other fields in
    ''' the reply table are not shown. The three flag columns are check boxes.
    ''' </summary>
    Private Function CreateGridColumnStyle()
        Try
            GridStyling(dgvDetails)
            dgvDetails.AllowUserToAddRows = False
            dgvDetails.AllowUserToDeleteRows = False
            dgvDetails.AutoGenerateColumns = False
            ' A read-only grid with single full-row selection makes CurrentRow the one dealer that
            ' btnSelect acts on.
            dgvDetails.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvDetails.ReadOnly = True
            dgvDetails.MultiSelect = False

            With dgvDetails.Columns
                .Clear()
                .Add(AddDataGridViewColumn(TranslateText("Reference", ""), "CustomerReference", 75, DataGridViewContentAlignment.MiddleLeft, True))
                .Add(AddDataGridViewColumn(TranslateText("Name", ""), "OrganisationName", 150, DataGridViewContentAlignment.MiddleLeft, True))
                .Add(AddDataGridViewColumn(TranslateText("Main Contact Name", ""), "MainContactName", 180, DataGridViewContentAlignment.MiddleLeft, True))
                .Add(AddDataGridViewColumn(TranslateText("Account Manager", ""), "AccountManagerName", 150, DataGridViewContentAlignment.MiddleLeft, True))
                .Add(AddDataGridViewColumn(TranslateText("On Stop", ""), "bonstop", 45, DataGridViewContentAlignment.MiddleCenter, True, GridColumnType.dgvCheckBoxColumn))
                .Add(AddDataGridViewColumn(TranslateText("Active", ""), "bActive", 50, DataGridViewContentAlignment.MiddleCenter, True, GridColumnType.dgvCheckBoxColumn))
                .Add(AddDataGridViewColumn(TranslateText("Approved", ""), "IsApproved", 65, DataGridViewContentAlignment.MiddleCenter, True, GridColumnType.dgvCheckBoxColumn))
                .Add(AddDataGridViewColumn(TranslateText("Approved Networks", ""), "ApprovedNetworks", 110, DataGridViewContentAlignment.MiddleLeft, True))
            End With
        Catch exp As Exception
            MessageBox.Show(exp.Message, TranslateText("calritro connect", ""), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Giving focus to btnSelect and sending Enter makes a double-click run the same path as
    ''' clicking Select.
    ''' </summary>
    Private Sub dgvDetails_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDetails.CellDoubleClick
        btnSelect.Focus()
        SendKeys.Send("{Enter}")
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runs the search again with bShowAll set, then rewrites the label so the found and displayed
    ''' counts are the same. For example, with 250 matches it reads "250 record(s) found, 250
    ''' record(s) displayed." The link is then disabled, and nothing happens before a first bind.
    ''' </summary>
    Private Sub lnkShowAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkShowAll.LinkClicked
        Dim sCount As String

        Try
            If dgvDetails.DataSource Is Nothing Then Exit Sub
            Me.Cursor = cSession.BusyMousePointer

            Call Search(bShowAll:=True)
            Call BindSearchResult()
            sCount = mdsSearchData.Tables("tblCustomerSearch1").Rows(0).Item("RecordsCount")
            lblSearchResults.Text = sCount & " " & TranslateText("record(s) found", "") & ", " & sCount & " " & TranslateText("record(s) displayed.", "")

            lnkShowAll.Enabled = False
            Me.Cursor = cSession.NormalMousePointer

        Catch exp As Exception
            Me.Cursor = cSession.NormalMousePointer
            MessageBox.Show(exp.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The label comes from RecordsCount. With 250 matches and no Show All, 100 &lt; 250, so the
    ''' link is enabled and 100 is shown as displayed. With 40 matches the link is visible but
    ''' disabled and 40 is shown. With bShowAll the cap becomes the count.
    ''' </summary>
    Private Sub DisplaySearchResults(ByVal bShowAll As Boolean)
        Dim iRecordCount As Integer

        Dim iDisplayCount As Integer

        Try
            NumberOfRecordsToBeDisplayed = 100
            ' Clearing first means each search builds the label from scratch and never appends to
            ' an older one.
            lblSearchResults.Text = ""
            lblSearchResults.Text = mdsSearchData.Tables("tblCustomerSearch1").Rows(0).Item("RecordsCount") & " record(s) found, "
            If NumberOfRecordsToBeDisplayed < mdsSearchData.Tables("tblCustomerSearch1").Rows(0).Item("RecordsCount") Then
                pnlSearchStatus.Visible = True
                lnkShowAll.Visible = True
                lnkShowAll.Enabled = True
                lblSearchResults.Visible = True
            Else
                lblSearchResults.Visible = True
                lnkShowAll.Visible = True
                lnkShowAll.Enabled = False

            End If
            iRecordCount = mdsSearchData.Tables("tblCustomerSearch1").Rows(0).Item("RecordsCount")
            If bShowAll Then
                NumberOfRecordsToBeDisplayed = iRecordCount
            End If
            ' Shows the smaller of the match count and the cap.
            iDisplayCount = IIf(iRecordCount < NumberOfRecordsToBeDisplayed, iRecordCount, NumberOfRecordsToBeDisplayed)
            lblSearchResults.Text = lblSearchResults.Text & iDisplayCount & " " & TranslateText("record(s) displayed. (Click ‘Show All’ to display the rest of the records)", "")

        Catch exp As Exception
            ' The cursor is reset here as well, because this method can run while a busy pointer
            ' is shown.
            Me.Cursor = cSession.NormalMousePointer
            MessageBox.Show(exp.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
