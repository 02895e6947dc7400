' Shows a customer's phone connections in a grid, checks each ticked one for upgrade eligibility
' against one of two network integration services, and returns the ticked rows that pass. On load
' the columns are built, then dtResult is filled from the customer service and bound to the grid.
' Check sends ticked rows through SendEligibilityCheckRequest, which routes network 1 to an
' upgrade query and network 5 to a full credit vetting request, and writes each answer back into
' its row. Complete validates the ticked rows, saves edits and returns copies through
' ConnectionsTobeMade. CustomerDataRow must be set before the form loads.
Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.View.Common.mCommon

''' <summary>
''' Customer details, proof choices and service credentials are loaded into fields on first use and
''' kept until the form is disposed, so each instance works for the single customer held in
''' drCustomer.
''' </summary>
Public Class frmCustomerUpgradeCheckEligibilityStatus
    Inherits Calritro.View.Common.frmBase

    ''' <summary>
    ''' The customer whose connections are shown; set through CustomerDataRow before the form loads.
    ''' Its CustomerID drives the connection list, and its name, Title, Birthday, PostCode and
    ''' NetworkReferenceNo fields go into the network 1 request.
    ''' </summary>
    Private drCustomer As DataRow
    ''' <summary>
    ''' Filled by btnComplete_Click with copies of the ticked rows that passed every check; the
    ''' caller reads it through ConnectionsTobeMade after the dialog returns OK.
    ''' </summary>
    Private dtConnectionTobeMade As DataTable
    Private dsEBusinessProcessList As DataSet
    ''' <summary>
    ''' One service proxy is shared by both network paths. It is created when a network's entry is
    ''' first added to dictServObject, and each request sets its Url to that network's address.
    ''' </summary>
    Private service As wsNetworkIntegration.NetworkService
    ''' <summary>
    ''' Network-side credentials read from oWS.GetNetworkIntegratePassword; passed as the last
    ''' argument of each network service call.
    ''' </summary>
    Private netAuth As wsNetworkIntegration.Authentication
    ''' <summary>
    ''' Service-side credentials: the session dealer code plus the LoginID and Password of the
    ''' eBusiness process record.
    ''' </summary>
    Private serAuth As wsNetworkIntegration.Authentication
    ''' <summary>
    ''' URL and login of the eBusiness process, shared by both network paths and overwritten
    ''' whenever either path builds its entry in dictServObject.
    ''' </summary>
    Private strWsWelsaNoNetwrokServiceURL As String = ""
    Private strWsWelsaNoNetwrokServiceUserName As String = ""
    Private strWsWelsaNoNetwrokServicePassword As String = ""

    ''' <summary>
    ''' Grid data source. CustomerConnectionSelect defines its columns in a fixed order that the
    ''' positional Rows.Add calls rely on, and Check may add CreditClass and ProofID columns the
    ''' first time a result carries them.
    ''' </summary>
    Dim dtResult As New DataTable
    ''' <summary>
    ''' Holds the unsaved changes of dtResult between btnComplete_Click gathering them and the save
    ''' call; Nothing when there is nothing to save.
    ''' </summary>
    Dim dtChanges As DataTable

    ' This variable shows whether the form is open for Manual Sale or not
    Private bManualSale As Boolean = False
    ' Used to store the Sale Order ID when the form is open from Customer Task
    Private intSaleORderID As Integer = 0
    ' Select column is displayed if this flag is true
    Private bShowSelectColumn As Boolean = True

    Private bFormLoad As Boolean = False ' Marked as true when form load event raied. Part of the validation code


    ''' <summary>
    ''' Customer detail sets for the network 5 request. They are loaded together on the first
    ''' network 5 check and reused for every later check on this form; dsCustomer being Nothing
    ''' marks that they still need loading.
    ''' </summary>
    Private dsCustomer As DataSet
    Private mdsCustomer As DataSet
    Private mdsAddress As DataSet
    Private mdsContact As DataSet
    Private mdsType As DataSet
    Private mdsContactComunication As DataSet
    Private mdsCustomerReturn As DataSet
    Private mdsBank As DataSet
    Private mdsProof As DataSet
    ''' <summary>
    ''' How many times a referred network 5 result is polled; read from ReSendAttempts of the
    ''' eBusiness process when its cache entry is first made, 0 when null.
    ''' </summary>
    Private intReSendAttempts As Integer = 0
    ''' <summary>
    ''' Cache keyed by eBusiness process ID, 11 or 13, each value a two-element array holding the
    ''' network credentials then the service credentials. A key is added once, so the session
    ''' settings for a process are read only on its first request.
    ''' </summary>
    Private dictServObject As Dictionary(Of Integer, Object())
    ''' <summary>
    ''' Proofs chosen in frmProofSelection and stored by ShowProof. While it is Nothing the network
    ''' 5 path opens the proof dialog before a check; once set, the dialog is not opened
    ''' automatically again.
    ''' </summary>
    Private dsCustomerProofSelected As DataSet
    Private bCustomerProofSelected As Boolean = False
    ''' <summary>
    ''' When the caller sets this to frmMain the customer panel is shown and no list is loaded on
    ''' load; any other value hides the panel and loads the connections of drCustomer at once.
    ''' </summary>
    Public frmMainName As String = String.Empty
    ''' <summary>
    ''' Networks of the integrated connections accepted by btnComplete_Click. The list is kept
    ''' across clicks, so a second click is held to the network recorded by the first.
    ''' </summary>
    Private lstDist As List(Of Integer)

#Region "Properties"
    ''' <summary>
    ''' A non-empty list set here before Complete is pressed acts as the allowed network: any ticked
    ''' integrated connection on another network is then refused.
    ''' </summary>
    Public Property ListSaleConnections() As List(Of Integer)
        Get
            Return lstDist
        End Get
        Set(ByVal value As List(Of Integer))
            lstDist = value
        End Set
    End Property
    ''' <summary>
    ''' Select column is not visible if this flag is false
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property ShowSelectColumn() As Boolean
        Get
            Return bShowSelectColumn
        End Get
        Set(ByVal value As Boolean)
            bShowSelectColumn = value
        End Set
    End Property
    ''' <summary>
    ''' This variable shows whether the form is open for Manual Sale or not
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property ManualSale() As Boolean
        Get
            Return bManualSale
        End Get
        Set(ByVal value As Boolean)
            bManualSale = value
        End Set
    End Property
    ''' <summary>
    ''' Used to store the Sale Order ID when the form is open from Customer Task
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property SaleOrderID() As Integer
        Get
            Return intSaleORderID
        End Get
        Set(ByVal value As Integer)
            intSaleORderID = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the form loads whenever frmMainName is not frmMain, since the load reads
    ''' its CustomerID straight away.
    ''' </summary>
    Public Property CustomerDataRow() As DataRow
        Get
            Return drCustomer
        End Get
        Set(ByVal value As DataRow)
            drCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Read after the dialog returns OK; holds only rows that passed the Complete checks, with all
    ''' of dtResult's columns.
    ''' </summary>
    Public Property ConnectionsTobeMade() As DataTable
        Get
            Return dtConnectionTobeMade
        End Get
        Set(ByVal value As DataTable)
            dtConnectionTobeMade = value
        End Set
    End Property

#End Region

