' Lets a user pick one tariff and its service options from a network integration web service, and
' hands the choice back through properties. Before the form is shown, the caller sets either
' ListPricePlan, for a list of other tariffs, or PricePlan together with TariffOption, for one
' fixed tariff, along with ContractInfo, the authentications and any codes to pre-check. Load
' builds both grids. Clicking a tariff fetches its options once per tariff code, and
' SetServiceGridViewData rebuilds the service table, shading rows missing from the product cache
' gray and locked rows silver. btnSelect_Click copies the checked rows into a DataSet, validates
' free boosters and the deposit, then stores TariffAndTariffOption and Deposit and closes.
Imports Calritro.View.Common

Public Class frmTarrifAndServiceSelection
    Inherits frmBase

    ''' <summary>
    ''' Backing table for dgvTarriffs. SetTarrifGridStyles creates it, and the tariff loaders only
    ''' append rows, so it must exist before they run.
    ''' </summary>
    Dim dtTarriff As DataTable
    ''' <summary>
    ''' Backing table for dgvServices. Each call to SetServiceGridViewData recreates it through
    ''' SetServiceGridStyles, so the previous tariff's service rows are discarded.
    ''' </summary>
    Dim dtService As DataTable
    ''' <summary>
    ''' Named tblServiceCodeStatus. It collects one row per code that is missing from the product
    ''' cache, or whose selection differs from what the service asked for. btnSelect_Click merges it
    ''' into the result DataSet.
    ''' </summary>
    Dim dtServiceCodeStatus As DataTable
    Dim lstPricePlan As List(Of wsNetworkIntegration.PricePlan)
    Dim conInfo As wsNetworkIntegration.ContractInfo
    ''' <summary>
    ''' Service options keyed by tariff code, so each tariff is fetched from the web service only
    ''' once. It is created only on the ListPricePlan path of Load.
    ''' </summary>
    Dim listDictionaryServiceOption As Dictionary(Of String, List(Of wsNetworkIntegration.ServiceOption))
    Dim listServiceOption As List(Of wsNetworkIntegration.ServiceOption)
    ''' <summary>
    ''' Codes of the service rows the user has checked. The caller may preset it through
    ''' ListServiceOptionCode so those codes start checked. The service click handler adds and
    ''' removes codes, so it must not be Nothing once the service grid is shown.
    ''' </summary>
    Dim lstServiceOptionCode As List(Of String)
    ''' <summary>
    ''' Web service client, created on the first tariff click from the first row of the dealer's
    ''' e-business process list.
    ''' </summary>
    Dim service As wsNetworkIntegration.NetworkService
    Dim netAuth As wsNetworkIntegration.Authentication
    Dim serAuth As wsNetworkIntegration.Authentication
    Dim thr As Threading.Thread
    ''' <summary>
    ''' Code of the tariff last clicked, exposed through ServiceCode.
    ''' </summary>
    Dim strServiceCode As String
    ''' <summary>
    ''' Result built by btnSelect_Click, holding tblTariff, tblTariffOption and
    ''' tblServiceCodeStatus.
    ''' </summary>
    Dim dsTariffAndTariffOption As DataSet
    Dim tariff As wsNetworkIntegration.PricePlan
    Dim strWsWelsaNoNetwrokServiceURL As String = ""
    Dim strWsWelsaNoNetwrokServiceUserName As String = ""
    Dim strWsWelsaNoNetwrokServicePassword As String = ""
    Dim intReqAtt As Integer = 0

    Dim lstTariffOption As List(Of wsNetworkIntegration.ServiceOption)
    ''' <summary>
    ''' Reset to True each time the service grid is filled. It turns False when any row is shaded
    ''' gray because its product is missing, which then hides pnlFunction and disables btnSelect.
    ''' </summary>
    Dim bAllServiceExist As Boolean = True
    Dim bReadOnlyAll As Boolean = False
    
    ''' <summary>
    ''' When the caller presets this response, it replaces the GetAvailableServices call for every
    ''' tariff clicked.
    ''' </summary>
    Dim objBusObjOutOfServiceOption As wsNetworkIntegration.BusinessObjectOutOfServiceOption
    ''' <summary>
    ''' Set only when bCheckDeposit finds a non-zero total and the user confirms. Otherwise it keeps
    ''' its earlier value.
    ''' </summary>
    Dim dDeposit As Decimal = 0

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Deposit total the user accepted in bCheckDeposit. It stays at its prior value when no
    ''' deposit was due.
    ''' </summary>
    Public Property Deposit() As Decimal
        Get
            Return dDeposit
        End Get
        Set(ByVal value As Decimal)
            dDeposit = value
        End Set
    End Property

    Public Property BusObjOutOfServiceOption() As wsNetworkIntegration.BusinessObjectOutOfServiceOption
        Get
            Return objBusObjOutOfServiceOption
        End Get
        Set(ByVal value As wsNetworkIntegration.BusinessObjectOutOfServiceOption)
            objBusObjOutOfServiceOption = value
        End Set
    End Property

    Public Property ServiceCode() As String
        Get
            Return strServiceCode
        End Get
        Set(ByVal value As String)
            strServiceCode = value
        End Set
    End Property

    ''' <summary>
    ''' DataSet produced by btnSelect_Click. It is assigned before the tariff and deposit checks, so
    ''' it may be set even when the form stays open.
    ''' </summary>
    Public Property TariffAndTariffOption() As DataSet
        Get
            Return dsTariffAndTariffOption
        End Get
        Set(ByVal value As DataSet)
            dsTariffAndTariffOption = value
        End Set
    End Property

    ''' <summary>
    ''' Options for the fixed tariff. Together with PricePlan, this selects the single-tariff mode
    ''' in Load.
    ''' </summary>
    Public Property TariffOption() As List(Of wsNetworkIntegration.ServiceOption)
        Get
            Return lstTariffOption
        End Get
        Set(ByVal value As List(Of wsNetworkIntegration.ServiceOption))
            lstTariffOption = value
        End Set
    End Property

    ''' <summary>
    ''' When this is not Nothing, Load shows the list of other tariffs and btnSelect_Click insists
    ''' that one is checked.
    ''' </summary>
    Public Property ListPricePlan() As List(Of wsNetworkIntegration.PricePlan)
        Get
            Return lstPricePlan
        End Get
        Set(ByVal value As List(Of wsNetworkIntegration.PricePlan))
            lstPricePlan = value
        End Set
    End Property

    ''' <summary>
    ''' Contract details passed to GetAvailableServices. A tariff click fetches no services while
    ''' this is Nothing.
    ''' </summary>
    Public Property ContractInfo() As wsNetworkIntegration.ContractInfo
        Get
            Return conInfo
        End Get
        Set(ByVal value As wsNetworkIntegration.ContractInfo)
            conInfo = value
        End Set
    End Property
    Public Property PricePlan() As wsNetworkIntegration.PricePlan
        Get
            Return tariff
        End Get
        Set(ByVal value As wsNetworkIntegration.PricePlan)
            tariff = value
        End Set
    End Property

    ''' <summary>
    ''' Reused if the caller presets it. Otherwise it is built on the first tariff click from the
    ''' dealer ID returned by GetNetworkIntegratePassword.
    ''' </summary>
    Public Property NetworkAuth() As wsNetworkIntegration.Authentication
        Get
            Return netAuth
        End Get
        Set(ByVal value As wsNetworkIntegration.Authentication)
            netAuth = value
        End Set
    End Property

    ''' <summary>
    ''' Reused if the caller presets it. Otherwise it is built from the dealer code and the login
    ''' and password read while creating the service client.
    ''' </summary>
    Public Property ServiceAuth() As wsNetworkIntegration.Authentication
        Get
            Return serAuth
        End Get
        Set(ByVal value As wsNetworkIntegration.Authentication)
            serAuth = value
        End Set
    End Property

    ''' <summary>
    ''' Codes to show pre-checked when the service grid is filled. It must be set before a tariff is
    ''' clicked or before the single-tariff grid is built.
    ''' </summary>
    Public WriteOnly Property ListServiceOptionCode() As List(Of String)
        Set(ByVal value As List(Of String))
            lstServiceOptionCode = value
        End Set
    End Property

    ''' <summary>
    ''' The grid is bound once the columns are added. The loop relies on the grid having generated one
    ''' column per DataTable column, named after it.
    ''' </summary>
    Private Sub SetTarrifGridStyles()
        Try
            dtTarriff = New DataTable
            dgvTarriffs.AllowUserToAddRows = False
            dgvTarriffs.AllowUserToResizeColumns = False
            dgvTarriffs.MultiSelect = False
            dgvTarriffs.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            mCommon.GridStyling(dgvTarriffs)
            AddTarrifGridViewColumns()
            dgvTarriffs.DataSource = dtTarriff
            For Each column As DataGridViewColumn In dgvTarriffs.Columns
                Select Case column.Name
                    Case "Selected"
                        column.Width = 25
                        column.HeaderText = ""
                        column.ReadOnly = False
                    Case "Code"
                        column.Width = 100
                        column.HeaderText = "Tariff Code"
                        column.ReadOnly = True
                    Case "Description"
                        column.Width = 200
                        column.HeaderText = "Description"
                        column.ReadOnly = True
                    Case "RecurringCost"
                        column.Width = 120
                        column.HeaderText = "Recurring Cost"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        ' The currency symbol becomes a literal prefix in the custom format, so
                        ' 12.5 shows as the symbol followed by "12.50", and 0 as the symbol
                        ' followed by "0.00".
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "OnOffCost"
                        column.Width = 100
                        column.HeaderText = "One off Cost"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "DepositAmount"
                        column.Width = 80
                        column.HeaderText = "Deposit"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "AdminFee"
                        column.Width = 100
                        column.HeaderText = "Admin Fee"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "ConnectionFee"
                        column.Width = 100
                        column.HeaderText = "Connection Fee"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "RecurringPaymentType"
                        column.Width = 150
                        column.HeaderText = "Recurring Payment Type"
                        column.ReadOnly = True
                    Case "UsagePaymentType"
                        column.Width = 150
                        column.HeaderText = "Usage Payment Type"
                        column.ReadOnly = True
                End Select
            Next
            ' Both payment type columns stay in the table, so they reach the result DataSet, but
            ' are hidden from the user.
            dgvTarriffs.Columns("RecurringPaymentType").Visible = False
            dgvTarriffs.Columns("UsagePaymentType").Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    Private Sub AddTarrifGridViewColumns()
        ' Column order matters: the tariff loaders add rows by position, in exactly this sequence.
        dtTarriff.Columns.Add("Selected", Type.GetType("System.Boolean"))
        dtTarriff.Columns.Add("Code", Type.GetType("System.String"))
        dtTarriff.Columns.Add("Description", Type.GetType("System.String"))
        dtTarriff.Columns.Add("RecurringCost", Type.GetType("System.Decimal"))
        dtTarriff.Columns.Add("OnOffCost", Type.GetType("System.Decimal"))
        dtTarriff.Columns.Add("DepositAmount", Type.GetType("System.Decimal"))
        dtTarriff.Columns.Add("AdminFee", Type.GetType("System.Decimal"))
        dtTarriff.Columns.Add("ConnectionFee", Type.GetType("System.Decimal"))
        dtTarriff.Columns.Add("RecurringPaymentType", Type.GetType("System.String"))
        dtTarriff.Columns.Add("UsagePaymentType", Type.GetType("System.String"))
    End Sub

    ''' <summary>
    ''' Appends one unchecked row per price plan and skips Nothing entries. The table is not cleared
    ''' first, so a second call adds duplicates.
    ''' </summary>
    Public Sub SetTarrifGridViewData(ByVal lstPricePlan As List(Of wsNetworkIntegration.PricePlan))
        Try
            For Each objPricePlan As wsNetworkIntegration.PricePlan In lstPricePlan
                If Not objPricePlan Is Nothing Then
                    ' Both payment types are stored as the text of their values, to match the
                    ' string columns.
                    dtTarriff.Rows.Add(False, objPricePlan.Code, objPricePlan.Description, objPricePlan.RecurringCost, objPricePlan.OnOffCost, objPricePlan.DepositAmount, objPricePlan.AdminFee, objPricePlan.ConnectionFee, objPricePlan.RecurringPaymentType.ToString, objPricePlan.UsagePaymentType.ToString)
                End If
            Next
            dgvTarriffs.DataSource = dtTarriff
            dgvTarriffs.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Single-tariff mode: it shows one plan already checked and locks the tariff grid, then fills
    ''' the service grid from TariffOption without any web service call.
    ''' </summary>
    Public Sub SetTarrifGridViewDataForPricePlan(ByVal pricePlan As wsNetworkIntegration.PricePlan)
        Try
            If Not pricePlan Is Nothing Then
                dtTarriff.Rows.Add(False, pricePlan.Code, pricePlan.Description, pricePlan.RecurringCost, pricePlan.OnOffCost, pricePlan.DepositAmount, pricePlan.AdminFee, pricePlan.ConnectionFee, pricePlan.RecurringPaymentType.ToString, pricePlan.UsagePaymentType.ToString)
            End If
            dgvTarriffs.DataSource = dtTarriff
            If dtTarriff.Rows.Count > 0 Then
                ' Row 0 is the plan just added. The Boolean column turns 1 into True, and
                ' disabling the grid keeps the user from unchecking it.
                dgvTarriffs.Rows(0).Cells("Selected").Value = 1
                dgvTarriffs.Enabled = False
            End If

            If Not lstTariffOption Is Nothing Then
                ' An empty list is used here so the service click handler can add and remove
                ' codes. It also routes automatic pre-checking through the empty-list branch of
                ' SetServiceGridViewData.
                If lstServiceOptionCode Is Nothing Then
                    lstServiceOptionCode = New List(Of String)
                End If
                Call SetServiceGridViewData(lstTariffOption)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Restyles and rebinds an empty dtService. SetServiceGridViewData calls it first, so the
    ''' service rows are rebuilt from scratch each time.
    ''' </summary>
    Private Sub SetServiceGridStyles()
        Try
            dtService = New DataTable
            dgvServices.AllowUserToAddRows = False
            dgvServices.AllowUserToResizeColumns = False
            dgvServices.MultiSelect = False
            dgvServices.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            mCommon.GridStyling(dgvServices)
            AddServiceGridViewColumns()
            dgvServices.DataSource = Me.dtService
            For Each column As DataGridViewColumn In dgvServices.Columns
                Select Case column.Name
                    Case "Selected"
                        column.Width = 25
                        column.HeaderText = ""
                        column.ReadOnly = False
                    Case "Code"
                        column.Width = 110
                        column.HeaderText = "Service Code"
                        column.ReadOnly = True
                    Case "Name"
                        column.Width = 200
                        column.HeaderText = "Description"
                        column.ReadOnly = True
                    Case "Type"
                        column.Width = 110
                        column.HeaderText = "Service Type"
                        column.ReadOnly = True
                    Case "TypeDescription"
                        column.Width = 120
                        column.HeaderText = "Service Type"
                        column.ReadOnly = True
                    Case "IsOptional"
                        column.Width = 100
                        column.HeaderText = "Optional"
                        column.ReadOnly = True
                    Case "IsToBeEnabled"
                        column.Width = 100
                        column.HeaderText = "Enabled"
                        column.ReadOnly = True
                    Case "DepositAmount"
                        column.Width = 80
                        column.HeaderText = "Deposit"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "Rate"
                        column.Width = 120
                        column.HeaderText = "Recurring Price"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "OnOffCost"
                        column.Width = 100
                        column.HeaderText = "One off Cost"
                        column.ReadOnly = True
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.DefaultCellStyle.Format = cSession.CurrencySymbol & "#0.00"
                    Case "IsFreeBooster"
                        column.Width = 120
                        column.HeaderText = "Free Booster"
                        column.ReadOnly = True
                    Case "IsChargeableBooster"
                        column.Width = 130
                        column.HeaderText = "Chargeable Booster"
                        column.ReadOnly = True
                        ' The chargeable booster flag is kept in the data but not shown.
                        column.Visible = False
                End Select
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Column order matters because rows are added positionally. NotExist is last and marks options
    ''' whose code has no matching product in the cache.
    ''' </summary>
    Private Sub AddServiceGridViewColumns()
        dtService.Columns.Add("Selected", Type.GetType("System.Boolean"))
        dtService.Columns.Add("Code", Type.GetType("System.String"))
        dtService.Columns.Add("Name", Type.GetType("System.String"))
        dtService.Columns.Add("Type", Type.GetType("System.String"))
        dtService.Columns.Add("TypeDescription", Type.GetType("System.String"))
        dtService.Columns.Add("IsFreeBooster", Type.GetType("System.String"))
        dtService.Columns.Add("IsChargeableBooster", Type.GetType("System.Boolean"))
        dtService.Columns.Add("IsOptional", Type.GetType("System.String"))
        dtService.Columns.Add("IsToBeEnabled", Type.GetType("System.String"))
        dtService.Columns.Add("DepositAmount", Type.GetType("System.Decimal"))
        dtService.Columns.Add("Rate", Type.GetType("System.Decimal"))
        dtService.Columns.Add("OnOffCost", Type.GetType("System.Decimal"))
        dtService.Columns.Add("NotExist", Type.GetType("System.Boolean"))
    End Sub

    ''' <summary>
    ''' Rebuilds the service grid for one tariff's options. Each option is checked against the
    ''' cached tblProduct by supplier product code, rows are pre-checked, and rows are then shaded
    ''' and locked. Finally the panels and filter are set according to whether every option exists.
    ''' </summary>
    Public Sub SetServiceGridViewData(ByVal listServiceOption As List(Of wsNetworkIntegration.ServiceOption))
        Try
            ' Re-enabled on every fill. It is disabled again below if any option is missing from
            ' the product cache.
            btnSelect.Enabled = True
            SetServiceGridStyles()
            dtServiceCodeStatus = New DataTable("tblServiceCodeStatus")

            For Each objServiceOption As wsNetworkIntegration.ServiceOption In listServiceOption
                If Not objServiceOption Is Nothing Then
                    ' Status columns are added only when the first non-null option is met, so an
                    ' empty or all-Nothing list leaves the table with no columns.
                    If Not dtServiceCodeStatus.Columns.Contains("ServiceCode") Then
                        dtServiceCodeStatus.Columns.Add("ServiceCode", Type.GetType("System.String"))
                    End If
                    If Not dtServiceCodeStatus.Columns.Contains("Status") Then
                        dtServiceCodeStatus.Columns.Add("Status", Type.GetType("System.String"))
                    End If
                    If Not dtServiceCodeStatus.Columns.Contains("ProductExist") Then
                        dtServiceCodeStatus.Columns.Add("ProductExist", Type.GetType("System.String"))
                    End If
                    If Not dtServiceCodeStatus.Columns.Contains("ServiceType") Then
                        dtServiceCodeStatus.Columns.Add("ServiceType", Type.GetType("System.String"))
                    End If
                    If Not dtServiceCodeStatus.Columns.Contains("ServiceTypeDescription") Then
                        dtServiceCodeStatus.Columns.Add("ServiceTypeDescription", Type.GetType("System.String"))
                    End If
                    If Not cSession.dsCache.Tables("tblProduct") Is Nothing Then
                        ' Apostrophes are doubled so a code keeps the filter expression valid, for
                        ' example a code O'X is looked up as 'O''X'.
                        Dim products() As DataRow = cSession.dsCache.Tables("tblProduct").Select("IntegSupplierProductCode = '" & Replace(objServiceOption.Code, "'", "''") & "'")
                        If Not products Is Nothing Then
                            If products.Length > 0 Then
                                ' A cached product exists. The row starts checked only if its code
                                ' is among the preset codes, and NotExist is False.
                                If Not Me.lstServiceOptionCode Is Nothing Then
                                    Dim blnSelected = False
                                    For Each optionCode As String In lstServiceOptionCode
                                        If optionCode = objServiceOption.Code Then
                                            dtService.Rows.Add(True, objServiceOption.Code, objServiceOption.Name, objServiceOption.Type, _
                                                               IIf(objServiceOption.Type = "S", "Service", "Feature"), objServiceOption.IsFreeBooster, objServiceOption.IsChargeableBooster, _
                                                               objServiceOption.IsOptional.ToString, objServiceOption.IsToBeEnabled.ToString, objServiceOption.DepositAmount, _
                                                               objServiceOption.Rate, objServiceOption.OnOffCost, False)
                                            blnSelected = True
                                            Exit For
                                        End If
                                    Next
                                    If Not blnSelected Then
                                        dtService.Rows.Add(False, objServiceOption.Code, objServiceOption.Name, objServiceOption.Type, _
                                                       IIf(objServiceOption.Type = "S", "Service", "Feature"), objServiceOption.IsFreeBooster, objServiceOption.IsChargeableBooster, _
                                                       objServiceOption.IsOptional.ToString, objServiceOption.IsToBeEnabled.ToString, objServiceOption.DepositAmount, _
                                                       objServiceOption.Rate, objServiceOption.OnOffCost, False)
                                    End If
                                Else
                                    dtService.Rows.Add(False, objServiceOption.Code, objServiceOption.Name, objServiceOption.Type, _
                                                   IIf(objServiceOption.Type = "S", "Service", "Feature"), objServiceOption.IsFreeBooster, objServiceOption.IsChargeableBooster, _
                                                   objServiceOption.IsOptional.ToString, objServiceOption.IsToBeEnabled.ToString, objServiceOption.DepositAmount, _
                                                   objServiceOption.Rate, objServiceOption.OnOffCost, False)
                                End If
                            Else
                                dtService.Rows.Add(False, objServiceOption.Code, objServiceOption.Name, objServiceOption.Type, _
                                                           IIf(objServiceOption.Type = "S", "Service", "Feature"), objServiceOption.IsFreeBooster, objServiceOption.IsChargeableBooster, _
                                                           objServiceOption.IsOptional.ToString, objServiceOption.IsToBeEnabled.ToString, objServiceOption.DepositAmount, _
                                                           objServiceOption.Rate, objServiceOption.OnOffCost, True)
                                If objServiceOption.IsToBeEnabled Then
                                    dtServiceCodeStatus.Rows.Add(objServiceOption.Code, "False", "0", objServiceOption.Type, _
                                                           IIf(objServiceOption.Type = "S", "Service", "Feature"))
                                End If
                            End If
                        Else
                            If objServiceOption.IsToBeEnabled Then
                                dtServiceCodeStatus.Rows.Add(objServiceOption.Code, "False", "0", objServiceOption.Type, _
                                                       IIf(objServiceOption.Type = "S", "Service", "Feature")) 'Not existing but requested
                            End If
                        End If
                    Else
                        dtService.Rows.Add(False, objServiceOption.Code, objServiceOption.Name, objServiceOption.Type, _
                                                           IIf(objServiceOption.Type = "S", "Service", "Feature"), objServiceOption.IsFreeBooster, objServiceOption.IsChargeableBooster, _
                                                           objServiceOption.IsOptional.ToString, objServiceOption.IsToBeEnabled.ToString, objServiceOption.DepositAmount, _
                                                           objServiceOption.Rate, objServiceOption.OnOffCost, True)
                    End If
                End If
            Next


            ' Pre-checks rows in two cases. The first condition matches the rows that will be
            ' shaded silver and locked: mandatory ones, free optional services or features meant
            ' to be enabled, and optional features not meant to be enabled. Among those, mandatory
            ' and to-be-enabled ones are checked, while optional features not meant to be enabled
            ' stay unchecked. When no codes were preset, other existing rows that are mandatory or
            ' meant to be enabled are checked as well.
            For Each myRow As DataRow In dtService.Rows()
                ' Each IIf substitutes a default for DBNull before comparing. IsOptional and
                ' IsToBeEnabled hold the text "True" or "False", so the comparisons rely on
                ' late-bound conversion between strings and Booleans.
                If (IIf(IsDBNull(myRow("NotExist")), False, myRow("NotExist")) = False AndAlso IIf(IsDBNull(myRow("IsOptional")), False, myRow("IsOptional")) = False) OrElse _
                    (IIf(IsDBNull(myRow("NotExist")), False, myRow("NotExist")) = False AndAlso IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "S" AndAlso IIf(IsDBNull(myRow("IsToBeEnabled")), False, myRow("IsToBeEnabled")) = True AndAlso IIf(IsDBNull(myRow("IsOptional")), False, myRow("IsOptional")) = True AndAlso IIf(IsDBNull(myRow("DepositAmount")), 0, myRow("DepositAmount")) = 0 AndAlso IIf(IsDBNull(myRow("Rate")), 0, myRow("Rate")) = 0) OrElse _
                    (IIf(IsDBNull(myRow("NotExist")), False, myRow("NotExist")) = False AndAlso IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "F" AndAlso IIf(IsDBNull(myRow("IsToBeEnabled")), False, myRow("IsToBeEnabled")) = True AndAlso IIf(IsDBNull(myRow("IsOptional")), False, myRow("IsOptional")) = True AndAlso IIf(IsDBNull(myRow("DepositAmount")), 0, myRow("DepositAmount")) = 0 AndAlso IIf(IsDBNull(myRow("Rate")), 0, myRow("Rate")) = 0) OrElse _
                    (IIf(IsDBNull(myRow("NotExist")), False, myRow("NotExist")) = False AndAlso IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "F" AndAlso IIf(IsDBNull(myRow("IsToBeEnabled")), False, myRow("IsToBeEnabled")) = False AndAlso IIf(IsDBNull(myRow("IsOptional")), False, myRow("IsOptional")) = True) Then ' มีอยู่ใน cache และ ระบบไม่ให้เลือก
                    If (IIf(IsDBNull(myRow("IsOptional")), "", myRow("IsOptional")) = "False" Or IIf(IsDBNull(myRow("IsToBeEnabled")), "", myRow("IsToBeEnabled")) = "True") AndAlso myRow("NotExist") = "False" Then
                        myRow("Selected") = True
                    End If
                    ' Example: a service row of type S, optional, to be enabled, with deposit 0
                    ' and rate 0 is checked here even though it is optional. The same row with a
                    ' rate of 5 falls to the else branch and is checked only when no codes were
                    ' preset.
                    If (IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "S" And IIf(IsDBNull(myRow("IsOptional")), "", myRow("IsOptional")) = "True" And IIf(IsDBNull(myRow("IsToBeEnabled")), "", myRow("IsToBeEnabled")) = "True" And myRow("DepositAmount") = 0 And myRow("Rate") = 0) AndAlso myRow("NotExist") = "False" Then
                        myRow("Selected") = True
                    ElseIf (IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "F" And IIf(IsDBNull(myRow("IsOptional")), "", myRow("IsOptional")) = "True" And IIf(IsDBNull(myRow("IsToBeEnabled")), "", myRow("IsToBeEnabled")) = "True" And myRow("DepositAmount") = 0 And myRow("Rate") = 0) AndAlso myRow("NotExist") = "False" Then
                        myRow("Selected") = True
                    End If
                ElseIf lstServiceOptionCode Is Nothing OrElse lstServiceOptionCode.Count = 0 Then
                    If (IIf(IsDBNull(myRow("IsOptional")), "", myRow("IsOptional")) = "False" Or IIf(IsDBNull(myRow("IsToBeEnabled")), "", myRow("IsToBeEnabled")) = "True") AndAlso myRow("NotExist") = "False" Then
                        myRow("Selected") = True
                    End If
                    If (IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "S" And IIf(IsDBNull(myRow("IsOptional")), "", myRow("IsOptional")) = "True" And IIf(IsDBNull(myRow("IsToBeEnabled")), "", myRow("IsToBeEnabled")) = "True" And myRow("DepositAmount") = 0 And myRow("Rate") = 0) AndAlso myRow("NotExist") = "False" Then
                        myRow("Selected") = True
                    ElseIf (IIf(IsDBNull(myRow("Type")), "", myRow("Type")) = "F" And IIf(IsDBNull(myRow("IsOptional")), "", myRow("IsOptional")) = "True" And IIf(IsDBNull(myRow("IsToBeEnabled")), "", myRow("IsToBeEnabled")) = "True" And myRow("DepositAmount") = 0 And myRow("Rate") = 0) AndAlso myRow("NotExist") = "False" Then
                        myRow("Selected") = True
                    End If
                End If
            Next

            ' Rebinding regenerates the grid rows from dtService, so the Selected values set above
            ' appear in the check boxes.
            dgvServices.DataSource = dtService
            With dgvServices
                .Columns("Selected").DisplayIndex = 0
                ' Code is moved to the last display position, after NotExist, which is hidden
                ' below.
                .Columns("Code").DisplayIndex = 12
                .Columns("Name").DisplayIndex = 2
                .Columns("TypeDescription").DisplayIndex = 3
                .Columns("IsFreeBooster").DisplayIndex = 4
                .Columns("IsChargeableBooster").DisplayIndex = 5
                .Columns("DepositAmount").DisplayIndex = 6
                .Columns("Rate").DisplayIndex = 7
                .Columns("OnOffCost").DisplayIndex = 8
                .Columns("IsOptional").DisplayIndex = 9
                .Columns("IsToBeEnabled").DisplayIndex = 10
                .Columns("NotExist").DisplayIndex = 11
            End With

            ' With programmatic sort mode, clicking a header does not re-sort the rows.
            For i As Integer = 0 To dgvServices.Columns.Count - 1
                dgvServices.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
            Next
            dgvServices.Columns("NotExist").Visible = False
            dgvServices.Columns("Type").Visible = False
            Dim strCopyToClipBoard As String = ""
            bAllServiceExist = True
            ' Shades rows by the same rules used for pre-checking: gray for options missing from
            ' the cache, whose codes are also collected, and silver plus read-only for locked
            ' rows. The service click and begin-edit handlers detect locked rows by this silver
            ' colour, so the shading also enforces the locking.
            For Each dgvRow As DataGridViewRow In dgvServices.Rows()
                If dgvRow.Cells("NotExist").Value = "True" Then 'Not existing in cache
                    dgvRow.DefaultCellStyle.BackColor = Color.Gray
                    bAllServiceExist = False
                    ' Each code is followed by a bar. For example A and B give "A|B|", which
                    ' CopyToClipBoard splits into A, B and an empty last line.
                    strCopyToClipBoard = strCopyToClipBoard & dgvRow.Cells("Code").Value.ToString & "|"
                ElseIf (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("IsOptional").Value = "False") OrElse _
                    (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("Type").Value = "S" AndAlso dgvRow.Cells("IsToBeEnabled").Value = "True" AndAlso dgvRow.Cells("IsOptional").Value = "True" AndAlso dgvRow.Cells("DepositAmount").Value = 0 AndAlso dgvRow.Cells("Rate").Value = 0) OrElse _
                    (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("Type").Value = "F" AndAlso dgvRow.Cells("IsToBeEnabled").Value = "True" AndAlso dgvRow.Cells("IsOptional").Value = "True" AndAlso dgvRow.Cells("DepositAmount").Value = 0 AndAlso dgvRow.Cells("Rate").Value = 0) OrElse _
                    (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("Type").Value = "F" AndAlso dgvRow.Cells("IsToBeEnabled").Value = "False" AndAlso dgvRow.Cells("IsOptional").Value = "True") Then
                    'mandatory มี
                    dgvRow.DefaultCellStyle.BackColor = Color.Silver
                    dgvRow.ReadOnly = True
                End If
            Next
            '************************* If some optional service not exists, show dialogbox
            If Not bAllServiceExist Then
                If MessageBox.Show("The services indicated in dark gray are not available in the system, and you must map these services in order to proceed." & vbCrLf & vbCrLf & "Do you want to copy the unmapped services to clipboard?", "calritro connect", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    CopyToClipBoard(strCopyToClipBoard)
                End If
                ' With unmapped options the user can only close the form. Checking rbtAll clears
                ' any row filter so that every gray row is visible.
                btnSelect.Enabled = False
                bReadOnlyAll = True
                rbtAll.Checked = True
            End If
            ' pnlFunction, which holds the select controls, is shown only when every option exists
            ' and the list has at least one entry. Every other case shows only pnlClose.
            If bAllServiceExist Then 'All optional services exists
                If Not listServiceOption Is Nothing Then
                    If listServiceOption.Count > 0 Then
                        pnlClose.Visible = False
                        pnlFunction.Visible = True
                    Else
                        pnlClose.Visible = True
                        pnlFunction.Visible = False
                    End If
                Else
                    pnlClose.Visible = True
                    pnlFunction.Visible = False
                End If
            Else
                If Not listServiceOption Is Nothing Then
                    If listServiceOption.Count > 0 Then
                        pnlClose.Visible = True
                        pnlFunction.Visible = False
                    Else
                        pnlClose.Visible = True
                        pnlFunction.Visible = False
                    End If
                Else
                    pnlClose.Visible = True
                    pnlFunction.Visible = False
                End If
            End If
            If bAllServiceExist Then
                ' The filter handler is called directly. It ignores its sender and reads which
                ' radio button is checked, so the filter applied matches the current radio state.
                rbtFreeBoosters.Select()
                rbtFilter_CheckedChanged(rbtAll, New System.EventArgs)
            Else

            End If
            
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Both grids must be styled first because that creates the DataTables the loaders append to.
    ''' ListPricePlan takes precedence over PricePlan when both are set.
    ''' </summary>
    Private Sub frmTarrifAndServiceSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetTarrifGridStyles()
        Call SetServiceGridStyles()
        If Not ListPricePlan Is Nothing Then
            lblMessage.Text = "The customer is not eligible for the selected tariff. Select another tariff from the list below:"
            Call SetTarrifGridViewData(ListPricePlan)
            ' The option cache exists only in this mode. In single-tariff mode the tariff grid is
            ' disabled, so the click handler that uses the cache cannot run.
            listDictionaryServiceOption = New Dictionary(Of String, List(Of wsNetworkIntegration.ServiceOption))
        ElseIf Not PricePlan Is Nothing And Not TariffOption Is Nothing Then
            Call SetTarrifGridViewDataForPricePlan(PricePlan)
            pnlLabel.Visible = False
            ' The explanatory label is hidden in single-tariff mode and the form is shortened to a
            ' fixed height.
            Me.Height = 529
        End If
        mCommon.DisableCloseButton(Me)
    End Sub

    ''' <summary>
    ''' Handles any content click in a tariff row, not only the check box, as a toggle that keeps at
    ''' most one tariff checked. The service grid is unbound first, so unchecking a tariff leaves no
    ''' services shown.
    ''' </summary>
    Private Sub dgvTarriffs_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTarriffs.CellContentClick
        Try
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                dgvServices.DataSource = Nothing
                If dgvTarriffs.Columns(0).Name = "Selected" Then
                    ' CellContentClick fires before the check box value is committed, so Value
                    ' still holds the state before the click and the code sets the new state
                    ' itself.
                    If Not CBool(dgvTarriffs.Rows(e.RowIndex).Cells("Selected").Value) Then 'User click to check
                        dgvTarriffs.Rows(e.RowIndex).Cells("Selected").Value = 1
                        For i As Integer = 0 To dgvTarriffs.Rows.Count - 1
                            If Not dgvTarriffs.Rows(i).Index = e.RowIndex Then
                                dgvTarriffs.Rows(i).Cells("Selected").Value = 0
                            End If
                        Next
                        ' Warns about the deposit only when the tariff is checked and its deposit
                        ' is above zero.
                        If CType(dgvTarriffs.Rows(e.RowIndex).Cells("DepositAmount").Value, Decimal) > 0 Then
                            MessageBox.Show("This tariff requires a deposit and you will be charged a deposit amount of £" & CType(dgvTarriffs.Rows(e.RowIndex).Cells("DepositAmount").Value, Decimal).ToString & " during activation.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        dgvTarriffs.Rows(e.RowIndex).Cells("Selected").Value = 0
                    End If

                    If CBool(dgvTarriffs.Rows(e.RowIndex).Cells("Selected").Value) Then
                        If service Is Nothing Then
                            ' The first row of the returned table supplies the service address and
                            ' credentials. A missing row or table raises an exception, which the
                            ' Catch below reports.
                            Dim dsEBusinessProcessList As DataSet = Common.Common.oWS.EBusinessProcessList(13, cSession.DealerCode)
                            strWsWelsaNoNetwrokServiceURL = dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0).Item("AddressToSend").ToString
                            strWsWelsaNoNetwrokServiceUserName = dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0).Item("LoginID").ToString
                            strWsWelsaNoNetwrokServicePassword = dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0).Item("Password").ToString
                            service = New wsNetworkIntegration.NetworkService
                            service.Url = strWsWelsaNoNetwrokServiceURL
                        End If
                        If netAuth Is Nothing Then
                            Dim ds As DataSet = Common.Common.oWS.GetNetworkIntegratePassword(5, cSession.DealerCode)
                            netAuth = New wsNetworkIntegration.Authentication
                            netAuth.DealerCode = ds.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")
                        End If
                        ' Built from credentials read only when the service client was created in
                        ' this call, so a preset ServiceAuth is never overwritten.
                        If serAuth Is Nothing Then
                            serAuth = New wsNetworkIntegration.Authentication
                            serAuth.DealerCode = cSession.DealerCode
                            serAuth.UserName = strWsWelsaNoNetwrokServiceUserName
                            serAuth.Password = strWsWelsaNoNetwrokServicePassword
                        End If

                        ' Only the code is sent in the price plan passed to GetAvailableServices.
                        Dim objPricePlan As New wsNetworkIntegration.PricePlan
                        objPricePlan.Code = dgvTarriffs.Rows(e.RowIndex).Cells("Code").Value
                        strServiceCode = objPricePlan.Code
                        Dim objResponse As New wsNetworkIntegration.BusinessObjectOutOfServiceOption
                        ' Without ContractInfo nothing is fetched, and the service grid stays
                        ' unbound after the click.
                        If Not conInfo Is Nothing Then 'Provision
                            If Not listDictionaryServiceOption.ContainsKey(objPricePlan.Code) Then
                                ' GetAvailableServices is called once for each tariff code
                                ' clicked, with its price plan. A caller that presets
                                ' BusObjOutOfServiceOption skips the call, and that response
                                ' serves every tariff.
                                If objBusObjOutOfServiceOption Is Nothing Then
                                    objResponse = service.GetAvailableServices(5, objPricePlan, conInfo, serAuth, netAuth)
                                Else
                                    objResponse = objBusObjOutOfServiceOption
                                End If
                                ' An error response, or one with no options, adds no dictionary
                                ' entry, so clicking the same tariff again requests it again.
                                If Not objResponse Is Nothing Then
                                    If Not objResponse.IsError Then
                                        Dim anyServiceOption As wsNetworkIntegration.ServiceOption
                                        For Each anyServiceOption In objResponse.BusinessObjectList
                                            If Not listDictionaryServiceOption.ContainsKey(objPricePlan.Code) Then
                                                listDictionaryServiceOption.Add(objPricePlan.Code, New List(Of wsNetworkIntegration.ServiceOption))
                                            End If
                                            listDictionaryServiceOption.Item(objPricePlan.Code).Add(anyServiceOption)
                                        Next
                                        ' The grid is built using the codes collected so far, and
                                        ' only afterwards is the list replaced by a new empty one
                                        ' that gathers the user's checks for this tariff.
                                        listDictionaryServiceOption.TryGetValue(objPricePlan.Code, listServiceOption)
                                        SetServiceGridViewData(listServiceOption)
                                        lstServiceOptionCode = New List(Of String)

                                    End If
                                End If
                            Else
                                ' Cached tariff: the stored options are shown again without
                                ' calling the web service.
                                listDictionaryServiceOption.TryGetValue(objPricePlan.Code, listServiceOption)
                                SetServiceGridViewData(listServiceOption)
                                lstServiceOptionCode = New List(Of String)
                            End If

                        End If
                        
                    End If
                End If
            End If

            ' Uses bAllServiceExist and listServiceOption as left by the last fill of the service
            ' grid, which may belong to an earlier tariff when this click loaded nothing.
            If bAllServiceExist Then
                If Not listServiceOption Is Nothing Then
                    If listServiceOption.Count > 0 Then
                        pnlClose.Visible = False
                        pnlFunction.Visible = True
                    Else
                        pnlClose.Visible = True
                        pnlFunction.Visible = False
                    End If
                Else
                    pnlClose.Visible = True
                    pnlFunction.Visible = False
                End If
            Else
                If Not listServiceOption Is Nothing Then
                    If listServiceOption.Count > 0 Then
                        pnlClose.Visible = True
                        pnlFunction.Visible = False
                    Else
                        pnlClose.Visible = True
                        pnlFunction.Visible = False
                    End If
                Else
                    pnlClose.Visible = True
                    pnlFunction.Visible = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Enforces the lock rules on any content click in a service row, and keeps
    ''' lstServiceOptionCode in step with the rows the user is allowed to toggle. Silver rows keep
    ''' their state, mandatory rows are forced checked, and only optional non-silver rows toggle.
    ''' </summary>
    Private Sub dgvServices_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvServices.CellContentClick
        Try
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                If dgvServices.Columns(0).Name = "Selected" Then
                    If Not CBool(dgvServices.Rows(e.RowIndex).Cells("Selected").Value) Then 'User click to check
                        ' Example: an optional feature not meant to be enabled is silver and
                        ' unchecked, so clicking it resets the value to 0 and exits without adding
                        ' its code.
                        If dgvServices.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Silver Then 'mandatory required service selected
                            dgvServices.Rows(e.RowIndex).Cells("Selected").Value = 0
                            dgvServices.Rows(e.RowIndex).ReadOnly = True
                            Exit Sub
                        ElseIf CStr(dgvServices.Rows(e.RowIndex).Cells("IsOptional").Value) = "True" Then
                            dgvServices.Rows(e.RowIndex).ReadOnly = False
                        Else
                            dgvServices.Rows(e.RowIndex).Cells("Selected").Value = 1
                            dgvServices.Rows(e.RowIndex).ReadOnly = True
                            Exit Sub
                        End If
                        ' Only optional rows that are not silver get here. Their code is recorded
                        ' so the choice survives a rebuild of the grid through
                        ' SetServiceGridViewData.
                        dgvServices.Rows(e.RowIndex).Cells("Selected").Value = 1

                        lstServiceOptionCode.Add(dgvServices.Rows(e.RowIndex).Cells("Code").Value)
                    Else 'User click to uncheck
                        If CStr(dgvServices.Rows(e.RowIndex).Cells("IsOptional").Value) = "True" Then
                            If dgvServices.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Silver Then
                                dgvServices.Rows(e.RowIndex).Cells("Selected").Value = 1
                                dgvServices.Rows(e.RowIndex).ReadOnly = True
                                Exit Sub
                            Else
                                dgvServices.Rows(e.RowIndex).ReadOnly = False
                            End If
                        Else
                            ' A mandatory row cannot be unchecked, so its value is put back to
                            ' checked.
                            dgvServices.Rows(e.RowIndex).Cells("Selected").Value = 1
                        Exit Sub
                        End If
                        
                        dgvServices.Rows(e.RowIndex).Cells("Selected").Value = 0
                        ' The code is removed from the list. A row with a deposit also tells the
                        ' user that the deposit will not be charged.
                        lstServiceOptionCode.Remove(dgvServices.Rows(e.RowIndex).Cells("Code").Value)
                        If CType(dgvServices.Rows(e.RowIndex).Cells("DepositAmount").Value, Decimal) > 0 Then
                            MessageBox.Show("This service will not be available upon connection and you will not be charged the deposit amount of £" & CType(dgvServices.Rows(e.RowIndex).Cells("DepositAmount").Value, Decimal).ToString & " during activation.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Validates the free booster choice, copies the checked tariff and service rows into a new
    ''' DataSet with the status table, drops free features, and confirms any deposit. It closes only
    ''' when those checks pass.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Update only repaints the grids, and the check box values are read from the
            ' DataTables below.
            dgvTarriffs.Update()
            dgvServices.Update()

            Dim dataRows() As DataRow
            ' IsFreeBooster is a string column, so the filter compares it with the text 'True'.
            ' When any free booster row exists, exactly one must be checked. For example, two
            ' checked boosters show "only one" and the form stays open.
            dataRows = Me.dtService.[Select]("isFreeBooster = 'True'")
            If dataRows.Length > 0 Then
                Dim rSelectedFreeBooster() As DataRow = Me.dtService.[Select]("Selected='True' AND isFreeBooster = 'True'")
                If rSelectedFreeBooster.Length = 0 Then
                    MessageBox.Show("Please select one free booster.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                ElseIf rSelectedFreeBooster.Length > 1 Then
                    MessageBox.Show("Please select only one free booster.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If


            Dim dtTemp As DataTable
            ' This local shadows the dtService field for the rest of the method and is set to the
            ' same table.
            Dim dtService As DataTable
            Dim dtTariff2 As DataTable
            Dim dtService2 As DataTable


            If Not Me.dtTarriff Is Nothing Then
                dtTemp = Me.dtTarriff
            End If
            If Not Me.dtService Is Nothing Then
                dtService = Me.dtService
            End If

            If Not dtTemp Is Nothing Then
                ' Clone copies the schema only. ImportRow then copies just the checked rows, with
                ' a DBNull Selected value counted as unchecked.
                dtTariff2 = dtTemp.Clone
            End If
            If Not dtService Is Nothing Then
                dtService2 = dtService.Clone
            End If

            If Not dtTemp Is Nothing Then
                If dtTemp.Rows.Count > 0 Then
                    For Each dRow As DataRow In dtTemp.Rows()
                        If IIf(IsDBNull(dRow("Selected")), False, System.Convert.ToBoolean(dRow("Selected"))) = True Then
                            dtTariff2.ImportRow(dRow)
                        End If
                    Next
                End If
            End If

            If Not dtService Is Nothing Then
                dataRows = dtService.[Select]("Selected = 1")
            End If


            If Not dataRows Is Nothing Then
                For Each dRow As DataRow In dataRows
                    dtService2.ImportRow(dRow)
                Next
            End If

            Dim ds2 As New DataSet

            If Not dtTariff2 Is Nothing Then
                ' Both clones are unnamed, so the merge order decides their names. The tariff
                ' table is merged first and is renamed from Table1, and the services table from
                ' Table2.
                ds2.Merge(dtTariff2)
            End If


            If Not dtService2 Is Nothing Then
                ds2.Merge(dtService2)
            End If


            If Not ds2 Is Nothing Then
                If Not ds2.Tables("Table1") Is Nothing Then
                    ds2.Tables("Table1").TableName = "tblTariff"
                End If
                If Not ds2.Tables("Table2") Is Nothing Then
                    ds2.Tables("Table2").TableName = "tblTariffOption"
                End If
                Dim dataRows2() As DataRow = Nothing
                Dim dataRows3() As DataRow = Nothing
                If Not dtService Is Nothing Then
                    ' Records services whose selection differs from the service's request:
                    ' optional ones meant to be enabled but left unchecked when they carry a
                    ' deposit, and optional ones not meant to be enabled that the user checked.
                    dataRows2 = dtService.Select("(Type='S' AND IsOptional = True AND IsToBeEnabled = True and Selected = False and DepositAmount>0) Or (Type='S' AND IsOptional = True AND IsToBeEnabled = False and Selected = True)")
                    ' Every optional feature meant to be enabled but left unchecked is recorded as
                    ' well, whatever its cost.
                    dataRows3 = dtService.Select("(Type='F' AND IsOptional = True AND IsToBeEnabled = True and Selected = False)")
                End If
                If Not dataRows2 Is Nothing Then
                    For Each serviceCodeRow As DataRow In dataRows2
                        ' ProductExist "1" marks codes found in the cache, against "0" for missing
                        ' ones. Only four values are given, so ServiceTypeDescription stays
                        ' DBNull.
                        dtServiceCodeStatus.Rows.Add(serviceCodeRow("Code"), serviceCodeRow("Selected"), "1", serviceCodeRow("Type"))
                    Next
                End If
                If Not dataRows3 Is Nothing Then
                    For Each features As DataRow In dataRows3
                        dtServiceCodeStatus.Rows.Add(features("Code"), features("Selected"), "1", features("Type"))
                    Next
                End If
                If Not dtServiceCodeStatus Is Nothing Then
                    ds2.Merge(dtServiceCodeStatus)
                End If
            End If

            If Not ds2 Is Nothing Then
                ' Drops features with zero deposit, zero rate and zero one-off cost, except the
                ' codes INTPRM and ROAM.
                If ds2.Tables.Contains("tblTariffOption") AndAlso ds2.Tables("tblTariffOption").Rows.Count > 0 Then

                    Dim dtTariffOption As DataTable = ds2.Tables("tblTariffOption").Clone

                    For Each dRow As DataRow In ds2.Tables("tblTariffOption").Rows
                        If dRow("Type") = "F" AndAlso dRow("DepositAmount") = 0 AndAlso dRow("Rate") = 0 AndAlso dRow("onOffCost") = 0 AndAlso dRow("Code") <> "INTPRM" AndAlso dRow("Code") <> "ROAM" Then
                            'skip
                        Else
                            dtTariffOption.ImportRow(dRow)
                        End If
                    Next
                    If Not dtTariffOption Is Nothing Then
                        ' The filtered table replaces the original only when it has rows. Example:
                        ' if every checked row is a free feature, the filtered table is empty and
                        ' the original tblTariffOption, free features included, is kept.
                        If Not dtTariffOption.Rows.Count <= 0 Then
                            ds2.Tables.Remove("tblTariffOption")
                            ds2.Merge(dtTariffOption)
                        End If
                    End If

                End If
                dsTariffAndTariffOption = ds2
            End If

            ' The list mode requires a checked tariff. The single-tariff mode skips this check
            ' because its only tariff was checked and locked on load.
            If Not ListPricePlan Is Nothing Then 'Provision
                Dim tarriff As Boolean = False
                For i As Integer = 0 To dgvTarriffs.Rows.Count - 1 Step 1
                    If Not Common.Common.IsNullOrEmpty(dgvTarriffs.Rows(i).Cells("Selected").Value) Then
                        If CType(dgvTarriffs.Rows(i).Cells("Selected").Value, Boolean) Then
                            tarriff = True
                            Exit For
                        End If
                    End If
                Next
                If Not tarriff Then
                    MessageBox.Show("Please select a tarrif.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                If Not ds2 Is Nothing Then
                    If Not ds2 Is Nothing Then
                        If Not bCheckDeposit(ds2) Then
                            Exit Sub
                        End If
                    End If
                End If

                Me.Close()
            Else
                If Not ds2 Is Nothing Then
                    If Not bCheckDeposit(ds2) Then
                        Exit Sub
                    End If
                End If
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Sums the DepositAmount of every row in tblTariff and tblTariffOption, then asks the user to
    ''' accept any non-zero total. Example: tariff 20 plus a service of 15.5 gives 35.5, shown as
    ''' the currency symbol followed by 35.5, and stored in dDeposit only if the user answers Yes.
    ''' </summary>
    Private Function bCheckDeposit(ByVal ds As DataSet) As Boolean
        Try

            Dim decDeposit As Decimal = 0

            If ds.Tables.Contains("tblTariff") Then
                For Each dr As DataRow In ds.Tables("tblTariff").Rows
                    ' A DBNull deposit makes this addition throw. The catch then shows the error,
                    ' and the function ends without Return, so VB yields False and the form stays
                    ' open.
                    decDeposit = decDeposit + dr("DepositAmount")
                Next
            End If

            If ds.Tables.Contains("tblTariffOption") Then
                For Each dr As DataRow In ds.Tables("tblTariffOption").Rows
                    decDeposit = decDeposit + dr("DepositAmount")
                Next
            End If

            ' A zero total returns True without asking and leaves dDeposit unchanged.
            If Not decDeposit = 0 Then
                If MessageBox.Show("A deposit of " & cSession.CurrencySymbol & Math.Round(decDeposit, 2) & " is required for this connection. Do you want to continue?", "calritro connect", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Return False
                Else
                    dDeposit = decDeposit
                End If
            End If

            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops in-cell editing for mandatory rows and for silver locked rows, so a check box click
    ''' cannot change those rows' values directly.
    ''' </summary>
    Private Sub dgvServices_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvServices.CellBeginEdit

        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            If dgvServices.Columns(0).Name = "Selected" Then
                If Not CStr(dgvServices.Rows(e.RowIndex).Cells("IsOptional").Value) = "False" Then
                Else
                    e.Cancel = True
                End If

                If dgvServices.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Silver Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts each bar-separated code on its own line. The trailing bar in the input produces one
    ''' blank last line.
    ''' </summary>
    Private Sub CopyToClipBoard(ByVal Content As String)
        Dim strArr As String() = Nothing
        Dim sbCopy As New System.Text.StringBuilder
        For Each cd As String In Content.Split("|")
            sbCopy.AppendLine(cd)
        Next
        Clipboard.Clear()
        Clipboard.SetText(sbCopy.ToString)
        MessageBox.Show("Copied to the clipboard successfully.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Runs for both the radio button being unchecked and the one being checked. Because it reads
    ''' the Checked states rather than the sender, both runs apply the same filter.
    ''' </summary>
    Private Sub rbtFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtAll.CheckedChanged, rbtFeatures.CheckedChanged, rbtServices.CheckedChanged, rbtFreeBoosters.CheckedChanged
        If Not dtService Is Nothing Then

            Dim dv As DataView = dtService.DefaultView
            If rbtFreeBoosters.Checked Then
                ' The grid is bound to dtService, so it shows the rows that pass the filter on the
                ' table's DefaultView.
                dv.RowFilter = "isFreeBooster = 'True'"
            ElseIf rbtServices.Checked Then
                'services and featurecodes
                dv.RowFilter = "Type = 'S'"
            ElseIf rbtFeatures.Checked Then
                'services and featurecodes
                dv.RowFilter = "Type = 'F'"
            Else
                'services and featurecodes
                dv.RowFilter = ""
            End If
            dtService = dv.Table

            ' Changing the filter regenerates the grid rows, which loses their style and read-only
            ' settings, so the gray and silver shading and locking are applied again.
            ' bAllServiceExist is not changed here.
            For Each dgvRow As DataGridViewRow In dgvServices.Rows()
                If dgvRow.Cells("NotExist").Value = "True" Then 'Not existing in cache
                    dgvRow.DefaultCellStyle.BackColor = Color.Gray
                ElseIf (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("IsOptional").Value = "False") OrElse _
                    (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("Type").Value = "S" AndAlso dgvRow.Cells("IsToBeEnabled").Value = "True" AndAlso dgvRow.Cells("IsOptional").Value = "True" AndAlso dgvRow.Cells("DepositAmount").Value = 0 AndAlso dgvRow.Cells("Rate").Value = 0) OrElse _
                    (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("Type").Value = "F" AndAlso dgvRow.Cells("IsToBeEnabled").Value = "True" AndAlso dgvRow.Cells("IsOptional").Value = "True" AndAlso dgvRow.Cells("DepositAmount").Value = 0 AndAlso dgvRow.Cells("Rate").Value = 0) OrElse _
                    (dgvRow.Cells("NotExist").Value = "False" AndAlso dgvRow.Cells("Type").Value = "F" AndAlso dgvRow.Cells("IsToBeEnabled").Value = "False" AndAlso dgvRow.Cells("IsOptional").Value = "True") Then
                    'mandatory มี
                    dgvRow.DefaultCellStyle.BackColor = Color.Silver
                    dgvRow.ReadOnly = True
                End If
            Next
        End If
    End Sub

End Class