#Region "Form Main Events"
    Private Sub frmCustomerUpgradeCheckEligibilityStatus_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' Columns are built before the list is loaded because AutoGenerateColumns is off and the bound
    ''' data needs them. bFormLoad is set last so CellValidating skips phone checks while the grid
    ''' first binds.
    ''' </summary>
    Private Sub frmCustomerUpgradeCheckEligibilityStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreateGridColumnStyle()
        If frmMainName = "frmMain" Then
            pnlCustomer.Visible = True
        Else
            pnlCustomer.Visible = False
            ' With the panel hidden there is no customer search, so the list comes from the row
            ' the caller supplied.
            CustomerConnectionSelect()
        End If
        If bShowSelectColumn = False Then
            ' The flag only hides the Complete button here; the Select column itself stays in the
            ' grid.
            btnComplete.Visible = False
        End If
        bFormLoad = True
    End Sub

    ''' <summary>
    ''' Validates every ticked row, saves grid edits and returns the ticked rows. A failed check
    ''' shows a message and leaves the form open with DialogResult None, and nothing is saved in
    ''' that case.
    ''' </summary>
    Private Sub btnComplete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        Try
            ' In customer-panel mode an empty name means no customer has been picked yet.
            If pnlCustomer.Visible = True And txtCustomerName.Text = String.Empty Then
                MessageBox.Show("Please select a customer first", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            dgvUpgradeEligibilityStatus.Update()

            ' Changes are gathered before the checks. A failed check leaves them unaccepted in
            ' dtResult, so the next attempt gathers them again, each row once.
            If dtResult.GetChanges IsNot Nothing Then
                dtChanges = New DataTable
                dtChanges.Merge(dtResult.GetChanges)
            End If
            ' Nothing gives DateTime.MinValue, so a row with no eligible date passes the
            ' future-date test below.
            Dim NullDate As DateTime = Nothing

            ' Clone copies the schema only; rows that pass are imported one by one.
            Dim dtDT As DataTable = dtResult.Clone
            Dim dr1 As DataRow
            For Each dr1 In dtResult.Rows
                If dr1("Select") = True Then
                    ' Integrated rows, those with a VendorTransactionID, must share one network.
                    ' The first one seen records its NetworkID; a later integrated row whose
                    ' network is not listed stops the whole completion. Example: ticked integrated
                    ' rows on networks 5 then 1 fail on the second row.
                    If lstDist Is Nothing Then lstDist = New List(Of Integer)
                    If IIf(IsDBNull(dr1("VendorTransactionID")), "", dr1("VendorTransactionID")) <> "" AndAlso lstDist.Count = 0 Then
                        lstDist.Add(dr1("NetworkID"))
                    ElseIf IIf(IsDBNull(dr1("VendorTransactionID")), "", dr1("VendorTransactionID")) <> "" AndAlso Not lstDist.Contains(dr1("NetworkID")) Then
                        MessageBox.Show("Integrated connections of different networks cannot be upgraded together.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If

                    ' The checks run in a fixed order per row, and the first failing row stops the
                    ' loop, so rows after it are not examined.
                    If dr1("bUpgraded") = True Then
                        MessageBox.Show("The Phone No. " & dr1("PhoneNumber") & " is already upgraded", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.DialogResult = Windows.Forms.DialogResult.None
                        Exit Sub
                    End If

                    ' A null date compares as the minimum date and passes; a date one day ahead of
                    ' now fails.
                    If IIf(IsDBNull(dr1("UpgradeEligibleDate")), NullDate, dr1("UpgradeEligibleDate")) > DateTime.Now Then
                        MessageBox.Show("The Phone No. " & dr1("PhoneNumber") & " can not be upgraded now", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.DialogResult = Windows.Forms.DialogResult.None
                        Exit Sub
                    End If

                    ' Only ResponseID 1, shown as Yes in the Eligible column, passes; -1 and 0
                    ' both fail.
                    If dr1("ResponseID") <> 1 Then
                        MessageBox.Show("The Phone No. " & dr1("PhoneNumber") & " can not be upgraded. The response should be 'Yes' for the number", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.DialogResult = Windows.Forms.DialogResult.None
                        Exit Sub
                    End If

                    If IIf(IsDBNull(dr1("PhoneNumber")), "", dr1("PhoneNumber")) = "" Then
                        MessageBox.Show("Phone No. not found for the selected connection", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.DialogResult = Windows.Forms.DialogResult.None
                        Exit Sub
                    End If

                    If IIf(IsDBNull(dr1("NetworkID")), "", dr1("PhoneNumber")) = "" Then
                        MessageBox.Show("Network not found for the selected connection", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.DialogResult = Windows.Forms.DialogResult.None
                        Exit Sub
                    End If

                    ' ImportRow carries the row's values and row state into the copy.
                    dtDT.ImportRow(dr1)
                End If
            Next

            ' Rows edited, added or deleted since the last accept are sent in one table named dt,
            ' then accepted so they are not sent again. With no edits nothing is saved.
            If dtChanges IsNot Nothing Then
                Dim ds As New DataSet
                ds.Tables.Add("dt")
                ds.Tables("dt").Merge(dtChanges)
                ' If this call throws, the catch below shows the message; dtResult stays
                ' unaccepted and the form stays open.
                oWS.ConnectionForEligibilityCheckSave(ds, True, cSession.DealerCode)
                dtResult.AcceptChanges()
                dtChanges = Nothing
            End If

            ' A modal caller receives OK, and ConnectionsTobeMade then holds only the rows that
            ' passed.
            dtConnectionTobeMade = dtDT
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Locks cells by column index, which follows the order set in CreateGridColumnStyle: 0 Select,
    ''' 1 phone, 2 network. Rows already sent for a check or already upgraded allow only the Select
    ''' box; rows loaded from the server keep phone and network fixed but still allow Eligible and
    ''' date edits.
    ''' </summary>
    Private Sub dgvUpgradeEligibilityStatus_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvUpgradeEligibilityStatus.CellBeginEdit
        ' The row is looked up in dtResult by grid index, which only matches while the grid keeps
        ' dtResult's order; sorting is made programmatic in CustomerConnectionSelect for this
        ' reason.
        If (dtResult.Rows(e.RowIndex).Item("IsReqServ") = True And e.ColumnIndex <> 0) Or _
            (dtResult.Rows(e.RowIndex).Item("bUpgraded") = True And e.ColumnIndex <> 0) Or _
            (dtResult.Rows(e.RowIndex).Item("bSavetblConnection") = True And e.ColumnIndex = 1) Or _
            (dtResult.Rows(e.RowIndex).Item("bSavetblConnection") = True And e.ColumnIndex = 2) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Closing a modal form without a result returns Cancel, and ConnectionsTobeMade keeps whatever
    ''' it held before.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAddNewRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewRow.Click
        If pnlCustomer.Visible = True And txtCustomerName.Text = String.Empty Then
            MessageBox.Show("Please select a customer first", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            dgvUpgradeEligibilityStatus.Update()

            ' The ten values fill the first ten columns in order: unticked, no ID, phone, network
            ' or date, status Not Upgraded, ResponseID -1, then false for bUpgraded, IsReqServ and
            ' bSavetblConnection. Later columns stay null, so a new row has no ConnectionID and
            ' Check treats it as new.
            dtResult.Rows.Add(False, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, "Not Upgraded", -1, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Removes only rows added in this form; rows loaded from the server and rows already marked
    ''' deleted are left alone. An added row leaves dtResult at once. Errors, such as having no
    ''' current row, are ignored.
    ''' </summary>
    Private Sub btnDeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRow.Click
        Try
            dgvUpgradeEligibilityStatus.Update()
            If dtResult.Rows.Count > 0 Then
                If dtResult.Rows(dgvUpgradeEligibilityStatus.CurrentRow.Index).Item("bSavetblConnection") = False _
                AndAlso dtResult.Rows(dgvUpgradeEligibilityStatus.CurrentRow.Index).RowState <> DataRowState.Deleted Then
                    dtResult.Rows(dgvUpgradeEligibilityStatus.CurrentRow.Index).Delete()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates phone edits in column 1 only after load has finished, with messages on. An empty
    ''' value passes so a row can stay blank; an invalid one cancels and keeps the cell in edit.
    ''' Exceptions are swallowed, which leaves e.Cancel false and accepts the value.
    ''' </summary>
    Private Sub dgvUpgradeEligibilityStatus_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvUpgradeEligibilityStatus.CellValidating
        Try
            If bFormLoad = True Then
                If e.ColumnIndex = 1 Then
                    If e.FormattedValue <> "" AndAlso ValidatePhoneNumber(e.FormattedValue, True) = False Then e.Cancel = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A button check passes no ConnectionID, so every ticked row is considered and the target
    ''' status is 1.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Check()
    End Sub

    ''' <param name="ConnectionID">the Int ID of the connection which is being rechecked. This value is used if the customer is already credit checked over the phoe number and the
    ''' user has retrieved the previous connection status and lateron changed the phone number within the grid</param>
    ''' <remarks></remarks>
    Private Sub Check(Optional ByVal ConnectionID As Integer = -1)
        ' Sends an eligibility request for each ticked row, or only for the row with the given
        ' ConnectionID, and writes the answer into that row. It stops at the first row missing a
        ' network, failing phone validation or lacking a send address, and at the first request
        ' returning Nothing; rows already handled keep their results. Manual-sale mode sends
        ' nothing.
        Dim dt As DataTable
        Try
            If pnlCustomer.Visible = True And txtCustomerName.Text = String.Empty Then
                MessageBox.Show("Please select a customer first", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' The busy pointer is reset in Finally, which also runs on every Exit Sub below.
            Cursor = cSession.BusyMousePointer

            If Not bManualSale Then

                Dim dRows() As DataRow
                If ConnectionID = -1 Then
                    ' Select is a Boolean column; this filter matches the ticked rows.
                    dRows = dtResult.Select("Select = 1")
                Else
                    dRows = dtResult.Select("ConnectionID = " & ConnectionID)
                End If

                For Each dr As DataRow In dRows
                    If IsDBNull(dr("NetworkID")) Then
                        MessageBox.Show("Network is not provided", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If

                    If ValidatePhoneNumber(IIf(IsDBNull(dr("PhoneNumber")), "", dr("PhoneNumber")), True) = False Then
                        Exit Sub
                    End If

                    Dim EBusinessProcessID As Integer = 0
                    ' Network 5 uses process 13 and network 1 uses process 11, but only when the
                    ' product cache holds a product for that process. Any other network, or no
                    ' such product, leaves 0 and the row is skipped without a message.
                    If dr("NetworkID") = 5 Then
                        Dim drEBP() As DataRow = cSession.dsCache.Tables("tblProduct").Select("EBusinessProcessID = 13")
                        If drEBP.Length = 0 Then
                            EBusinessProcessID = 0
                        Else
                            EBusinessProcessID = 13
                        End If
                    ElseIf dr("NetworkID") = 1 Then
                        Dim drEBP() As DataRow = cSession.dsCache.Tables("tblProduct").Select("EBusinessProcessID = 11")
                        If drEBP.Length = 0 Then
                            EBusinessProcessID = 0
                        Else
                            EBusinessProcessID = 11
                        End If
                    End If

                    If EBusinessProcessID = 0 Then
                        Continue For
                    End If

                    ' Reads the record of the chosen process; an empty send address there stops
                    ' the check for this and all remaining rows.
                    If IIf(IsDBNull(cSession.EBusinessProcessList.Tables("tblEBusinessProcess").Select("EBusinessProcessID=" & EBusinessProcessID)(0).Item("AddressToSend")), "", cSession.EBusinessProcessList.Tables("tblEBusinessProcess").Select("EBusinessProcessID=" & EBusinessProcessID)(0).ItemArray(4).ToString()) = "" Then
                        MessageBox.Show("Address to send field is not provided in the EBusiness Process." & vbCrLf & "Please contact support with this error message.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If

                    ' A row without ConnectionID was added in this form; a row with one was loaded
                    ' from the server and takes the Else branch.
                    If IsDBNull(dr("ConnectionID")) Then
                        Dim ResponseID As Integer = 1
                        If (dr("networkID") = 1 OrElse dr("networkID") = 5) Then
                            ' Sent only when not upgraded and not already Yes. Example: a new row
                            ' with ResponseID -1 is sent; once the answer is Yes, the next click
                            ' does not send it again.
                            If dr("bUpgraded") = False And (dr("ResponseID") <> 1) Then
                                ' ConnectionID is always null in this branch, so -1 goes as the
                                ' connection ID.
                                dt = SendEligibilityCheckRequest(dr("PhoneNumber"), IIf(IsDBNull(dr("ConnectionID")), -1, dr("ConnectionID")), dr("NetworkID"), intSaleORderID)
                                ' Nothing means the request failed or was cancelled, and the loop
                                ' ends so no later row is checked. An empty table, which the
                                ' network 1 path returns on a service error, changes none of the
                                ' row's values but still marks it as sent.
                                If dt Is Nothing Then Exit Sub
                                If Not dt Is Nothing Then
                                    If dt.Rows.Count > 0 Then
                                        ' CreditClass and ProofID come only from the network 5
                                        ' result. The column is added to dtResult the first time
                                        ' one arrives, and the value is copied in either case.
                                        If dt.Columns.Contains("CreditClass") Then
                                            If Not dtResult.Columns.Contains("CreditClass") Then
                                                dtResult.Columns.Add("CreditClass", Type.GetType("System.String"))
                                                dr("CreditClass") = dt.Rows(0)("CreditClass")
                                            Else
                                                dr("CreditClass") = dt.Rows(0)("CreditClass")
                                            End If
                                        End If
                                        If dt.Columns.Contains("ProofID") Then
                                            If Not dtResult.Columns.Contains("ProofID") Then
                                                dtResult.Columns.Add("ProofID", Type.GetType("System.String"))
                                                dr("ProofID") = dt.Rows(0)("ProofID")
                                            Else
                                                dr("ProofID") = dt.Rows(0)("ProofID")
                                            End If
                                        End If

                                        ' The minimum-date text marks no date and becomes null;
                                        ' IsEligible true sets ResponseID 1, otherwise 0.
                                        ' SendRequest 1 lets a later re-check of this row send
                                        ' again.
                                        dr("UpgradeEligibleDate") = IIf(dt.Rows(0)("EligibleDate").ToString.Contains("01/01/0001"), DBNull.Value, dt.Rows(0)("EligibleDate"))
                                        dr("ResponseID") = IIf(dt.Rows(0)("IsEligible") = True, 1, 0)
                                        dr("VendorTransactionID") = dt.Rows(0)("VendorTransactionID")
                                        dr("SendRequest") = 1
                                    End If
                                End If
                                ' IsReqServ locks every cell but Select through CellBeginEdit.
                                dr("IsReqServ") = True
                            End If
                        End If
                    Else
                        ' For loaded rows the process comes from the tariff: MainTariffID gives a
                        ' product, its ProductClassID a product class, and that class's
                        ' EBusinessProcessID must be 11 or 13. A tariff with no product row
                        ' throws, and the catch ends the check.
                        Dim networkId As Integer = IIf(IsDBNull(cSession.dsCache.Tables("tblProduct").Select("ProductID=" & dr("MainTariffID"))(0).Item("ProductClassID")), 0, cSession.dsCache.Tables("tblProduct").Select("ProductID=" & dr("MainTariffID"))(0).Item("ProductClassID"))
                        Select Case IIf(IsDBNull(cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & networkId)(0).Item("EBusinessProcessID")), 0, cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & networkId)(0).Item("EBusinessProcessID"))
                            Case 11, 13
                            Case Else
                                Continue For
                        End Select

                        ' Target status: 1 for a button-driven check, 0 for a re-check started
                        ' from the grid with a ConnectionID. A row already at the target status is
                        ' not sent.
                        Dim NewConnectionStatus As Integer = 0
                        If ConnectionID = -1 Then NewConnectionStatus = 1

                        If (dr("bUpgraded") = False) AndAlso (dr("ResponseID") <> NewConnectionStatus) Then
                            Dim dtResult1 As DataTable
                            Dim OldConnectionID As Integer = 0
                            ' For a button check OldConnectionID is 0, so this send happens only
                            ' for ResponseID 0; for a re-check it equals ResponseID, so the test
                            ' reduces to SendRequest being 1. Example: re-checking a Yes row with
                            ' SendRequest 1 gives target 0, 1 differs, Old is 1, so the request
                            ' goes out.
                            If ConnectionID <> -1 Then OldConnectionID = dr("ResponseID")
                            If dr("ResponseID") = OldConnectionID AndAlso IIf(IsDBNull(dr("SendRequest")), "0", dr("SendRequest")) = "1" Then
                                ' The trailing ConnectionID reaches the network 5 path, where it
                                ' makes that path reuse a stored credit check without asking the
                                ' user.
                                dtResult1 = SendEligibilityCheckRequest(dr("PhoneNumber"), IIf(IsDBNull(dr("ConnectionID")), -1, dr("ConnectionID")), dr("NetworkID"), intSaleORderID, ConnectionID)
                                If dtResult1 Is Nothing Then Exit Sub
                                If Not dtResult1 Is Nothing Then
                                    If dtResult1.Rows.Count > 0 Then
                                        If dtResult1.Columns.Contains("CreditClass") Then
                                            If Not dtResult.Columns.Contains("CreditClass") Then
                                                dtResult.Columns.Add("CreditClass", Type.GetType("System.String"))
                                                dr("CreditClass") = dtResult1.Rows(0)("CreditClass")
                                            Else
                                                dr("CreditClass") = dtResult1.Rows(0)("CreditClass")
                                            End If
                                        End If
                                        If dtResult1.Columns.Contains("ProofID") Then
                                            If Not dtResult.Columns.Contains("ProofID") Then
                                                dtResult.Columns.Add("ProofID", Type.GetType("System.String"))
                                                dr("ProofID") = dtResult1.Rows(0)("ProofID")
                                            Else
                                                dr("ProofID") = dtResult1.Rows(0)("ProofID")
                                            End If
                                        End If
                                        dr("UpgradeEligibleDate") = IIf(dtResult1.Rows(0)("EligibleDate").ToString.Contains("01/01/0001"), DBNull.Value, dtResult1.Rows(0)("EligibleDate"))
                                        dr("ResponseID") = IIf(dtResult1.Rows(0)("IsEligible") = True, 1, 0)
                                        dr("VendorTransactionID") = dtResult1.Rows(0)("VendorTransactionID")
                                    End If
                                End If
                                dr("IsReqServ") = True
                            End If

                            ' The block above sets ResponseID to 0 or 1, so a row it answered is
                            ' not sent again here. Example: a button check of a loaded row at -1
                            ' skips the block above, since -1 is not 0, and is sent here with sale
                            ' order 0.
                            If dr("ResponseID") = -1 AndAlso IIf(IsDBNull(dr("SendRequest")), "0", dr("SendRequest")) = "1" Then
                                Dim dtResult2 As DataTable
                                dtResult2 = SendEligibilityCheckRequest(dr("PhoneNumber"), IIf(IsDBNull(dr("ConnectionID")), -1, dr("ConnectionID")), dr("NetworkID"), 0)
                                If Not dtResult2 Is Nothing AndAlso dtResult2.Rows.Count > 0 Then
                                    If dtResult2.Columns.Contains("CreditClass") Then
                                        If Not dtResult.Columns.Contains("CreditClass") Then
                                            dtResult.Columns.Add("CreditClass", Type.GetType("System.String"))
                                            dr("CreditClass") = dtResult2.Rows(0)("CreditClass")
                                        Else
                                            dr("CreditClass") = dtResult2.Rows(0)("CreditClass")
                                        End If
                                    End If
                                    dr("UpgradeEligibleDate") = dtResult2.Rows(0)("EligibleDate")
                                    dr("ResponseID") = IIf(dtResult2.Rows(0)("IsEligible") = True, 1, 0)
                                    dr("VendorTransactionID") = dtResult2.Rows(0)("VendorTransactionID")
                                End If
                                dr("IsReqServ") = True
                            End If
                        Else
                            ' Upgraded rows, and rows already at the target status, are only
                            ' marked as handled, which locks their cells.
                            dr("IsReqServ") = True
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            ' An error ends the whole check; rows updated before it keep their new values.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = cSession.NormalMousePointer
        End Try
    End Sub
#End Region

#Region "Other Methods and Functions"
    ''' <summary>
    ''' Builds six grid columns in a fixed order that CellBeginEdit and CellValidating refer to by
    ''' index, with Network and Eligible as combo boxes bound to lookup views. The network list
    ''' comes from oWS.NetworkSelect; if that call throws, the message is shown and no column is
    ''' added.
    ''' </summary>
    Private Sub CreateGridColumnStyle()
        Dim ds As DataSet
        Try
            ds = oWS.NetworkSelect(0, cSession.DealerCode)

            '-- create new table style and add it to grid
            dgvUpgradeEligibilityStatus.AllowUserToAddRows = False
            dgvUpgradeEligibilityStatus.AllowUserToDeleteRows = True
            ' Columns are defined here rather than generated, so dtResult columns such as
            ' bUpgraded or VendorTransactionID stay out of the grid.
            dgvUpgradeEligibilityStatus.AutoGenerateColumns = False
            dgvUpgradeEligibilityStatus.MultiSelect = False
            dgvUpgradeEligibilityStatus.SelectionMode = DataGridViewSelectionMode.CellSelect
            dgvUpgradeEligibilityStatus.AllowUserToResizeColumns = True
            dgvUpgradeEligibilityStatus.RowHeadersWidth = 22
            dgvUpgradeEligibilityStatus.DefaultCellStyle.WrapMode = DataGridViewTriState.True


            ' Lookup for the Eligible combo: -1 is the unanswered prompt, 0 is No and 1 is Yes,
            ' the same ResponseID values Check and Complete test.
            Dim dtPermissions As New DataTable
            dtPermissions.Columns.Add("ResponseID", Type.GetType("System.Int32"))
            dtPermissions.Columns.Add("Response", Type.GetType("System.String"))
            dtPermissions.Rows.Add(-1, "<<Select>> ...")
            dtPermissions.Rows.Add(0, "No")
            dtPermissions.Rows.Add(1, "Yes")

            With dgvUpgradeEligibilityStatus.Columns
                .Clear()

                .Add(AddDataGridViewColumn("", "Select", 50, DataGridViewContentAlignment.MiddleCenter, False, GridColumnType.gcCheckBox, vbNullString, Nothing, Nothing, vbNullString, vbNullString, DataGridViewColumnSortMode.Automatic, 0, Nothing, False))

                .Add(AddDataGridViewColumn("Phone No.", "PhoneNumber", 120, DataGridViewContentAlignment.MiddleLeft, False, GridColumnType.gcTextBox, vbNullString, Nothing, Nothing, vbNullString, vbNullString, DataGridViewColumnSortMode.Automatic, 0, Nothing, False))
                .Add(AddDataGridViewColumn("Network", "NetworkID", 150, DataGridViewContentAlignment.MiddleLeft, False, GridColumnType.gcComboBox, vbNullString, Nothing, ds.Tables("tblNetwork").DefaultView, "Name", "NetworkID", DataGridViewColumnSortMode.Automatic, 0, Nothing, False))
                .Add(AddDataGridViewColumn("Eligible", "ResponseID", 100, DataGridViewContentAlignment.MiddleLeft, False, GridColumnType.gcComboBox, vbNullString, Nothing, dtPermissions.DefaultView, "Response", "ResponseID", DataGridViewColumnSortMode.Automatic, 0, Nothing, False))
                .Add(AddDataGridViewColumn("Eligible Date", "UpgradeEligibleDate", 130, DataGridViewContentAlignment.MiddleLeft, False, GridColumnType.gcDateTimePicker, "dd/MMM/yyyy", Nothing, Nothing, vbNullString, vbNullString, DataGridViewColumnSortMode.Automatic, 0, Nothing, False))
                .Add(AddDataGridViewColumn("Status", "UpgradeStatus", 130, DataGridViewContentAlignment.MiddleLeft, True, GridColumnType.gcTextBox, vbNullString, Nothing, Nothing, vbNullString, vbNullString, DataGridViewColumnSortMode.Automatic, 0, Nothing, False))
            End With

            GridStyling(dgvUpgradeEligibilityStatus)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the customer's connections from the customer service, rebuilds dtResult with them and
    ''' binds the grid. Every loaded row is accepted, so only later edits count as changes. On any
    ''' failure the message is shown and the method returns.
    ''' </summary>
    Sub CustomerConnectionSelect()
        Cursor.Current = cSession.BusyMousePointer
        Try
            Dim authentication As wsCustomer.Authentication
            Dim result As wsCustomer.BusinessObjectOutOfConnection
            Dim dsNework As DataSet = Nothing


            ' SetBusinessServiceURL(1) is called before oWsCustomer is used, and the request
            ' carries the session's dealer code and login.
            SetBusinessServiceURL(1)
            authentication = New wsCustomer.Authentication
            authentication.DealerCode = cSession.DealerCode
            authentication.UserName = cSession.UserName
            authentication.Password = cSession.Password

            result = oWsCustomer.GetCustomerConnectionList(0, drCustomer("CustomerID"), authentication)

            ' Columns are cleared and redefined on each call; their order must match the
            ' positional Rows.Add calls here and in btnAddNewRow.
            dtResult.Columns.Clear()
            dtResult.Clear()
            dtResult.Columns.Add("Select", Type.GetType("System.Boolean"))
            dtResult.Columns.Add("ConnectionID", Type.GetType("System.Int32"))
            dtResult.Columns.Add("PhoneNumber", Type.GetType("System.String"))
            dtResult.Columns.Add("NetworkID", Type.GetType("System.Int32"))
            dtResult.Columns.Add("UpgradeEligibleDate", Type.GetType("System.DateTime"))
            dtResult.Columns.Add("UpgradeStatus", Type.GetType("System.String"))
            dtResult.Columns.Add("ResponseID", Type.GetType("System.Int32"))
            dtResult.Columns.Add("bUpgraded", Type.GetType("System.Boolean"))
            dtResult.Columns.Add("IsReqServ", Type.GetType("System.Boolean"))
            dtResult.Columns.Add("bSavetblConnection", Type.GetType("System.Boolean"))
            dtResult.Columns.Add("MainTariffID", Type.GetType("System.String"))
            dtResult.Columns.Add("SendRequest", Type.GetType("System.Int32"))
            dtResult.Columns.Add("VendorTransactionID", Type.GetType("System.String"))
            dtResult.Columns.Add("ServiceProviderID", Type.GetType("System.String"))
            dtResult.Columns.Add("NetInteg", Type.GetType("System.Int32"))

            Dim i, ResponseID As Integer

            For i = 0 To (result.BusinessObjectList.Length - 1)
                Dim Chk As Boolean = False
                ' EligibleForUpgrade maps -1 to -1, 0 to 0 and any other value to 1, so 2 becomes
                ' Yes. The raw value is also kept in NetInteg, which the grid click handler
                ' compares with 1.
                If result.BusinessObjectList(i).EligibleForUpgrade = -1 Then
                    ResponseID = -1
                ElseIf result.BusinessObjectList(i).EligibleForUpgrade = 0 Then
                    ResponseID = 0
                Else
                    ResponseID = 1
                End If

                ' Values follow dtResult's column order. A minimum date, in either text form
                ' tested, becomes null so the date cell stays empty. Loaded rows get IsReqServ
                ' false and bSavetblConnection true, which fixes their phone and network cells and
                ' protects them from deletion.
                dtResult.Rows.Add(False, _
                        result.BusinessObjectList(i).ConnectionID, _
                        result.BusinessObjectList(i).PhoneNumber, _
                        result.BusinessObjectList(i).NetworkID, _
                        IIf(result.BusinessObjectList(i).UpgradeEligibleDate.ToString.Contains("01/01/0001") Or _
                        result.BusinessObjectList(i).UpgradeEligibleDate.ToString.Contains("1/1/0001"), DBNull.Value, result.BusinessObjectList(i).UpgradeEligibleDate), _
                        IIf(result.BusinessObjectList(i).bUpgraded = True, "Upgraded", "Not Upgraded"), _
                        ResponseID, result.BusinessObjectList(i).bUpgraded, Chk, True, _
                        result.BusinessObjectList(i).MainTariffID, _
                        result.BusinessObjectList(i).SendRequest, _
                        result.BusinessObjectList(i).VendorTransactionID, _
                        result.BusinessObjectList(i).ServiceProvider, _
                        result.BusinessObjectList(i).EligibleForUpgrade)
            Next

            ' Accepting here makes the loaded rows unchanged, so GetChanges returns Nothing and
            ' dtChanges ends as Nothing until the user edits something.
            dtResult.AcceptChanges()
            dtChanges = dtResult.Clone
            dtChanges = dtResult.GetChanges

            dgvUpgradeEligibilityStatus.DataSource = dtResult

            For Each col As DataGridViewColumn In dgvUpgradeEligibilityStatus.Columns
                ' Programmatic sort mode stops header clicks from sorting, keeping grid row
                ' indexes equal to dtResult positions, which the cell handlers rely on.
                col.SortMode = DataGridViewColumnSortMode.Programmatic
            Next col

            dtResult.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            Cursor.Current = cSession.NormalMousePointer
        End Try
    End Sub

    ''' <summary>
    ''' This function sends the Network Intergation service to the appropriate product lines
    ''' </summary>
    ''' <param name="strPhoneNumber">The telephone number for which the credit check should be sent</param>
    ''' <param name="ConnectionID">the Int ID of the connection which is being rechecked. This value is used if the customer is already credit checked over the phoe number and the
    ''' user has retrieved the previous connection status and lateron changed the phone number within the grid</param>
    ''' <param name="NetworkID">The ID of the network in which the telephone number belogs to</param>
    ''' <param name="SaleOrderID">The sale order id for which the connection is being credit checked for</param>
    ''' <param name="optConnectionID"></param>
    ''' <returns>Datatable containing resulting information</returns>
    ''' <remarks></remarks>
    Private Function SendEligibilityCheckRequest(ByVal strPhoneNumber As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal SaleOrderID As Integer, Optional ByVal optConnectionID As Integer = -1) As DataTable

        Try
            ' Routes by network: 1 to the upgrade query path, 5 to the credit vetting path; the
            ' optional ID is used only for network 5. Any other network, or any exception, gives
            ' Nothing, which makes Check stop.
            If NetworkID = 1 Then
                Return SendEligibilityCheckRequestVodafone(strPhoneNumber, ConnectionID, NetworkID, SaleOrderID)
            ElseIf NetworkID = 5 Then
                Return SendEligibilityCheckRequestTMobile(strPhoneNumber, ConnectionID, NetworkID, SaleOrderID, optConnectionID)
            End If
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' This functin sends the Network Integration upgrade check eligible service to vodafone
    ''' </summary>
    ''' <param name="strPhoneNumber">The telephone number for which the credit check should be sent</param>
    ''' <param name="ConnectionID">the Int ID of the connection which is being rechecked. This value is used if the customer is already credit checked over the phoe number and the
    ''' user has retrieved the previous connection status and lateron changed the phone number within the grid</param>
    ''' <param name="NetworkID">The ID of the network in which the telephone number belogs to</param>
    ''' <param name="SaleOrderID">The sale order id for which the connection is being credit checked for</param>
    ''' <returns>Datatable containing resulting information</returns>
    ''' <remarks></remarks>
    Private Function SendEligibilityCheckRequestVodafone(ByVal strPhoneNumber As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal SaleOrderID As Integer) As DataTable
        Try

            ' Builds the cache entry for process 11 on first use: reads the process settings into
            ' the shared fields, creates a proxy, and pairs network credentials from
            ' GetNetworkIntegratePassword(1) with service credentials built from the dealer code
            ' and process login. Without a process record the shared fields keep their previous
            ' values.
            If dictServObject Is Nothing Then dictServObject = New Dictionary(Of Integer, Object())
            If dictServObject.ContainsKey(11) = False Then
                Dim dr() As DataRow = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EBusinessProcessID = 11")
                If dr.Length > 0 Then
                    intReSendAttempts = IIf(IsDBNull(dr(0).Item("ReSendAttempts")), 0, Convert.ToInt32(dr(0).Item("ReSendAttempts")))
                    strWsWelsaNoNetwrokServiceURL = dr(0).Item("AddressToSend").ToString()
                    strWsWelsaNoNetwrokServiceUserName = dr(0).Item("LoginID").ToString()
                    strWsWelsaNoNetwrokServicePassword = dr(0).Item("Password").ToString()
                End If

                service = New wsNetworkIntegration.NetworkService
                service.Url = strWsWelsaNoNetwrokServiceURL

                Dim ds As DataSet = oWS.GetNetworkIntegratePassword(1, cSession.DealerCode)


                netAuth = New wsNetworkIntegration.Authentication
                ' Row 0 of tblNetworkIntegDetail must exist; an empty table throws and the catch
                ' returns Nothing.
                netAuth.UserName = ds.Tables("tblNetworkIntegDetail").Rows(0)("UserName")
                netAuth.Password = ds.Tables("tblNetworkIntegDetail").Rows(0)("Password")
                netAuth.DealerCode = ds.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")

                serAuth = New wsNetworkIntegration.Authentication
                serAuth.DealerCode = cSession.DealerCode
                serAuth.UserName = strWsWelsaNoNetwrokServiceUserName
                serAuth.Password = strWsWelsaNoNetwrokServicePassword

                Dim net(1) As Object
                net(0) = New Object
                net(1) = New Object
                net(0) = netAuth
                net(1) = serAuth
                dictServObject.Add(11, net)
            End If
            ' Runs on every call, the first included. The cached pair is restored into netAuth and
            ' serAuth because the network 5 path overwrites both fields with its own credentials.
            If dictServObject.ContainsKey(11) Then
                Dim dr() As DataRow = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EBusinessProcessID = 11")
                service.Url = dr(0).Item("AddressToSend").ToString()
                Dim net() As Object = dictServObject(11)
                netAuth = net(0)
                serAuth = net(1)
            End If

            ' A local table that hides the form's dtResult: one row with eligibility, date and
            ' transaction ID is returned to Check.
            Dim dtResult As New DataTable
            dtResult.Columns.Add("IsEligible", Type.GetType("System.Boolean"))
            dtResult.Columns.Add("EligibleDate", Type.GetType("System.DateTime"))
            dtResult.Columns.Add("VendorTransactionID", Type.GetType("System.String"))

            Dim upgradeinfo As New wsNetworkIntegration.UpgradeInfo
            ' The dealer is the network-side dealer ID, and the transaction ID built from it is
            ' also the VendorTransactionID that Check stores in the row.
            upgradeinfo.Dealer = netAuth.DealerCode
            ' The ID is the dealer code, then the workstation ID padded to three digits, then the
            ' clock ticks (18 digits for present-day dates), cut to 25 characters. For example,
            ' dealer "VF1001" and workstation 7 give "VF1001007" plus the first 16 digits of the
            ' ticks. A shorter ID, such as the 23 characters for dealer "D1", is sent whole.
            upgradeinfo.TransactionID = Mid(upgradeinfo.Dealer.ToString & _
                cSession.LogedInWorkstationID.ToString.PadLeft(3, "0") & System.DateTime.Now.Ticks.ToString, 1, 25)
            upgradeinfo.IsPreAuthenticated = True
            upgradeinfo.Msisdn = strPhoneNumber

            Dim cust As New wsNetworkIntegration.Customer
            Dim adress As New wsNetworkIntegration.Address

            ' Title comes from GetTitle(); DOB is sent as day/month/year text only when Birthday
            ' is set, while DOBSpecified is set true either way.
            cust.Title = GetTitle()
            cust.FirstName = IIf(IsDBNull(drCustomer("FirstName")), "", drCustomer("FirstName"))
            cust.LastName = IIf(IsDBNull(drCustomer("LastName")), "", drCustomer("LastName"))
            If Not IsDBNull(drCustomer("Birthday")) Then
                cust.DOB = Format(Convert.ToDateTime(drCustomer("Birthday")), "dd/MM/yyyy")
            End If

            upgradeinfo.Customer = cust
            upgradeinfo.Customer.DOBSpecified = True
            ' PostCode is read without a null test; a null value throws and the catch returns
            ' Nothing.
            adress.PostCode = drCustomer("PostCode")
            upgradeinfo.BillingAddress = adress


            ' The account number is sent only when NetworkReferenceNo is neither null nor empty.
            If IsDBNull(drCustomer("NetworkReferenceNo")) OrElse IsNullOrEmpty(drCustomer("NetworkReferenceNo")) Then
            Else
                upgradeinfo.Ban = drCustomer("NetworkReferenceNo")
            End If

            Dim result As New wsNetworkIntegration.BusinessObjectOutOfUpgradeInfo

            result = service.GetUpgradeConsumer(1, upgradeinfo, serAuth, netAuth)

            ' Nothing from the service stops Check; an error result returns the empty table, so
            ' Check marks the row sent but changes none of its values.
            If result Is Nothing Then
                MessageBox.Show("Result is nothing. Error from the business service", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return Nothing
            End If

            If result.IsError = True Then
                MessageBox.Show("Response (Phone No.: " & strPhoneNumber & "):" & Environment.NewLine & IIf(result.Status Is Nothing, "", result.Status), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return dtResult
            End If

            ' The eligible date is nulled when it is the minimum date; the transaction ID returned
            ' is the one generated above.
            dtResult.Rows.Add(result.BusinessObjectList(0).IsEligble(), IIf(result.BusinessObjectList(0).EligibleDate.ToString.Contains("01/01/0001"), DBNull.Value, result.BusinessObjectList(0).EligibleDate), upgradeinfo.TransactionID)

            ' Only an eligible answer with ErrorCode 1 is recorded through
            ' oWS.SaveNetworkIntegTransaction, with the customer, the connection ID (-1 for new
            ' rows), the sale order and the phone.
            If result.BusinessObjectList(0).IsEligble() = True And result.ErrorCode = 1 Then
                Dim dtTransaction As New DataTable("tblNetworkIntegTransaction")

                dtTransaction.Columns.Add("VendorTransactionID")
                dtTransaction.Columns.Add("NetworkID")
                dtTransaction.Columns.Add("TransactionType")
                dtTransaction.Columns.Add("CustomerID")
                dtTransaction.Columns.Add("ConnectionID")
                dtTransaction.Columns.Add("NetworkStatus")
                dtTransaction.Columns.Add("SaleOrderID")
                dtTransaction.Columns.Add("PhoneNumber")
                dtTransaction.Columns.Add("LastUpdatedBy")
                dtTransaction.Columns.Add("bDeleteOnly")
                ' Values follow the column order: transaction ID, network, type 0, customer,
                ' connection, status 2, sale order, phone, employee, and false for bDeleteOnly.
                dtTransaction.Rows.Add(upgradeinfo.TransactionID, NetworkID, 0, drCustomer("CustomerID"), ConnectionID, 2, intSaleORderID, strPhoneNumber, cSession.LogedInEmployeeID, False)

                Dim ds As New DataSet
                ds.Tables.Add(dtTransaction)
                Dim intResult As Integer = oWS.SaveNetworkIntegTransaction(ds, cSession.DealerCode)
            End If

            Return dtResult
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' This functin sends the Network Integration upgrade check eligible service to TMobile
    ''' </summary>
    ''' <param name="strPhoneNumber">The telephone number for which the credit check should be sent</param>
    ''' <param name="ConnectionID">the Int ID of the connection which is being rechecked. This value is used if the customer is already credit checked over the phoe number and the
    ''' user has retrieved the previous connection status and lateron changed the phone number within the grid</param>
    ''' <param name="NetworkID">The ID of the network in which the telephone number belogs to</param>
    ''' <param name="SaleOrderID">The sale order id for which the connection is being credit checked for</param>
    ''' <returns>Datatable containing resulting information</returns>
    ''' <remarks></remarks>
    Private Function SendEligibilityCheckRequestTMobile(ByVal strPhoneNumber As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal SaleOrderID As Integer, Optional ByVal optConnectionID As Integer = -1) As DataTable
        Try
            ' Looks for a stored credit check for this customer, network 5 and phone. When none
            ' exists and no proofs were chosen, the proof dialog opens first so the request can
            ' carry them. ds is read again in the loop below to choose between a stored and a
            ' fresh check.
            Dim ds As DataSet = oWS.NetworkIntegrationCreditCheckList(drCustomer("CustomerID"), 5, strPhoneNumber, cSession.DealerCode)
            If ds.Tables(0).Rows.Count = 0 Then
                If dsCustomerProofSelected Is Nothing Then ShowProof()
            End If

            If dictServObject Is Nothing Then dictServObject = New Dictionary(Of Integer, Object())
            ' Same cache pattern as the network 1 path, keyed 13 and using the network 5
            ' credentials.
            If dictServObject.ContainsKey(13) = False Then
                Dim dr() As DataRow = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EBusinessProcessID = 13")
                If dr.Length > 0 Then
                    intReSendAttempts = IIf(IsDBNull(dr(0).Item("ReSendAttempts")), 0, Convert.ToInt32(dr(0).Item("ReSendAttempts")))
                    strWsWelsaNoNetwrokServiceURL = dr(0).Item("AddressToSend").ToString()
                    strWsWelsaNoNetwrokServiceUserName = dr(0).Item("LoginID").ToString()
                    strWsWelsaNoNetwrokServicePassword = dr(0).Item("Password").ToString()
                End If

                service = New wsNetworkIntegration.NetworkService
                service.Url = strWsWelsaNoNetwrokServiceURL

                Dim NetwrokIntergationPwd As DataSet = oWS.GetNetworkIntegratePassword(5, cSession.DealerCode)

                netAuth = New wsNetworkIntegration.Authentication
                netAuth.UserName = NetwrokIntergationPwd.Tables("tblNetworkIntegDetail").Rows(0)("UserName")
                netAuth.Password = NetwrokIntergationPwd.Tables("tblNetworkIntegDetail").Rows(0)("Password")
                netAuth.DealerCode = NetwrokIntergationPwd.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")

                serAuth = New wsNetworkIntegration.Authentication
                serAuth.DealerCode = cSession.DealerCode
                serAuth.UserName = strWsWelsaNoNetwrokServiceUserName
                serAuth.Password = strWsWelsaNoNetwrokServicePassword

                Dim net(1) As Object
                net(0) = New Object
                net(1) = New Object
                net(0) = netAuth
                net(1) = serAuth
                dictServObject.Add(13, net)
            End If
            If dictServObject.ContainsKey(13) Then
                Dim dr() As DataRow = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EBusinessProcessID = 13")
                service.Url = dr(0).Item("AddressToSend").ToString()
                Dim net() As Object = dictServObject(13)
                netAuth = net(0)
                serAuth = net(1)
            End If


            ' Local result table with two more columns than the network 1 path, CreditClass and
            ' ProofID, which Check copies into dtResult.
            Dim dtResult As New DataTable
            dtResult.Columns.Add("IsEligible", Type.GetType("System.Boolean"))
            dtResult.Columns.Add("EligibleDate", Type.GetType("System.DateTime"))
            dtResult.Columns.Add("VendorTransactionID", Type.GetType("System.String"))
            dtResult.Columns.Add("CreditClass", Type.GetType("System.String"))
            dtResult.Columns.Add("ProofID", Type.GetType("System.String"))

            Dim contract As New wsNetworkIntegration.ContractInfo
            ' For upgrade only one connection can be uograded 
            contract.ConnectionsRequested = 1
            ' Customer details are fetched once per form. Each detail set is merged into its own
            ' DataSet, and the bank address table is renamed tblAddress inside mdsBank. Proofs
            ' come from the server list unless a selection already exists.
            If dsCustomer Is Nothing Then
                dsCustomer = oWS.CustomerListAll(drCustomer("CustomerID"), cSession.DealerCode)
                Dim dsProofList As DataSet = oWS.ProofList(0, drCustomer("CustomerID"), 0, 1, cSession.DealerCode)
                mdsCustomer = New DataSet
                mdsAddress = New DataSet
                mdsContactComunication = New DataSet
                mdsType = New DataSet
                mdsContact = New DataSet
                mdsBank = New DataSet
                mdsProof = New DataSet
                mdsCustomer.Merge(dsCustomer.Tables("tblcustomer"))
                mdsCustomer.Merge(dsCustomer.Tables("Contact"))
                mdsCustomer.Merge(dsCustomer.Tables("tblAddress"))
                mdsCustomer.Merge(dsCustomer.Tables("tblAddressIDlist"))
                mdsCustomer.Merge(dsCustomer.Tables("tblCustomerType"))
                mdsCustomer.Merge(dsCustomer.Tables("tblContactCommunication"))

                mdsAddress.Merge(dsCustomer.Tables("tblAddressbyObjectType"))
                mdsContactComunication.Merge(dsCustomer.Tables("tblContactCommunication"))
                mdsType.Merge(dsCustomer.Tables("tblCustomerType"))
                mdsContact.Merge(dsCustomer.Tables("Contact"))
                mdsBank.Merge(dsCustomer.Tables("tblBankAddress"))
                mdsBank.Merge(dsCustomer.Tables("tblCustomerBankAccount"))
                mdsBank.Tables("tblBankAddress").TableName = "tblAddress"
                If dsCustomerProofSelected Is Nothing AndAlso bCustomerProofSelected = False Then
                    mdsProof.Merge(dsProofList.Tables("tblProof"))
                Else
                    mdsProof.Merge(dsCustomerProofSelected.Tables("tblProof"))
                End If
            End If

            ' Enum.Parse reads the numeric type ID as text, so CustomerTypeID 2 becomes the
            ' CustomerType value 2; a null ID gives 0.
            Dim objectType = IIf(IsDBNull(mdsCustomer.Tables(0).Rows(0).Item("CustomerTypeID")), 0, mdsCustomer.Tables(0).Rows(0).Item("CustomerTypeID"))
            contract.ConsumerType = [Enum].Parse(GetType(wsNetworkIntegration.CustomerType), objectType)
            contract.OptOut = False
            ' Unlike the network 1 path the workstation ID is not padded. Example: dealer AB12 and
            ' workstation 7 give AB127 plus 18 tick digits, 23 characters, sent whole; dealer
            ' AB1234 and workstation 12 give 26, cut to 25. StrTransactionId keeps this ID for
            ' polling and for the not-approved result row.
            Dim transactionID As String = netAuth.DealerCode & cSession.LogedInWorkstationID & System.DateTime.Now.Ticks.ToString
            Dim StrTransactionId As String = ""
            If transactionID.Length > 25 Then transactionID = Mid(transactionID, 1, 25)
            StrTransactionId = transactionID
            contract.TransactionID = transactionID
            contract.Dealer = netAuth.UserName
            contract.DealerPersonCode = netAuth.Password
            contract.ConnectionType = wsNetworkIntegration.ConnectionType.VasOnly


            Dim i As Integer
            Dim cust As New wsNetworkIntegration.Customer

            ' Title goes as trimmed upper-case text here, not through GetTitle.
            cust.TitleName = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("Title")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("Title")).ToString.Trim.ToUpper()
            cust.FirstName = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("FirstName")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("FirstName"))
            cust.LastName = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("LastName")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("LastName"))
            ' Send the middle name for credit check    
            If mdsCustomer.Tables.Contains("Contact") Then
                ' MiddleName is taken from the primary contact only when such a contact row
                ' exists.
                Dim contactCustomer() As DataRow
                contactCustomer = mdsCustomer.Tables("Contact").Select("bPrimaryContact = 1")
                If contactCustomer.Length > 0 Then
                    cust.MiddleName = contactCustomer(0)("MiddleName")
                End If
            End If

            cust.Phone = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("Phone")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("Phone"))

            ' BranchCode lookup. cSession.dsSupplierSite is a session-wide cache created empty on
            ' first use; a cached row for process 13 gives the code, otherwise the code is fetched
            ' for the process's SupplierID and the logged-in site and then cached, so later checks
            ' skip the call.
            If Not dictServObject Is Nothing Then
                Dim dr() As DataRow = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EBusinessProcessID = 13")
                If dr.Length > 0 Then
                    If cSession.dsSupplierSite Is Nothing Then
                        cSession.dsSupplierSite = New DataSet
                        Dim dtSupplierSite As New DataTable("tblSupplierSite")
                        dtSupplierSite.Columns.Add("SiteID", Type.GetType("System.Int32"))
                        dtSupplierSite.Columns.Add("ProductID", Type.GetType("System.Int32"))
                        dtSupplierSite.Columns.Add("SupplierSiteCode", Type.GetType("System.String"))
                        dtSupplierSite.Columns.Add("EBusinessProcessID", Type.GetType("System.Int32"))

                        cSession.dsSupplierSite.Merge(dtSupplierSite)
                    End If
                    If Not cSession.dsSupplierSite Is Nothing Then
                        Dim drs() As DataRow = cSession.dsSupplierSite.Tables("tblSupplierSite").Select("EBusinessProcessID = 13")
                        If drs.Length > 0 Then
                            contract.BranchCode = IIf(IsDBNull(drs(0)("SupplierSiteCode")), "", drs(0)("SupplierSiteCode"))
                        Else
                            Dim ds1 As DataSet = oWS.GetSupplierSiteCode(0, dr(0)("SupplierID"), cSession.LogedInSiteID, cSession.DealerCode)
                            If Not ds1 Is Nothing AndAlso ds1.Tables.Contains("tblSupplierSite") AndAlso ds1.Tables("tblSupplierSite").Rows.Count > 0 Then
                                cSession.dsSupplierSite.Tables("tblSupplierSite").Rows.Add(cSession.LogedInSiteID, _
                               DBNull.Value, IIf(IsDBNull(ds1.Tables("tblSupplierSite").Rows(0)("SupplierSiteCode")), "", ds1.Tables("tblSupplierSite").Rows(0)("SupplierSiteCode")), 13)
                                contract.BranchCode = IIf(IsDBNull(ds1.Tables("tblSupplierSite").Rows(0)("SupplierSiteCode")), "", ds1.Tables("tblSupplierSite").Rows(0)("SupplierSiteCode"))
                            End If
                        End If
                    End If
                End If
            End If
            cust.IsNetworkExists = True

            '-- Connections collection
            Dim connectionList As New List(Of wsNetworkIntegration.Connection)
            Dim Connections As New wsNetworkIntegration.Connection
            Connections.PhoneNumber = strPhoneNumber
            connectionList.Add(Connections)
            cust.Connections = connectionList.ToArray


            ' TradingTypeID and EmployeeCountID default to 0, and the company fields to empty
            ' text, when null.
            cust.TradingAsType = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("TradingTypeID")), 0, mdsCustomer.Tables("tblCustomer").Rows(0)("TradingTypeID"))
            cust.Company = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("OrganisationName")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("OrganisationName"))
            cust.CompanyVATNo = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("CompanyVATNo")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("CompanyVATNo"))
            cust.EmployeeCountID = IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("EmployeeCountID")), 0, mdsCustomer.Tables("tblCustomer").Rows(0)("EmployeeCountID"))

            '-- Personal information
            If IIf(IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("Sex")), "", mdsCustomer.Tables("tblCustomer").Rows(0)("Sex")) = "Male" Then
                ' Reached only for the exact text Male; any other Sex value, null included, takes
                ' the Else and is sent as Female.
                cust.Gender = wsNetworkIntegration.Gender.Male
            Else
                cust.Gender = wsNetworkIntegration.Gender.Female
            End If

            Dim EmploymentStatusTypeID As Object
            EmploymentStatusTypeID = IIf(IsDBNull(mdsCustomer.Tables(0).Rows(0).Item("EmploymentStatusID")), 0, mdsCustomer.Tables(0).Rows(0).Item("EmploymentStatusID"))

            ' Row 0 of tblCustomerBankAccount is read directly, so a customer without a bank
            ' account row throws here and the catch returns Nothing, which stops Check.
            Dim bank As New wsNetworkIntegration.BankAccount

            ' Bank information
            bank.AccountHolder = IIf(IsDBNull(mdsBank.Tables("tblCustomerBankAccount").Rows(0)("AccountHolder")), "", mdsBank.Tables("tblCustomerBankAccount").Rows(0)("AccountHolder"))
            bank.AccountNumber = IIf(IsDBNull(mdsBank.Tables("tblCustomerBankAccount").Rows(0)("AccountNumber")), "", mdsBank.Tables("tblCustomerBankAccount").Rows(0)("AccountNumber"))
            bank.BranchIdentifier = IIf(IsDBNull(mdsBank.Tables("tblCustomerBankAccount").Rows(0)("BankSortCode")), "", mdsBank.Tables("tblCustomerBankAccount").Rows(0)("BankSortCode"))
            ' AccountAge is in months: 24 gives an AccountSince 24 months before now; 0 or null
            ' leaves AccountSince unset.
            Dim bankAge As Integer = IIf(IsDBNull(mdsBank.Tables("tblCustomerBankAccount").Rows(0)("AccountAge")), 0, mdsBank.Tables("tblCustomerBankAccount").Rows(0)("AccountAge"))
            If bankAge > 0 Then
                Dim dateBankAge As DateTime = DateAdd(DateInterval.Month, -bankAge, DateTime.Now)
                bank.AccountSince = dateBankAge
            End If
            cust.BankAccount = bank

            ' Employment status is parsed from its numeric ID like the consumer type;
            ' TimeWithEmployer, also in months, gives CurrentEmploymentDateSince the same way as
            ' the bank age.
            cust.Status = [Enum].Parse(GetType(wsNetworkIntegration.EmploymentStatusType), IIf(IsDBNull(mdsCustomer.Tables(0).Rows(0).Item("EmploymentStatusID")), 0, mdsCustomer.Tables(0).Rows(0).Item("EmploymentStatusID")))

            Dim empDate As Integer = IIf(IsDBNull(mdsCustomer.Tables(0).Rows(0).Item("TimeWithEmployer")), 0, mdsCustomer.Tables(0).Rows(0).Item("TimeWithEmployer"))
            If empDate > 0 Then
                Dim PreEmplDate As DateTime = DateAdd(DateInterval.Month, -empDate, DateTime.Now)
                cust.CurrentEmploymentDateSince = PreEmplDate
            End If

            '-- Date Informatiuon
            If Not IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("BirthDay")) Then
                cust.DOB = mdsCustomer.Tables("tblCustomer").Rows(0)("BirthDay")
                cust.DOBSpecified = True
            End If

            ' Proof details are built by ProofList from mdsProof; with no proof rows the request
            ' carries none.
            If Not mdsProof Is Nothing AndAlso mdsProof.Tables("tblProof").Rows.Count > 0 Then
                cust.Proofs = ProofList(mdsProof).ToArray()
            End If

            If Not IsDBNull(mdsCustomer.Tables("tblCustomer").Rows(0)("bOwnsCreditCard")) Then
                cust.IsCreditCardHolder = Convert.ToBoolean(mdsCustomer.Tables("tblCustomer").Rows(0)("bOwnsCreditCard"))
            End If

            contract.Applicant = cust

            Dim buildingA, buildingB, streetA, streetB, cityA, cityB, townA, townB, stateA, stateB, addressLine4A, addressLine4B, postCodeA, postCodeB, countryA, countryB As String
            buildingA = ""
            buildingB = ""
            streetA = ""
            streetB = ""
            townA = ""
            townB = ""
            cityA = ""
            cityB = ""
            addressLine4A = ""
            addressLine4B = ""
            postCodeA = ""
            postCodeB = ""
            countryA = ""
            countryB = ""
            stateA = ""
            stateB = ""
            Dim durationA As Integer = 0, durationB As Integer = 0

            Dim drAdrsA As DataRow = Nothing, drAdrsB As DataRow = Nothing

            ' Row 0 of the address set is taken as the current address and row 1 as the previous
            ' one; further rows are ignored. DurationForm is a count of months, 0 when null.
            If mdsAddress.Tables(0).Rows.Count > 0 Then 'current address
                drAdrsA = mdsAddress.Tables(0).Rows(0)
                cityA = mdsAddress.Tables(0).Rows(0)("City")
                buildingA = mdsAddress.Tables(0).Rows(0)("HouseName")
                streetA = mdsAddress.Tables(0).Rows(0)("AddressLine1")
                townA = mdsAddress.Tables(0).Rows(0)("AddressLine2")
                stateA = mdsAddress.Tables(0).Rows(0)("AddressLine3")
                addressLine4A = mdsAddress.Tables(0).Rows(0)("AddressLine4")
                postCodeA = mdsAddress.Tables(0).Rows(0)("PostCode")
                countryA = mdsAddress.Tables(0).Rows(0)("Country")
                durationA = IIf(IsDBNull(mdsAddress.Tables(0).Rows(0)("DurationForm")), 0, mdsAddress.Tables(0).Rows(0)("DurationForm"))
            End If
            If mdsAddress.Tables(0).Rows.Count > 1 Then 'previous address
                drAdrsB = mdsAddress.Tables(0).Rows(1)
                cityB = mdsAddress.Tables(0).Rows(1)("City")
                buildingB = mdsAddress.Tables(0).Rows(1)("HouseName")
                streetB = mdsAddress.Tables(0).Rows(1)("AddressLine1")
                townB = mdsAddress.Tables(0).Rows(1)("AddressLine2")
                stateB = mdsAddress.Tables(0).Rows(1)("AddressLine3")
                addressLine4B = mdsAddress.Tables(0).Rows(1)("AddressLine4")
                postCodeB = mdsAddress.Tables(0).Rows(1)("PostCode")
                countryB = mdsAddress.Tables(0).Rows(1)("Country")
                durationB = IIf(IsDBNull(mdsAddress.Tables(0).Rows(1)("DurationForm")), 0, mdsAddress.Tables(0).Rows(1)("DurationForm"))
            End If

            ' The current address is sent whenever a row exists; its residential status comes from
            ' the customer's ResedentialStatusID, parsed like the other enums.
            If cityA <> "" Or Not drAdrsA Is Nothing Then
                Dim adrsA As New wsNetworkIntegration.Address

                adrsA.HouseName = buildingA
                adrsA.AddressLine1 = streetA
                adrsA.AddressLine2 = townA
                adrsA.AddressLine3 = stateA
                adrsA.AddressLine4 = addressLine4A
                adrsA.PostCode = postCodeA
                adrsA.City = cityA
                adrsA.Country = countryA


                Dim objectID = IIf(IsDBNull(mdsCustomer.Tables(0).Rows(0).Item("ResedentialStatusID")), 0, mdsCustomer.Tables(0).Rows(0).Item("ResedentialStatusID"))
                adrsA.Status = [Enum].Parse(GetType(wsNetworkIntegration.ResidentialStatusType), objectID)
                adrsA.StatusSpecified = True

                ' With a duration, DateSince is that many months back and flagged specified; with
                ' 0 the Specified flag is false, so the serialized request leaves the date out.
                If durationA > 0 Then
                    Dim dateSince As DateTime = DateAdd(DateInterval.Month, -durationA, DateTime.Now)
                    adrsA.DateSince = dateSince
                    adrsA.DateSinceSpecified = True
                Else
                    adrsA.DateSince = DateTime.Now
                    adrsA.DateSinceSpecified = False
                End If
                contract.CurrentAddress = adrsA
            End If


            If cityB <> "" Or Not drAdrsB Is Nothing Then
                Dim adrsB As New wsNetworkIntegration.Address
                adrsB.HouseName = buildingB
                adrsB.AddressLine1 = streetB
                adrsB.AddressLine2 = townB
                adrsB.AddressLine3 = stateB
                adrsB.AddressLine4 = addressLine4B

                adrsB.PostCode = postCodeB
                adrsB.City = cityB
                adrsB.Country = countryB


                If durationB > 0 Then
                    Dim dateSince As DateTime = DateAdd(DateInterval.Month, -durationB, DateTime.Now)
                    adrsB.DateSince = dateSince
                    adrsB.DateSinceSpecified = True
                Else
                    adrsB.DateSince = DateTime.Now
                    adrsB.DateSinceSpecified = False
                End If

                ' The previous address goes as a one-element array; with a single address row no
                ' previous address is sent.
                Dim PreviousAddresses As wsNetworkIntegration.Address()
                PreviousAddresses = New wsNetworkIntegration.Address(0) {}
                PreviousAddresses(0) = adrsB   ' Previous Address 

                contract.PreviousAddresses = PreviousAddresses

            End If

            ' Payment is fixed to cash for this request.
            Dim payment As New wsNetworkIntegration.Payment
            '-- Network Summary section
            ' Pay by Cash 
            payment.PaymentMethod = wsNetworkIntegration.PaymentMethod.Cash
            contract.paymentInformation = payment


            '-- End of Network Summary section



            Dim ExternTranID As String
            Dim result As New wsNetworkIntegration.BusinessObjectOutOfContractInfo

            ' Repeats until a result needs no address choice. Each pass reuses the stored check or
            ' sends VetConsumer, saves the transaction, polls referrals and shows status; the two
            ' multiple-address statuses update the contract and go round again, and any other
            ' status leaves the loop.
            While True

                Dim intConnectionsRequested As Integer
                Dim dlResult As DialogResult
                If ds.Tables(0).Rows.Count > 0 Then
                    ' When a stored check exists, each pass of the loop asks about it again.
                    intConnectionsRequested = IIf(IsDBNull(ds.Tables(0).Rows(0)("ConnectionsRequested")), 0, ds.Tables(0).Rows(0)("ConnectionsRequested"))

                    dlResult = DialogResult.Cancel
                    ' A re-check, with an optional connection ID, always reuses the stored result;
                    ' otherwise the user chooses Yes to reuse it, No for a fresh check, Cancel to
                    ' stop.
                    If optConnectionID <> -1 Then dlResult = DialogResult.Yes Else dlResult = MessageBox.Show("The customer has already been credit checked for the given phone number. Do you wish to retrieve the previous result? 'No' option will do a new credit check for the customer.", "calritro connect", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                    If dlResult = DialogResult.No Then
                        ' A fresh check needs a proof choice; if the dialog returns none, the
                        ' check ends with Nothing. The chosen proofs replace mdsProof before the
                        ' request is sent.
                        If dsCustomerProofSelected Is Nothing Then ShowProof()
                        If dsCustomerProofSelected Is Nothing Then Return Nothing
                        mdsProof.Tables.Clear()
                        mdsProof.Merge(dsCustomerProofSelected)
                        If Not mdsProof Is Nothing AndAlso mdsProof.Tables("tblProof").Rows.Count > 0 Then
                            cust.Proofs = ProofList(mdsProof).ToArray()
                        End If
                        result = service.VetConsumer(5, contract, serAuth, netAuth)
                    ElseIf dlResult = DialogResult.Yes Then
                        ' Builds a result locally from the stored row instead of calling the
                        ' service, so the rest of the loop treats it like a live answer.
                        Dim contList As New List(Of wsNetworkIntegration.ContractInfo)
                        Dim connect As New wsNetworkIntegration.ContractInfo
                        connect.ConnectionsRequested = IIf(IsDBNull(ds.Tables(0).Rows(0)("ConnectionsRequested")), 0, ds.Tables(0).Rows(0)("ConnectionsRequested"))
                        connect.ExternalTransactionID = IIf(IsDBNull(ds.Tables(0).Rows(0)("NetworkVendorTransactionID")), "", ds.Tables(0).Rows(0)("NetworkVendorTransactionID"))
                        connect.TransactionID = IIf(IsDBNull(ds.Tables(0).Rows(0)("NetworkVendorTransactionID")), "", ds.Tables(0).Rows(0)("NetworkVendorTransactionID"))
                        connect.ConnectionStatus = ds.Tables(0).Rows(0)("Status")
                        ' The stored ProofID is a comma list of ID|type pairs with a leading
                        ' comma. Example: ,12|3,15|4 splits into an empty item, skipped, and pairs
                        ' giving proof 12 of type 3 and proof 15 of type 4; an item without
                        ' exactly one bar is ignored.
                        If Not IsDBNull(ds.Tables(0).Rows(0)("ProofID")) AndAlso ds.Tables(0).Rows(0)("ProofID") <> "" Then
                            Dim arProofIDs() As String = ds.Tables(0).Rows(0)("ProofID").ToString.Split(",")
                            If arProofIDs.Length > 0 Then
                                Dim lstProofs As List(Of wsNetworkIntegration.CustomerProof)
                                For Each itm As String In arProofIDs
                                    If itm = "" Then Continue For
                                    Dim arTypes() As String = itm.Split("|")
                                    If arTypes.Length = 2 Then
                                        If lstProofs Is Nothing Then lstProofs = New List(Of wsNetworkIntegration.CustomerProof)
                                        If connect.Applicant Is Nothing Then
                                            Dim cust1 As New wsNetworkIntegration.Customer
                                            connect.Applicant = cust1
                                        End If
                                        Dim proof As New wsNetworkIntegration.CustomerProof
                                        proof.ProofID = arTypes(0)
                                        proof.ProofType = arTypes(1)
                                        lstProofs.Add(proof)
                                    End If
                                Next
                                If Not connect.Applicant Is Nothing Then connect.Applicant.Proofs = lstProofs.ToArray
                            End If
                        End If
                        Dim creditCheck As New wsNetworkIntegration.CreditCheck
                        creditCheck.CreditClass = ds.Tables(0).Rows(0)("CreditClass")
                        creditCheck.DepositAmount = ds.Tables(0).Rows(0)("DepositAmount")
                        connect.CreditCheck = creditCheck
                        contList.Add(connect)

                        result.BusinessObjectList = contList.ToArray
                        result.IsError = False
                        ' ErrorCode copies the stored status only for Approved, BPO_Star_Referral
                        ' and ReferralOk; any other status leaves it at its default.
                        If connect.ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.Approved Then
                            result.ErrorCode = wsNetworkIntegration.NetworkConnectionStatus.Approved
                        ElseIf connect.ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.BPO_Star_Referral Then
                            result.ErrorCode = wsNetworkIntegration.NetworkConnectionStatus.BPO_Star_Referral
                        ElseIf connect.ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.ReferralOk Then
                            result.ErrorCode = wsNetworkIntegration.NetworkConnectionStatus.ReferralOk
                        End If
                    ElseIf dlResult = DialogResult.Cancel Then
                        Return Nothing
                    End If
                Else
                    result = service.VetConsumer(5, contract, serAuth, netAuth)
                End If ' if count>0
                If Not result Is Nothing Then
                    If result.IsError = False Then
                        ' The external ID from the network becomes the TransactionID and is saved
                        ' with the connection in the transaction table.
                        result.BusinessObjectList(0).TransactionID = result.BusinessObjectList(0).ExternalTransactionID

                        ExternTranID = result.BusinessObjectList(0).ExternalTransactionID

                        SaveNetworkIntegTransaction(drCustomer("CustomerID"), intSaleORderID, result, ExternTranID, ConnectionID, strPhoneNumber)

                        ' A referral is polled with QueryStatus using our ID and the external ID
                        ' joined by a bar, until a non-referral answer arrives or the attempts run
                        ' out.
                        If result.ErrorCode = wsNetworkIntegration.NetworkConnectionStatus.ReferralOk Then
                            If intReSendAttempts >= 0 Then
                                ' The For bound is fixed when the loop starts, so lowering
                                ' intReSendAttempts inside does not shorten it; the lowered count
                                ' stays in the field for later checks on this form, since the
                                ' field is read only when the cache entry is made. Example: 3
                                ' attempts answered on the second poll leave 1.
                                For i = 0 To intReSendAttempts - 1
                                    result = New wsNetworkIntegration.BusinessObjectOutOfContractInfo
                                    result = service.QueryStatus(5, StrTransactionId & "|" & ExternTranID, serAuth, netAuth)
                                    intReSendAttempts = intReSendAttempts - 1
                                    If Not result Is Nothing AndAlso result.IsError = False Then
                                        If result.ErrorCode <> wsNetworkIntegration.NetworkConnectionStatus.ReferralOk Then
                                            If Not result.Status Is Nothing And Not result.ErrorCode = wsNetworkIntegration.NetworkConnectionStatus.Approved Then
                                                gbAbortPregressThread = True
                                                MsgBox(result.Status.ToString, MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "calritro connect")
                                            End If
                                            Exit For
                                        End If
                                    ElseIf Not result Is Nothing AndAlso Not result.Status Is Nothing AndAlso result.IsError = True Then
                                        ExternTranID = ""
                                        gbAbortPregressThread = True
                                        MsgBox(result.Status.ToString, MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "calritro connect")
                                        Return Nothing
                                    End If
                                Next
                            End If
                            ' The transaction is saved again with the last polled result.
                            SaveNetworkIntegTransaction(drCustomer("CustomerID"), intSaleORderID, result, ExternTranID, ConnectionID, strPhoneNumber)
                        End If

                        ' Status text on a non-approved result is shown to the user when it is not
                        ' blank.
                        If Not result.Status Is Nothing And Not result.ErrorCode = wsNetworkIntegration.NetworkConnectionStatus.Approved Then
                            If Not result.Status.ToString.Trim = "" Then
                                MsgBox(result.Status.ToString, MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "calritro connect")
                            End If
                        End If


                        ' The network could not settle the current address: the user picks one of
                        ' the returned addresses, its key and lines replace those in the contract,
                        ' and the loop resends. The previous-address status below does the same
                        ' for PreviousAddresses(0).
                        If result.BusinessObjectList(0).ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.MultipleTransactions_Current_Address_Found_MoveOn_Or_Change_Unknown_CreditStatus Then
                            MsgBox("Multiple address matches found. Select the correct current address to proceed.", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "calritro connect")
                            Dim frm As New frmMultipleAddresses
                            Dim MyLstAddress As New List(Of wsNetworkIntegration.Address)

                            For Each Adr As wsNetworkIntegration.Address In result.BusinessObjectList(0).Applicant.Contacts(0).Addresses
                                MyLstAddress.Add(Adr)
                            Next
                            frm.ListAddress = MyLstAddress
                            frm.ShowDialog()
                            Dim SelectedAddress As wsNetworkIntegration.Address = frm.Address
                            contract.CurrentAddress.AddressKey = SelectedAddress.AddressKey

                            For Each MyAdr As wsNetworkIntegration.Address In MyLstAddress
                                If MyAdr.AddressKey = SelectedAddress.AddressKey Then
                                    contract.CurrentAddress.PostCode = MyAdr.PostCode
                                    contract.CurrentAddress.AddressLine1 = MyAdr.AddressLine1
                                    contract.CurrentAddress.AddressLine2 = MyAdr.AddressLine2
                                    contract.CurrentAddress.AddressLine3 = MyAdr.AddressLine3
                                    contract.CurrentAddress.AddressLine4 = MyAdr.AddressLine4
                                    contract.CurrentAddress.City = MyAdr.City
                                    contract.CurrentAddress.State = MyAdr.State
                                    Exit For
                                End If
                            Next
                            frm.Dispose()

                        ElseIf result.BusinessObjectList(0).ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.MultiAddressSearchReturnMAXMtellKeys_Please_select_the_previous_Address_key_to_continue Then

                            MsgBox("Multiple address matches found. Select the correct previous address to proceed.", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "calritro connect")
                            Dim frm As New frmMultipleAddresses
                            Dim MyLstAddress As New List(Of wsNetworkIntegration.Address)

                            For Each Adr As wsNetworkIntegration.Address In result.BusinessObjectList(0).Applicant.Contacts(0).Addresses
                                MyLstAddress.Add(Adr)
                            Next
                            frm.ListAddress = MyLstAddress
                            frm.ShowDialog()
                            Dim SelectedAddress As wsNetworkIntegration.Address = frm.Address
                            contract.PreviousAddresses(0).AddressKey = SelectedAddress.AddressKey

                            For Each MyAdr As wsNetworkIntegration.Address In MyLstAddress
                                If MyAdr.AddressKey = SelectedAddress.AddressKey Then
                                    contract.PreviousAddresses(0).PostCode = MyAdr.PostCode
                                    contract.PreviousAddresses(0).AddressLine1 = MyAdr.AddressLine1
                                    contract.PreviousAddresses(0).AddressLine2 = MyAdr.AddressLine2
                                    contract.PreviousAddresses(0).AddressLine3 = MyAdr.AddressLine3
                                    contract.PreviousAddresses(0).AddressLine4 = MyAdr.AddressLine4
                                    contract.PreviousAddresses(0).City = MyAdr.City
                                    contract.PreviousAddresses(0).State = MyAdr.State

                                    Exit For
                                End If
                            Next
                            frm.Dispose()
                        Else
                            ' Any other status ends the loop with result holding the final answer.
                            Exit While
                        End If
                    Else
                        ' An error result shows its status and returns Nothing, which stops Check.
                        MessageBox.Show(IIf(result.Status Is Nothing, "", result.Status), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return Nothing
                    End If
                Else
                    Return Nothing
                End If
            End While

            ' Approved, ReferralOk and BPO_Star_Referral results are stored as credit checks: -1
            ' as the ID when no stored check existed, otherwise the stored row's ID.
            If result.BusinessObjectList(0).ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.Approved OrElse result.BusinessObjectList(0).ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.ReferralOk OrElse result.BusinessObjectList(0).ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.BPO_Star_Referral Then
                ' Save the credit checked information to the database
                If ds.Tables(0).Rows.Count = 0 Then
                    SaveNetworkIntegCreditCheck(result, -1, Convert.ToInt32(drCustomer("CustomerID")), strPhoneNumber.ToString)
                Else
                    SaveNetworkIntegCreditCheck(result, ds.Tables(0).Rows(0).Item("NetworkIntegCreditCheckID"), Convert.ToInt32(drCustomer("CustomerID")), strPhoneNumber.ToString)
                End If
            End If

            ' Only an approved result counts as eligible; its row carries the external ID, credit
            ' class and a proof list built in the comma and bar form. Any other status gives a
            ' not-eligible row with our own transaction ID. The date column is null in both cases.
            If result.BusinessObjectList(0).ConnectionStatus = wsNetworkIntegration.NetworkConnectionStatus.Approved Then
                Dim ProofID As String = ""
                If Not result.BusinessObjectList(0).Applicant Is Nothing AndAlso Not result.BusinessObjectList(0).Applicant.Proofs Is Nothing AndAlso result.BusinessObjectList(0).Applicant.Proofs.Length > 0 Then
                    For Each proof As wsNetworkIntegration.CustomerProof In result.BusinessObjectList(0).Applicant.Proofs
                        ProofID = ProofID & "," & proof.ProofID & "|" & proof.ProofType
                    Next
                End If
                dtResult.Rows.Add(True, DBNull.Value, ExternTranID, result.BusinessObjectList(0).CreditCheck.CreditClass, ProofID)
                Return dtResult
            Else
                dtResult.Rows.Add(False, DBNull.Value, StrTransactionId, "", "")
                Return dtResult
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' uses generic list as a storage rather than an array.
    ''' </summary>
    ''' <param name="mdsProod"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ProofList(ByVal mdsProod As DataSet) As List(Of wsNetworkIntegration.CustomerProof)

        ' INITIALIZE VARIABLES.
        Dim lstProof As List(Of wsNetworkIntegration.CustomerProof) = New List(Of wsNetworkIntegration.CustomerProof)
        ' Turns the proof rows into service objects, one CustomerProof per tblProof row, filling
        ' details from the server and overriding them with the user's selected values.
        Dim rowList As DataSet
        Dim customerProofDetailList As List(Of wsNetworkIntegration.CustomerProofDetail)
        Dim proof As wsNetworkIntegration.CustomerProof
        Dim customerProofDetail As wsNetworkIntegration.CustomerProofDetail
        Dim drSelectedDetailValue() As DataRow
        Dim dtSelectedDetailValue As DataTable
        Dim proofDate As DateTime

        ' Rows are read from the mdsProof field. LastUpdatedDate falls back to CreatedDate when
        ' UpdatedDate is null.
        For Each dr As DataRow In mdsProof.Tables("tblProof").Rows
            proof = New wsNetworkIntegration.CustomerProof
            proof.ProofType = IIf(IsDBNull(dr("ProofTypeID")), Nothing, dr("ProofTypeID"))
            proof.ProofCategory = IIf(IsDBNull(dr("ProofCategoryID")), Nothing, dr("ProofCategoryID"))
            proof.ProofDescription = IIf(IsDBNull(dr("Description")), Nothing, dr("Description"))
            proof.ProofID = dr("ProofID")
            If IsDBNull(dr("UpdatedDate")) Then
                proof.LastUpdatedDate = dr("CreatedDate")
            Else
                proof.LastUpdatedDate = dr("UpdatedDate")
            End If

            ' Field values are fetched from the service, one call per proof; a proof with no
            ' values keeps ProofDetails unset.
            rowList = oWS.ListProofFieldValueForProof(dr("ProofID"), cSession.DealerCode)
            If Not rowList Is Nothing Then
                If rowList.Tables("tblProofFieldValue").Rows.Count > 0 Then
                    customerProofDetailList = New List(Of wsNetworkIntegration.CustomerProofDetail)
                    For Each dDRow As DataRow In rowList.Tables("tblProofFieldValue").Rows
                        customerProofDetail = New wsNetworkIntegration.CustomerProofDetail
                        ' The server value is the default; when a proof selection with field
                        ' values exists, the matching selected value replaces it.
                        customerProofDetail.ProofData = IIf(IsDBNull(dDRow("ProofFieldValue")), "", dDRow("ProofFieldValue"))
                        If Not dsCustomerProofSelected Is Nothing AndAlso dsCustomerProofSelected.Tables.Contains("tblProofFieldValue") AndAlso dsCustomerProofSelected.Tables("tblProofFieldValue").Rows.Count > 0 Then
                            dtSelectedDetailValue = dsCustomerProofSelected.Tables("tblProofFieldValue")
                            drSelectedDetailValue = dtSelectedDetailValue.Select("ProofID = " & dDRow("ProofID") & _
                                                     "AND ProofFieldID = " & dDRow("ProofFieldID"))
                            If drSelectedDetailValue.Length > 0 Then
                                ' For these field IDs the selected value is read as a date and
                                ' sent as two-digit month, slash, two-digit year; a null value
                                ' becomes empty text.
                                If drSelectedDetailValue(0)("ProofFieldID") = 5 Or drSelectedDetailValue(0)("ProofFieldID") = 34 Or _
                                    drSelectedDetailValue(0)("ProofFieldID") = 204 Or drSelectedDetailValue(0)("ProofFieldID") = 210 Or _
                                    drSelectedDetailValue(0)("ProofFieldID") = 216 Or _
                                    drSelectedDetailValue(0)("ProofFieldID") = 209 Or drSelectedDetailValue(0)("ProofFieldID") = 215 Then
                                    If Not IsDBNull(drSelectedDetailValue(0).Item("ProofFieldValue")) Then
                                        proofDate = drSelectedDetailValue(0).Item("ProofFieldValue")
                                        customerProofDetail.ProofData = proofDate.ToString("MM/yy")
                                    Else
                                        customerProofDetail.ProofData = IIf(IsDBNull(drSelectedDetailValue(0)("ProofFieldValue")), "", drSelectedDetailValue(0)("ProofFieldValue"))
                                    End If
                                Else
                                    customerProofDetail.ProofData = IIf(IsDBNull(drSelectedDetailValue(0)("ProofFieldValue")), "", drSelectedDetailValue(0)("ProofFieldValue"))
                                End If
                            End If
                        End If
                        customerProofDetail.ProofDetailTypeID = IIf(IsDBNull(dDRow("ProofFieldID")), "", dDRow("ProofFieldID"))
                        customerProofDetailList.Add(customerProofDetail)
                    Next
                    proof.ProofDetails = customerProofDetailList.ToArray
                End If
            End If
            lstProof.Add(proof)
        Next

        Return lstProof

    End Function

    ''' <summary>
    ''' This function saves the connection to tblNetwokIntegtransaction table
    ''' </summary>
    ''' <param name="intCustomerID">The Customer ID</param>
    ''' <param name="intSaleOrderID">The Sale orde ID</param>
    ''' <param name="result">The object returned by the Network Service</param>
    ''' <param name="strTransactionID">The Transaction ID</param>
    ''' <param name="intConnectionID">The Connection Id if the connection is already saved
    ''' in the database if the connection is alraedy integrated with the network. This is -1
    ''' for non-integrated connections</param>
    ''' <param name="strPhoneNumber">the phone number of the conncection to be creditchecked</param>
    ''' <remarks></remarks>
    Private Function SaveNetworkIntegTransaction(ByVal intCustomerID As Integer, ByVal intSaleOrderID As Integer, ByVal result As wsNetworkIntegration.BusinessObjectOutOfContractInfo, ByVal strTransactionID As String, ByVal intConnectionID As Integer, ByVal strPhoneNumber As String) As Boolean
        Try
            ' Writes one row to the network transaction table through
            ' oWS.SaveNetworkIntegTransaction, with network 5 fixed and the same type 0 and status
            ' 2 as the network 1 path. On an exception the message is shown and False returned.
            Dim dtTransaction As New DataTable("tblNetworkIntegTransaction")

            dtTransaction.Columns.Add("VendorTransactionID")
            dtTransaction.Columns.Add("NetworkID")
            dtTransaction.Columns.Add("TransactionType")
            dtTransaction.Columns.Add("CustomerID")
            dtTransaction.Columns.Add("ConnectionID")
            dtTransaction.Columns.Add("NetworkStatus")
            dtTransaction.Columns.Add("SaleOrderID")
            dtTransaction.Columns.Add("PhoneNumber")
            dtTransaction.Columns.Add("LastUpdatedBy")
            dtTransaction.Columns.Add("bDeleteOnly")

            dtTransaction.Rows.Add(strTransactionID, 5, 0, intCustomerID, intConnectionID, 2, intSaleOrderID, strPhoneNumber, cSession.LogedInEmployeeID, False)

            Dim ds As New DataSet
            ds.Tables.Add(dtTransaction)

            Dim intResult As Integer = oWS.SaveNetworkIntegTransaction(ds, cSession.DealerCode)

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "calritro connect")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Stores a network 5 credit check: one typed row with the ID the caller passes (-1 when no
    ''' stored check existed), the external transaction ID, the status as its integer value, credit
    ''' class, deposit, requested count and phone, then returns whatever
    ''' NetworkIntegrationCreditCheckSave returns. Errors show a message.
    ''' </summary>
    Private Function SaveNetworkIntegCreditCheck(ByVal result As wsNetworkIntegration.BusinessObjectOutOfContractInfo, ByVal NetworkIntegCreditCheckID As Integer, ByVal intCustomerID As Integer, ByVal strPhoneNo As String)
        Try
            Dim ds As New DataSet
            ds.Tables.Add(New DataTable("tblNetworkIntegCreditCheck"))

            Dim dcNetworkIntegCreditCheckID As New DataColumn("NetworkIntegCreditCheckID")
            dcNetworkIntegCreditCheckID.DataType = Type.GetType("System.Int32")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcNetworkIntegCreditCheckID)

            Dim dcCustomerID As New DataColumn("CustomerID")
            dcCustomerID.DataType = Type.GetType("System.Int32")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcCustomerID)

            Dim dcNetworkID As New DataColumn("NetworkID")
            dcNetworkID.DataType = Type.GetType("System.Int32")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcNetworkID)

            Dim dcNetworkVendorTransactionID As New DataColumn("NetworkVendorTransactionID")
            dcNetworkVendorTransactionID.DataType = Type.GetType("System.String")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcNetworkVendorTransactionID)

            Dim dcStatus As New DataColumn("Status")
            dcStatus.DataType = Type.GetType("System.Int32")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcStatus)

            Dim dcCreditClass As New DataColumn("CreditClass")
            dcCreditClass.DataType = Type.GetType("System.String")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcCreditClass)

            Dim dcDepositAmount As New DataColumn("DepositAmount")
            dcDepositAmount.DataType = Type.GetType("System.Decimal")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcDepositAmount)

            Dim dcLastUpdatedBy As New DataColumn("LastUpdatedBy")
            dcLastUpdatedBy.DataType = Type.GetType("System.Int32")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcLastUpdatedBy)

            Dim dcNoOFConnectionsRequested As New DataColumn("ConnectionsRequested")
            dcNoOFConnectionsRequested.DataType = Type.GetType("System.Int32")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcNoOFConnectionsRequested)

            Dim dcPhoneNumber As New DataColumn("PhoneNumber")
            dcPhoneNumber.DataType = Type.GetType("System.String")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcPhoneNumber)

            Dim dcProofID As New DataColumn("ProofID")
            dcProofID.DataType = Type.GetType("System.String")
            ds.Tables("tblNetworkIntegCreditCheck").Columns.Add(dcProofID)

            Dim dr As DataRow = ds.Tables(0).NewRow
            dr("NetworkIntegCreditCheckID") = NetworkIntegCreditCheckID
            dr("CustomerID") = intCustomerID
            dr("NetworkID") = 5
            dr("NetworkVendorTransactionID") = result.BusinessObjectList(0).ExternalTransactionID
            dr("Status") = CInt(result.BusinessObjectList(0).ConnectionStatus)
            dr("CreditClass") = result.BusinessObjectList(0).CreditCheck.CreditClass
            dr("DepositAmount") = result.BusinessObjectList(0).CreditCheck.DepositAmount
            dr("LastUpdatedBy") = cSession.LogedInEmployeeID
            dr("ConnectionsRequested") = result.BusinessObjectList(0).ConnectionsRequested
            dr("PhoneNumber") = strPhoneNo
            Dim ProofID As String = ""
            ' ProofID is set only when the result carries proofs, and otherwise stays null. The
            ' string starts with a comma, for example ,12|3.
            If Not result Is Nothing AndAlso Not result.BusinessObjectList Is Nothing AndAlso result.BusinessObjectList.Length > 0 AndAlso Not result.BusinessObjectList(0).Applicant Is Nothing AndAlso Not result.BusinessObjectList(0).Applicant.Proofs Is Nothing AndAlso result.BusinessObjectList(0).Applicant.Proofs.Length > 0 Then
                For Each proof As wsNetworkIntegration.CustomerProof In result.BusinessObjectList(0).Applicant.Proofs
                    ProofID = ProofID & "," & proof.ProofID & "|" & proof.ProofType
                Next
                dr("ProofID") = ProofID
            End If
            ds.Tables(0).Rows.Add(dr)

            Return oWS.NetworkIntegrationCreditCheckSave(ds, cSession.DealerCode)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Function GetTitle(ByVal strTitle As String) As wsNetworkIntegration.TitleType
        Select Case strTitle
            Case ""
                Return wsNetworkIntegration.TitleType.Blank
            Case "Mr"
                Return wsNetworkIntegration.TitleType.Mr
            Case "Mrs"
                Return wsNetworkIntegration.TitleType.Mrs
            Case "Miss"
                Return wsNetworkIntegration.TitleType.Miss
            Case "Ms"
                Return wsNetworkIntegration.TitleType.Ms
            Case "Prof"
                Return wsNetworkIntegration.TitleType.Prof
            Case "Rev"
                Return wsNetworkIntegration.TitleType.Rev
            Case "Sir"
                Return wsNetworkIntegration.TitleType.Sir
            Case "Dr"
                Return wsNetworkIntegration.TitleType.Dr
            Case "Lady"
                Return wsNetworkIntegration.TitleType.Lady
            Case Else
                Return wsNetworkIntegration.TitleType.Blank
        End Select
    End Function

    ''' <summary>
    ''' Maps the Title of drCustomer to the service enum by exact match on the listed spellings,
    ''' each in title case or all capitals. Example: DOCTOR gives Dr, but doctor or Mr. give Blank,
    ''' as does a null title.
    ''' </summary>
    Private Function GetTitle() As wsNetworkIntegration.TitleType
        Dim strTitle As Object

        If IsDBNull(drCustomer("Title")) Then
            Return wsNetworkIntegration.TitleType.Blank
        End If

        strTitle = drCustomer("Title")

        ' To maintain the maximum compatibiliy with the earlier codes used in Vodafone Network
        ' In T-Mobile the title is directly sent as a string. Hence we need to convert the titles to their
        ' "Real name format" instead of the short codes

        If strTitle = "Dr" OrElse strTitle = "DR" OrElse _
            strTitle = "Doctor" OrElse strTitle = "DOCTOR" Then
            Return wsNetworkIntegration.TitleType.Dr
        End If

        If strTitle = "Lady" OrElse strTitle = "LADY" Then
            Return wsNetworkIntegration.TitleType.Lady
        End If

        If strTitle = "Miss" OrElse strTitle = "MISS" Then
            Return wsNetworkIntegration.TitleType.Miss
        End If

        If strTitle = "Mr" OrElse strTitle = "MR" OrElse _
            strTitle = "Mister" OrElse strTitle = "MISTER" Then
            Return wsNetworkIntegration.TitleType.Mr
        End If

        If strTitle = "Mrs" OrElse strTitle = "MRS" Then
            Return wsNetworkIntegration.TitleType.Mrs
        End If

        If strTitle = "Ms" OrElse strTitle = "MS" Then
            Return wsNetworkIntegration.TitleType.Ms
        End If

        If strTitle = "Prof" OrElse strTitle = "PROF" OrElse _
           strTitle = "Professor" OrElse strTitle = "PROFESSOR" Then

            Return wsNetworkIntegration.TitleType.Prof
        End If

        If strTitle = "Rev" OrElse strTitle = "REV" OrElse _
            strTitle = "Reverend" OrElse strTitle = "REVEREND" Then
            Return wsNetworkIntegration.TitleType.Rev
        End If

        If strTitle = "Sir" OrElse strTitle = "SIR" Then
            Return wsNetworkIntegration.TitleType.Sir
        End If


        Return wsNetworkIntegration.TitleType.Blank
    End Function

    ''' <summary>
    ''' Shared check used by the grid validator and Check. The expected length comes from system
    ''' setting 110, or 11 when missing or null. Numbers starting with 00 or +, or any number when
    ''' the setting is 0, need only be numeric and under 51 characters. Other numbers must be
    ''' numeric and, with messages on, exactly the set length; with messages off, at most that
    ''' length.
    ''' </summary>
    Public Shared Function ValidatePhoneNumber(ByVal sPhoneNumber As String, ByVal bDispalyMessage As Boolean) As Boolean
        Try
            Dim intPhoneNocheckLength As Integer = 11
            If Not cSession.SystemSettings Is Nothing AndAlso cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=" & 110).Length > 0 Then
                intPhoneNocheckLength = IIf(IsDBNull(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=" & 110)(0).Item("Value")), 11, cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=" & 110)(0).Item("Value"))
            End If

            ValidatePhoneNumber = False
            ' Example with length 11 and messages on: 12345678901 passes, while 1234567890 fails
            ' with the message asking for 11 digits.
            If intPhoneNocheckLength = 0 Then
                ' sPhoneNumber must be entered as is. Hence the changes to validate
                ' 1) Phone number must be numeric. It is possible that the user enters alpha numeric characters at the client end (POS).
                ' 2) Phone number can be > 10 numbers
                If IsNumeric(sPhoneNumber) Then
                    If sPhoneNumber.Length < 51 Then ' Some number greater than 20
                        ValidatePhoneNumber = True
                    End If
                Else
                    If bDispalyMessage = True Then MsgBox("Please enter vaild phone number.", MsgBoxStyle.Information, "calritro connect")
                End If
            ElseIf sPhoneNumber.StartsWith("00") Then
                If IsNumeric(sPhoneNumber) Then
                    If sPhoneNumber.Length < 51 Then ' Some number greater than 20
                        ValidatePhoneNumber = True
                    End If
                Else
                    If bDispalyMessage = True Then MsgBox("Please enter vaild phone number.", MsgBoxStyle.Information, "calritro connect")
                End If
            ElseIf sPhoneNumber.StartsWith("+") Then  ' Handle codes starting with a '+' (sometimes vodafone's transfer phone from one to another)
                ' A lone + passes; otherwise the characters after it must be numeric.
                If sPhoneNumber = "+" Then
                    ValidatePhoneNumber = True
                ElseIf IsNumeric(sPhoneNumber.Substring(1, sPhoneNumber.Length - 1)) Then
                    If sPhoneNumber.Length < 51 Then ' Some number greater than 20
                        ValidatePhoneNumber = True
                    End If
                Else
                    If bDispalyMessage = True Then MsgBox("Please enter vaild phone number.", MsgBoxStyle.Information, "calritro connect")
                End If
            Else
                If IsNumeric(sPhoneNumber) Then
                    If bDispalyMessage = False Then
                        ' Without messages this accepts any length up to the setting, for example
                        ' 4 digits when it is 11.
                        If (sPhoneNumber.Length - 1) < intPhoneNocheckLength Then
                            ValidatePhoneNumber = True
                        Else
                            If bDispalyMessage = True Then MsgBox("Please enter vaild phone number.", MsgBoxStyle.Information, "calritro connect")
                        End If
                    Else
                        If sPhoneNumber.Length = intPhoneNocheckLength Then
                            ValidatePhoneNumber = True
                        Else
                            If bDispalyMessage = True Then MsgBox("Please enter " & intPhoneNocheckLength & " digits for the phone number.", MsgBoxStyle.Information, "calritro connect")
                        End If
                    End If
                Else
                    If bDispalyMessage = True Then MsgBox("Please enter vaild phone number.", MsgBoxStyle.Information, "calritro connect")
                End If
            End If
        Catch ex As Exception
            ' Errors go to the caller; CellValidating swallows them, and Check reports them in its
            ' catch.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Opens the proof selection for the current customer, seeded with any earlier choice, and
    ''' keeps what the dialog returns in dsCustomerProofSelected for the network 5 request. Does
    ''' nothing when drCustomer is not set.
    ''' </summary>
    Private Sub ShowProof()
        Try
            If Not drCustomer Is Nothing Then
                Dim obj As New frmProofSelection(drCustomer("CustomerID"), dsCustomerProofSelected)
                obj.StartPosition = FormStartPosition.CenterParent
                obj.ShowDialog()
                dsCustomerProofSelected = obj.dsReturn
                If Not obj Is Nothing Then obj.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnProof_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnProof.Click
        ShowProof()
    End Sub
#End Region

    ''' <summary>
    ''' Empty here; being Overridable, a derived form can supply the customer search used in
    ''' customer-panel mode.
    ''' </summary>
    Protected Overridable Sub btnCustomerSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomerSearch.Click
    End Sub

    ''' <summary>
    ''' Commits each checkbox or combo change as soon as the cell turns dirty, so dtResult holds the
    ''' new value when CellContentClick and the buttons read it.
    ''' </summary>
    Private Sub dgvUpgradeEligibilityStatus_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvUpgradeEligibilityStatus.CurrentCellDirtyStateChanged
        If dgvUpgradeEligibilityStatus.IsCurrentCellDirty = True Then
            dgvUpgradeEligibilityStatus.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' Ticking a network 5 row whose NetInteg and ResponseID are both 1 starts a re-check of that
    ''' connection by its ID.
    ''' </summary>
    Private Sub dgvUpgradeEligibilityStatus_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvUpgradeEligibilityStatus.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            Dim strValue As String = dgvUpgradeEligibilityStatus.Columns(e.ColumnIndex).Name
            If strValue = "Select" Then
                If dgvUpgradeEligibilityStatus.Rows(e.RowIndex).Cells("Select").Value = True Then
                    If IIf(IsDBNull(dtResult.Rows(e.RowIndex)("NetworkID")), 0, dtResult.Rows(e.RowIndex)("NetworkID")) = 5 AndAlso IIf(IsDBNull(dtResult.Rows(e.RowIndex)("NetInteg")), 0, dtResult.Rows(e.RowIndex)("NetInteg")) = 1 AndAlso
                    IIf(IsDBNull(dtResult.Rows(e.RowIndex)("ResponseID")), 0, dtResult.Rows(e.RowIndex)("ResponseID")) = 1 Then
                        ' Either answer runs the re-check; answering No also sets SendRequest to 0
                        ' afterwards, so later re-checks of that row send nothing.
                        If MessageBox.Show("Do you want to continue with the integrated connection?", "calritro connect", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                            Check(dtResult.Rows(e.RowIndex)("ConnectionID"))
                        Else
                            Check(dtResult.Rows(e.RowIndex)("ConnectionID"))
                            dtResult.Rows(e.RowIndex)("SendRequest") = 0
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Class
