Imports System.IO
Imports System.Text

''' <summary>
''' Shared client-side helpers kept as module state: web-service proxies and the URL rules that
''' place them beside the main service, credential objects built from cSession, reference-data
''' caches, template-based printing through Word or OpenOffice, screen configuration of forms,
''' list-to-DataSet conversion and serial receipt printing. Because every field here is shared, a
''' proxy created or re-pointed by one caller is the one all later callers use.
''' </summary>
Public Module Common

#Region "Common Web Service"

    ''' <summary>
    ''' Main service proxy. Every other proxy URL in this module is derived from oWS.Url, and
    ''' SetAPIServiceURL copies its Timeout and EnableDecompression, so oWS must be created and
    ''' given its Url before any of the Set...URL or Set...Service methods run.
    ''' </summary>
    Public oWS As Calritro.View.Common.ws.wsMain
    ''' <summary>
    ''' Business-service proxies. SetBusinessServiceURL creates whichever are still Nothing and then
    ''' points each at its .asmx file in the BusinessService/ folder next to wsMain.asmx; the field
    ''' names are used exactly as declared, oWsUtiltiy included.
    ''' </summary>
    Public oWsReference As Calritro.View.Common.wsReference.wsReference
    Public oWsCustomer As Calritro.View.Common.wsCustomer.wsCustomer
    Public oWsCommission As Calritro.View.Common.wsCommission.wsStaffCommission
    Public oWsReports As Calritro.View.Common.wsReports.wsReports
    Public oWsUtiltiy As Calritro.View.Common.wsUtility.wsUtility
    ''' <summary>
    ''' Created once by SetNetworkIntegrationService, whose URL comes from the AddressToSend value
    ''' of a server-side list rather than from oWS.Url.
    ''' </summary>
    Public oWsNetworkIntegration As Calritro.View.Common.wsNetworkIntegration.NetworkService
    ''' <summary>
    ''' API proxies. Each stays Nothing until SetAPIServiceURL is first called with its APIServices
    ''' value, which creates it with a URL under the APIV1/ folder next to wsMain.asmx.
    ''' </summary>
    Public oWsCustomerAPI As Calritro.View.Common.wsCustomerAPI.CustomerService
    Public oWsUtilityAPI As Calritro.View.Common.wsUtilityAPI.UtilityService
    Public oWsRepairOrderAPI As Calritro.View.Common.wsRepairOrderAPI.RepairOrderService
    Public oWsStockAPI As Calritro.View.Common.wsStockAPI.StockService
    Public oWsSaleServiceAPI As Calritro.View.Common.wsSaleServiceAPI.SaleService
    Public oWsPriceBookServiceAPI As Calritro.View.Common.wsPriceBookAPI.PriceBookService
    Public oWsExternalUtilityAPI As Calritro.View.Common.wsExternalUtilityServiceAPI.ExternalUtilityService
#End Region

#Region "System Wide User Interface Settings"

    ''' <summary>
    ''' Serial port used by DirectPrintRepairToken, which assigns a new instance on each call,
    ''' configures it through SetPortDetailsForRepairToken and closes and disposes it in its Finally
    ''' block.
    ''' </summary>
    Private oPort As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Base URL cached by CreateCommonUrl. CreateCommonUrl builds it only while it is blank, so
    ''' once set it is reused for every business-service proxy moved by later calls.
    ''' </summary>
    Public strCommonUrl As String = String.Empty

#End Region

#Region "WebServices"

    ''' <summary>
    ''' Each read builds a new Authentication object from the current cSession values, so a changed
    ''' login is used from the next read on; a caller that keeps the returned object keeps the
    ''' values it had when it was read.
    ''' </summary>
    Public ReadOnly Property ObjReferenceAuthentication() As Calritro.View.Common.wsReference.Authentication
        Get
            Dim ths As New Calritro.View.Common.wsReference.Authentication()
            ths.DealerCode = cSession.DealerCode
            ths.Password = cSession.Password
            ths.UserName = cSession.UserName
            Return ths
        End Get

    End Property

    ''' <summary>
    ''' Same values as ObjReferenceAuthentication, but typed for the wsCustomer proxy; each service
    ''' proxy has its own generated Authentication class, so one object cannot be passed to both.
    ''' </summary>
    Public ReadOnly Property ObjCustomerAuthentication() As Calritro.View.Common.wsCustomer.Authentication
        Get
            Dim ths As New Calritro.View.Common.wsCustomer.Authentication()
            ths.DealerCode = cSession.DealerCode
            ths.Password = cSession.Password
            ths.UserName = cSession.UserName
            Return ths
        End Get

    End Property

    ''' <summary>
    ''' Adds one communication-history row for a customer. The list call returns a DataSet whose
    ''' tblCustomerCommunicationHistory table supplies the columns; a new row is filled from the
    ''' arguments and added, and only GetChanges is sent back, so rows that came back from the list
    ''' call are not sent again.
    ''' </summary>
    Public Sub SaveEmailToCommunicationHistory(ByVal CusID As Integer, ByVal CommMediaTypeID As Integer, ByVal desc As String, ByVal media As Byte(), ByVal SenderAddress As String, ByVal createdDate As Date, ByVal createdEmployee As Integer, ByVal activityTypeID As Integer, ByVal contactID As Integer)
        Try
            ' CDate parses the 01/01/1800 literals with the current culture; because day and month
            ' are both 1, day-first and month-first cultures give the same date.
            Dim dsCusCommHistory As DataSet = oWS.CustomerCommunocationHistoryList(-1, 0, CommMediaTypeID, 0, 0, CDate("01/01/1800"), CDate("01/01/1800"), "", 0, cSession.DealerCode, cSession.LogedInEmployeeID)
            ' The row is added only when the list call returned the expected table; NewRow gives a
            ' detached row with that table's columns, and Rows.Add attaches it in the Added state
            ' that GetChanges picks up.
            If Not dsCusCommHistory Is Nothing AndAlso Not dsCusCommHistory.Tables("tblCustomerCommunicationHistory") Is Nothing Then
                Dim oRow As DataRow = dsCusCommHistory.Tables("tblCustomerCommunicationHistory").NewRow
                oRow("CustomerID") = CusID
                oRow("CommunicationMediaTypeID") = CommMediaTypeID
                oRow("Description") = desc
                oRow("Media") = media
                oRow("SenderAddress") = SenderAddress
                oRow("CreatedDate") = createdDate
                oRow("CreatedEmployeeID") = createdEmployee
                oRow("ActivityTypeID") = activityTypeID
                oRow("ContactID") = contactID
                dsCusCommHistory.Tables("tblCustomerCommunicationHistory").Rows.Add(oRow)
            End If
            ' GetChanges returns only rows added or changed since the DataSet was loaded, here the
            ' one new row; when no row was added it has no changes to return.
            If dsCusCommHistory IsNot Nothing Then oWS.SaveCommunicationHistory(dsCusCommHistory.GetChanges, cSession.DealerCode)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Network Integration"

    ''' <summary>
    ''' Credentials for the network integration service come from row 0 of tblEBusinessProcess
    ''' returned by EBusinessProcessList(11, dealer) rather than from the logged-in user; only the
    ''' dealer code is taken from the session. The table needs at least one row, because Rows(0) is
    ''' read directly.
    ''' </summary>
    Public ReadOnly Property ObjServiceNetworkIntegrationAuthentication() As Calritro.View.Common.wsNetworkIntegration.Authentication
        Get
            Dim oDSIntegration As DataSet
            Dim ths As New Calritro.View.Common.wsNetworkIntegration.Authentication()
            ' A service call runs on every read of this property, so read it once and keep the
            ' result when it is needed several times in a row.
            oDSIntegration = oWS.EBusinessProcessList(11, cSession.DealerCode)
            ' ToString turns a DBNull LoginID or Password into an empty string instead of failing.
            ths.UserName = oDSIntegration.Tables("tblEBusinessProcess").Rows(0)("LoginID").ToString()
            ths.Password = oDSIntegration.Tables("tblEBusinessProcess").Rows(0)("Password").ToString()
            ths.DealerCode = cSession.DealerCode
            Return ths
        End Get

    End Property

    ''' <summary>
    ''' Unlike ObjServiceNetworkIntegrationAuthentication, all three values, the dealer code
    ''' included, come from row 0 of tblNetworkIntegDetail; the untyped row values are converted to
    ''' the property types on assignment, and a service call runs on each read.
    ''' </summary>
    Public ReadOnly Property ObjNetworkIntegrationAuthentication() As Calritro.View.Common.wsNetworkIntegration.Authentication
        Get
            Dim oDSNetworkDetails As DataSet
            Dim ths As New Calritro.View.Common.wsNetworkIntegration.Authentication()
            oDSNetworkDetails = oWS.GetNetworkIntegratePassword(1, cSession.DealerCode)
            ths.UserName = oDSNetworkDetails.Tables("tblNetworkIntegDetail").Rows(0)("UserName")
            ths.Password = oDSNetworkDetails.Tables("tblNetworkIntegDetail").Rows(0)("Password")
            ths.DealerCode = oDSNetworkDetails.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")
            Return ths
        End Get
    End Property


#End Region

#Region "Utility Web Service Common URL"

    ''' <summary>
    ''' Credentials for the wsUtility proxy, rebuilt from cSession on every read like the other
    ''' Authentication properties in this module.
    ''' </summary>
    Public ReadOnly Property ObjUtilityAuthentication() As Calritro.View.Common.wsUtility.Authentication
        Get
            Dim ths As New Calritro.View.Common.wsUtility.Authentication()
            ths.DealerCode = cSession.DealerCode
            ths.Password = cSession.Password
            ths.UserName = cSession.UserName
            Return ths
        End Get
    End Property

#End Region

#Region "CustomerAPI Service"

    ''' <summary>
    ''' Credentials for the UtilityService API proxy; GetReferenceDataFromAPI passes this property
    ''' straight into its service call, so it is rebuilt from cSession for each request.
    ''' </summary>
    Public ReadOnly Property Auth_wsUtilityAPI() As Calritro.View.Common.wsUtilityAPI.Authentication
        Get
            Dim ths As New Calritro.View.Common.wsUtilityAPI.Authentication()
            ths.DealerCode = cSession.DealerCode
            ths.Password = cSession.Password
            ths.UserName = cSession.UserName
            Return ths
        End Get
    End Property

#End Region

#Region "Set URL"

    ''' <summary>
    ''' Creates the API proxy named by apiName the first time it is requested and leaves it
    ''' untouched afterwards, so a later change to oWS.Url or oWS.Timeout does not reach proxies
    ''' already built. Each URL is GetAPIURL() followed by the service's .asmx file name, and an
    ''' APIServices value with no branch here does nothing.
    ''' </summary>
    Public Sub SetAPIServiceURL(ByVal apiName As APIServices)
        If apiName = APIServices.CUSTOMER Then
            If (oWsCustomerAPI Is Nothing) Then
                oWsCustomerAPI = New wsCustomerAPI.CustomerService
                oWsCustomerAPI.Url = GetAPIURL() & "CustomerService.asmx"
                ' Timeout and decompression follow the main proxy so that calls through this proxy
                ' behave like calls through oWS; oWS must already exist here.
                oWsCustomerAPI.Timeout = oWS.Timeout
                oWsCustomerAPI.EnableDecompression = oWS.EnableDecompression
            End If
        ElseIf apiName = APIServices.UTILITY Then
            If (oWsUtilityAPI Is Nothing) Then
                oWsUtilityAPI = New wsUtilityAPI.UtilityService
                oWsUtilityAPI.Url = GetAPIURL() & "UtilityService.asmx"
                oWsUtilityAPI.Timeout = oWS.Timeout
                oWsUtilityAPI.EnableDecompression = oWS.EnableDecompression
            End If
        ElseIf apiName = APIServices.REPAIRORDER Then
            If (oWsRepairOrderAPI Is Nothing) Then
                oWsRepairOrderAPI = New wsRepairOrderAPI.RepairOrderService
                oWsRepairOrderAPI.Url = GetAPIURL() & "RepairOrderService.asmx"
                oWsRepairOrderAPI.Timeout = oWS.Timeout
                oWsRepairOrderAPI.EnableDecompression = oWS.EnableDecompression
            End If
        ElseIf apiName = APIServices.STOCK Then
            If (oWsStockAPI Is Nothing) Then
                oWsStockAPI = New wsStockAPI.StockService
                oWsStockAPI.Url = GetAPIURL() & "StockService.asmx"
                oWsStockAPI.Timeout = oWS.Timeout
                oWsStockAPI.EnableDecompression = oWS.EnableDecompression
            End If
        ElseIf apiName = APIServices.SALE Then
            If (oWsSaleServiceAPI Is Nothing) Then
                oWsSaleServiceAPI = New wsSaleServiceAPI.SaleService
                oWsSaleServiceAPI.Url = GetAPIURL() & "SaleService.asmx"
                oWsSaleServiceAPI.Timeout = oWS.Timeout
                oWsSaleServiceAPI.EnableDecompression = oWS.EnableDecompression
            End If
        ElseIf apiName = APIServices.PRICEBOOK Then
            If (oWsPriceBookServiceAPI Is Nothing) Then
                oWsPriceBookServiceAPI = New wsPriceBookAPI.PriceBookService
                oWsPriceBookServiceAPI.Url = GetAPIURL() & "PriceBookService.asmx"
                oWsPriceBookServiceAPI.Timeout = oWS.Timeout
                oWsPriceBookServiceAPI.EnableDecompression = oWS.EnableDecompression
            End If
        ElseIf apiName = APIServices.EXTERNALUTILITY Then
            If (oWsExternalUtilityAPI Is Nothing) Then
                oWsExternalUtilityAPI = New wsExternalUtilityServiceAPI.ExternalUtilityService
                oWsExternalUtilityAPI.Url = GetAPIURL() & "ExternalUtilityService.asmx"
                oWsExternalUtilityAPI.Timeout = oWS.Timeout
                oWsExternalUtilityAPI.EnableDecompression = oWS.EnableDecompression
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lower-cases the whole main URL and replaces wsmain.asmx with APIV1/. Because the match runs
    ''' on the lower-cased text, any casing of wsMain.asmx is found; when the name is absent the URL
    ''' comes back lower-cased but otherwise unchanged, and SetAPIServiceURL appends the file name
    ''' directly to it.
    ''' </summary>
    Private Function GetAPIURL() As String
        Dim url As String = oWS.Url
        Dim upperurl As String = url.ToLower()
        Dim apiurl As String = upperurl.Replace("wsmain.asmx", "APIV1/")
        Return apiurl
    End Function

    Private Function GetCommonAPIURL() As String

        Dim arrUrlParts As String()
        Dim sbCommonUrl As StringBuilder = New StringBuilder()
        Dim url As String = oWS.Url
        ' The double slash after the scheme produces an empty part, which the loop below skips and
        ' then replaces by appending // after part 0.
        arrUrlParts = url.Split("/")

        ' Length > 3 already implies Length > 0; at least scheme, the empty part, host and one
        ' more part are required before anything is built.
        If arrUrlParts.Length > 0 And arrUrlParts.Length > 3 Then
            For i = 0 To arrUrlParts.Length - 3

                If arrUrlParts(i).Trim <> "" Then
                    sbCommonUrl.Append(arrUrlParts(i))
                    ' Part 0 is the scheme, such as http:, and the empty part after it is skipped,
                    ' so // is appended here to restore the separator; every later non-empty part
                    ' gets a single /.
                    If i = 0 Then
                        sbCommonUrl.Append("//")
                    Else
                        sbCommonUrl.Append("/")
                    End If
                End If
            Next
            sbCommonUrl.Append("CalritroAPI/")
        End If
        Return sbCommonUrl.ToString

    End Function
    ''' <summary>
    ''' Creates the five business proxies that are still Nothing and then sets each URL through
    ''' SetUrl. Unlike SetAPIServiceURL, the URLs are assigned again on every call, so calling this
    ''' after oWS.Url changes moves the existing proxies to the new server.
    ''' </summary>
    Public Sub SetBusinessServiceURL(ByVal componentID As Integer)

        ' Existing proxy instances are kept with whatever settings they already carry; only
        ' missing ones are created, and all of them get their URL refreshed below.
        If oWsReference Is Nothing Then
            oWsReference = New wsReference.wsReference
        End If

        If oWsCustomer Is Nothing Then
            oWsCustomer = New wsCustomer.wsCustomer
        End If

        If oWsReports Is Nothing Then
            oWsReports = New wsReports.wsReports
        End If

        If oWsCommission Is Nothing Then
            oWsCommission = New wsCommission.wsStaffCommission
        End If

        If oWsUtiltiy Is Nothing Then
            oWsUtiltiy = New wsUtility.wsUtility
        End If

        ' SetUrl reads the proxies created above, so these calls must come after the creation
        ' steps; SetUrl catches its own exceptions, so a failure leaves that proxy's URL as it was
        ' without any error reaching the caller.
        SetUrl(BusinessServices.REFERENCES)
        SetUrl(BusinessServices.CUSTOMER)
        SetUrl(BusinessServices.REPORTS)
        SetUrl(BusinessServices.STOCK)
        SetUrl(BusinessServices.STAFF_COMMISSION)
        SetUrl(BusinessServices.UTILITY)

    End Sub

#End Region

#Region "Network Integration"

    ''' <summary>
    ''' Creates the network proxy once; its URL is the AddressToSend value from row 0 of
    ''' tblEBusinessProcess, the same list that ObjServiceNetworkIntegrationAuthentication reads for
    ''' credentials. Later calls do not reload the address, even if the server value has changed.
    ''' </summary>
    Public Sub SetNetworkIntegrationService()
        If oWsNetworkIntegration Is Nothing Then
            oWsNetworkIntegration = New wsNetworkIntegration.NetworkService
            Dim oDSIntegration As DataSet
            Dim strAddressToSend As String
            oDSIntegration = oWS.EBusinessProcessList(11, cSession.DealerCode)
            strAddressToSend = oDSIntegration.Tables("tblEBusinessProcess").Rows(0)("AddressToSend").ToString()
            oWsNetworkIntegration.Url = strAddressToSend
        End If
    End Sub

    Public Sub GetNetworkIntegrationServiceUser()
    End Sub

#End Region

    Private Sub SetUrl(ByVal service As BusinessServices)
        Dim url As String

        Try
            'Get URL
            url = oWS.Url.ToLower.Replace("wsmain.asmx", "BusinessService/")

            ' The replacement ran on the lower-cased URL, so scheme, host and path before
            ' BusinessService/ all come out lower-cased.
            Select Case service
                Case BusinessServices.REFERENCES
                    oWsReference.Url = url & "wsReference.asmx"
                Case BusinessServices.CUSTOMER
                    oWsCustomer.Url = url & "wsCustomer.asmx"
                Case BusinessServices.STAFF_COMMISSION
                    oWsCommission.Url = url & "wsStaffCommission.asmx"
                Case BusinessServices.REPORTS
                    oWsReports.Url = url & "wsReports.asmx"
                Case BusinessServices.UTILITY
                    oWsUtiltiy.Url = url & "wsUtility.asmx"
            End Select

        Catch ex As Exception

        End Try

    End Sub

#Region "Common URL"

    ''' <summary>
    ''' Moves one business proxy onto a common server. The base is built once into strCommonUrl from
    ''' the scheme and host parts of oWS.Url plus the part returned by oWS.GetBusinessURLPart, and
    ''' the proxy keeps only the file name of its current URL, which GetMainUrlPart extracts. The
    ''' base is built only while strCommonUrl is blank and oWS.Url contains wsmain.asmx in any
    ''' casing.
    ''' </summary>
    Private Sub CreateCommonUrl(ByVal service As BusinessServices)
        Dim url As String
        Dim localurl As String
        Dim arrUrlParts As String()
        Dim sbCommonUrl As StringBuilder

        'Build common url if target server is different from main URL
        If strCommonUrl.Trim = "" And oWS.Url <> "" And oWS.Url.ToUpper.Contains("WSMAIN.ASMX") Then

            url = oWS.Url
            sbCommonUrl = New StringBuilder
            arrUrlParts = url.Split("/")

            ' Needs more than three parts, as in GetCommonAPIURL; the loop then keeps all parts
            ' except the last two.
            If arrUrlParts.Length > 0 And arrUrlParts.Length > 3 Then
                For i = 0 To arrUrlParts.Length - 3

                    If arrUrlParts(i).Trim <> "" Then
                        sbCommonUrl.Append(arrUrlParts(i))
                        If i = 0 Then
                            sbCommonUrl.Append("//")
                        Else
                            sbCommonUrl.Append("/")
                        End If
                    End If
                Next


                localurl = oWS.GetBusinessURLPart()
                sbCommonUrl.Append(localurl & "/")
                strCommonUrl = sbCommonUrl.ToString
            End If
        End If

        Select Case service
            'Set remaining part of the url
            Case BusinessServices.CUSTOMER
                oWsCustomer.Url = String.Format("{0}{1}", strCommonUrl, GetMainUrlPart(oWsCustomer.Url))

            Case BusinessServices.REFERENCES
                oWsReference.Url = String.Format("{0}{1}", strCommonUrl, GetMainUrlPart(oWsReference.Url))

            Case BusinessServices.STAFF_COMMISSION
                oWsCommission.Url = String.Format("{0}{1}", strCommonUrl, GetMainUrlPart(oWsCommission.Url))

            Case BusinessServices.REPORTS
                oWsReports.Url = String.Format("{0}{1}", strCommonUrl, GetMainUrlPart(oWsReports.Url))

            Case BusinessServices.UTILITY
                oWsUtiltiy.Url = String.Format("{0}{1}", strCommonUrl, GetMainUrlPart(oWsUtiltiy.Url))

        End Select
    End Sub

    Private Function GetMainUrlPart(ByVal strMainUrl As String) As String

        Dim arrUrlParts As String()
        Dim sbOldCommonUrl As StringBuilder = New StringBuilder()

        Try
            ' Empty parts are skipped while rebuilding, so the prefix matches the input only when
            ' its only doubled slash is the one after the scheme.
            arrUrlParts = strMainUrl.Split("/")

            If arrUrlParts.Length > 0 And arrUrlParts.Length > 3 Then
                For i = 0 To arrUrlParts.Length - 2

                    If arrUrlParts(i).Trim <> "" Then
                        sbOldCommonUrl.Append(arrUrlParts(i))
                        If i = 0 Then
                            sbOldCommonUrl.Append("//")
                        Else
                            sbOldCommonUrl.Append("/")
                        End If
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

        Return strMainUrl.Replace(sbOldCommonUrl.ToString, "")

    End Function

#End Region

    'Encode password before sending it to server

    Public Function EncodePassword(ByVal originalPassword As String) As String
        ' Hashes the ASCII bytes of the password with MD5 and returns the 16-byte digest as 32
        ' upper-case hexadecimal characters; for example, abc gives
        ' 900150983CD24FB0D6963F7D28E17F72. Any exception is passed on to the caller.
        Dim sb As StringBuilder = New StringBuilder()
        Dim encodedBytes As Byte()

        Try
            'Create MD5 encoder
            Dim md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()

            'Convert original password to bytes
            Dim originalBytes As Byte() = ASCIIEncoding.ASCII.GetBytes(originalPassword)

            'Encode password
            encodedBytes = md5.ComputeHash(originalBytes)

            'Convert encoded bytes to string
            For i = 0 To encodedBytes.Length - 1
                ' X2 writes each byte as two upper-case hexadecimal digits with a leading zero, so
                ' byte 10 becomes 0A and the result is always twice as long as the digest.
                sb.Append(encodedBytes(i).ToString("X2"))
            Next
        Catch ex As Exception
            Throw ex
        End Try

        Return sb.ToString
    End Function

    ''' <summary>
    ''' Treats Nothing, DBNull and any value whose ToString is empty as empty, and also returns True
    ''' when ToString throws; a string of spaces is not empty.
    ''' </summary>
    Public Function IsNullOrEmpty(ByVal obj As Object) As Boolean
        Try
            If obj Is Nothing OrElse obj Is DBNull.Value Then
                Return True
            ElseIf obj.ToString() = "" Then
                Return True
            End If
        Catch
            Return True
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Loads &lt;assemblyName&gt;.dll with Assembly.LoadFrom, resolved against the current
    ''' directory when the name has no path, and creates the type
    ''' &lt;assemblyName&gt;.&lt;formName&gt; through its public parameterless constructor. The
    ''' form's full type name must therefore start with the assembly name; when the type is not
    ''' found GetType returns Nothing and CreateInstance throws.
    ''' </summary>
    Public Function GetFormFromAssembly(ByVal assemblyName As String, ByVal formName As String) As Object

        Try
            Dim assembly As System.Reflection.Assembly = Nothing
            Dim typeInfo As Type = Nothing
            Dim formInstance As Object = Nothing
            ' LoadFrom returns the already loaded assembly when the same file is loaded again, so
            ' repeated calls do not load a second copy.
            assembly = System.Reflection.Assembly.LoadFrom(assemblyName + ".dll")

            'Just say it is a form
            typeInfo = assembly.GetType(assemblyName + "." + formName)

            formInstance = Activator.CreateInstance(typeInfo)
            Return formInstance
        Catch ex1 As Exception
            Throw ex1
        End Try

    End Function

#Region "GetReferenceData"

    ''' <summary>
    ''' Fills the session cache cSession.ReferenceData, keyed by data type, for the requested types.
    ''' Only types missing from the cache are sent to the reference service, in one call, and the
    ''' returned rows are grouped under their own DataType. A requested type for which the service
    ''' returns no rows gets no key, so it is requested again on every later call.
    ''' </summary>
    Public Sub GetReferenceData(ByVal referenceDataType() As wsReference.ReferenceDataType)
        Dim lstDTUnretrieved As List(Of wsReference.ReferenceDataType) 'Unretrieved reference data list
        Dim eachDT As wsReference.ReferenceDataType
        Dim objOut As wsReference.BusinessObjectOutOfReferenceData

        Try

            ' The dictionary lives in the session, so it is created on first use and shared by
            ' every later call, including GetReferenceData calls from other screens.
            If cSession.ReferenceData Is Nothing Then cSession.ReferenceData = New Dictionary(Of Integer, List(Of wsReference.ReferenceData))

            lstDTUnretrieved = New List(Of wsReference.ReferenceDataType)

            'Collect reference that are not retrieved yet
            For Each eachDT In referenceDataType
                ' A type listed twice in the argument and not cached is added twice, so it appears
                ' twice in the request.
                If Not cSession.ReferenceData.ContainsKey(eachDT) Then
                    lstDTUnretrieved.Add(eachDT)
                End If
            Next

            'If there are reference data type to be retrived then do it.
            If lstDTUnretrieved.Count > 0 Then
                ' Makes sure oWsReference exists and points at the current server before the call
                ' below uses it.
                SetBusinessServiceURL(1)
                objOut = oWsReference.GetReferenceData(lstDTUnretrieved.ToArray(), ObjReferenceAuthentication)

                If Not objOut Is Nothing Then
                    ' Rows are grouped by each row's own DataType, not by the requested list, so a
                    ' type returned without being asked for is cached as well.
                    For Each eachR As wsReference.ReferenceData In objOut.BusinessObjectList
                        If Not cSession.ReferenceData.ContainsKey(eachR.DataType) Then
                            cSession.ReferenceData.Add(eachR.DataType, New List(Of wsReference.ReferenceData))
                        End If
                        cSession.ReferenceData(eachR.DataType).Add(eachR)
                    Next

                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Printing Functions"

    ''' <summary>
    ''' Prints or exports a customizable report of report type 1. The document type, 1 for a Word
    ''' .docx and 2 for an OpenOffice .odt, comes from the cached site channel row for the template
    ''' or else from the server; the template is downloaded once into %TEMP%\&lt;employee id&gt;,
    ''' reused afterwards, and filled by MSWordPrint or OpenOfficePrint. It returns False only when
    ''' no report printer is set.
    ''' </summary>
    Public Function PrintCustomizableReport(ByVal dsReportData As DataSet, ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal ChannelID As Integer, Optional ByVal iNumberOfCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "", Optional ByVal bExport As Boolean = False) As Boolean
        Dim iDocType As Integer
        Dim TempFolderName As String, TempFileName As String
        Dim drTemplate As DataRow()
        Dim ds As DataSet
        Try

            ' The printer check runs before anything else, so a missing report printer stops the
            ' call with a message even when only a PDF or export is wanted.
            If cSession.ReportPrinter Is Nothing OrElse cSession.ReportPrinter = "" Then
                MessageBox.Show("Report printer is not set. Printing Failed.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            iDocType = 0
            ' Site channel rows are searched by template ID only; a DBNull document type counts as
            ' 0 and sends the lookup to the server below.
            If Not cSession.dsSiteChannels Is Nothing AndAlso cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Rows.Count > 0 Then
                drTemplate = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Select("CustomizableReportTemplateID =" & CustomizableReportTemplateID)
                If drTemplate.Length > 0 Then
                    iDocType = IIf(IsDBNull(drTemplate(0)("CustomizableReportDocTypeID")), 0, drTemplate(0)("CustomizableReportDocTypeID"))
                End If
            End If
            If iDocType = 0 Then
                ' A server lookup that returns no rows leaves the document type at 0, in which
                ' case neither printer routine is called further down.
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    iDocType = ds.Tables(0).Rows(0)("CustomizableReportDocTypeID")
                End If
            End If

            ' Each logged-in employee has a separate temp folder, so cached template files of
            ' different users on one machine are kept apart.
            TempFolderName = System.IO.Path.Combine(System.IO.Path.GetTempPath, cSession.LogedInEmployeeID)
            If Not System.IO.Directory.Exists(TempFolderName) Then
                System.IO.Directory.CreateDirectory(TempFolderName)
            End If
            TempFileName = ""

            ' A file name is formed only for report type 1. Example: template 12, site 3, channel
            ' 0 and document type 2 give 12$3$0.odt; for other report or document types the name
            ' stays empty.
            If CustomizableReportTypeID = 1 Then
                If iDocType = 1 Then
                    ' The site ID is read from row 0 of tblSite in cSession.LoggedInSite, which
                    ' must therefore hold a row.
                    TempFileName = CustomizableReportTemplateID & "$" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "$" & ChannelID & ".docx"

                ElseIf iDocType = 2 Then
                    TempFileName = CustomizableReportTemplateID & "$" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "$" & ChannelID & ".odt"

                End If
            End If

            ' A template already on disk is not downloaded again, so a template changed on the
            ' server is used only after the cached file has been removed.
            If Not System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        System.IO.File.WriteAllBytes(System.IO.Path.Combine(TempFolderName, TempFileName), CType(ds.Tables(0).Rows(0).Item("CustomizableReportDocument"), Byte()))
                    End If
                End If
            End If


            ' Document types other than 1 and 2, or a template that was not written, skip printing
            ' and still reach Return True.
            If System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If iDocType = 1 Then
                    MSWordPrint(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, 0, bExport)
                ElseIf iDocType = 2 Then
                    OpenOfficePrint(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, bExport)
                End If
            End If
            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same flow as PrintCustomizableReport for report type 4, but it first adds FromDate, ToDate,
    ''' AccountCode, CustomerName, TotalCredit and TotalDebit columns to tblMain of the caller's
    ''' DataSet and writes the same values into every row so the template can show them. The columns
    ''' are added to the caller's DataSet, so passing the same DataSet a second time makes
    ''' Columns.Add throw a duplicate-name error.
    ''' </summary>
    Public Function PrintCustomizableReportForAccountStatement(ByVal dsReportData As DataSet, ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal ChannelID As Integer, Optional ByVal iNumberOfCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "", Optional ByVal FromDate As Date = Nothing, Optional ByVal ToDate As Date = Nothing, Optional ByVal AccountCode As String = "", Optional ByVal CustomerName As String = "") As Boolean
        Dim dsTemplate As DataSet
        Dim iDocType As Integer
        Dim TempFolderName As String, TempFileName As String
        Try

            If cSession.ReportPrinter Is Nothing OrElse cSession.ReportPrinter = "" Then
                MessageBox.Show("Report printer is not set. Printing Failed.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            Dim totCredit, totDebit As Decimal
            If dsReportData IsNot Nothing And dsReportData.Tables.Count > 0 Then
                dsReportData.Tables("tblMain").Columns.Add("FromDate", Type.GetType("System.DateTime"))
                dsReportData.Tables("tblMain").Columns.Add("ToDate", Type.GetType("System.DateTime"))
                dsReportData.Tables("tblMain").Columns.Add("AccountCode", Type.GetType("System.String"))
                dsReportData.Tables("tblMain").Columns.Add("CustomerName", Type.GetType("System.String"))
                dsReportData.Tables("tblMain").Columns.Add("TotalCredit", Type.GetType("System.String"))
                dsReportData.Tables("tblMain").Columns.Add("TotalDebit", Type.GetType("System.String"))

            End If
            totCredit = 0
            totDebit = 0
            Dim objSum As Object
            ' Totals are summed only when the column exists; otherwise they stay 0 and print as
            ' the session currency symbol followed by 0.
            If dsReportData.Tables("tblMain").Columns.Contains("CreditAmount") = True Then
                ' Compute returns DBNull when the table has no rows, which the check below turns
                ' into a total of 0.
                objSum = dsReportData.Tables("tblMain").Compute("sum(CreditAmount)", "")
                If Not IsDBNull(objSum) Then totCredit = objSum
            End If
            If dsReportData.Tables("tblMain").Columns.Contains("DebitAmount") = True Then
                objSum = dsReportData.Tables("tblMain").Compute("sum(DebitAmount)", "")
                If Not IsDBNull(objSum) Then totDebit = objSum
            End If
            ' Every row gets the same header values and totals, so a tag for any of them shows the
            ' same text whichever row the template reads.
            For Each dr As DataRow In dsReportData.Tables("tblMain").Rows
                dr.BeginEdit()
                dr("FromDate") = FromDate
                dr("ToDate") = ToDate
                dr("AccountCode") = AccountCode
                dr("CustomerName") = CustomerName
                ' Math.Round on Decimal rounds half to even, so a total of 100.245 prints as
                ' 100.24 and 100.255 as 100.26, prefixed by the session currency symbol rather
                ' than the CurrencySymbol argument.
                dr("TotalCredit") = cSession.CurrencySymbol & Math.Round(totCredit, 2)
                dr("TotalDebit") = cSession.CurrencySymbol & Math.Round(totDebit, 2)
                dr.EndEdit()
            Next
            ' AcceptChanges marks the filled rows unchanged, so these values are not treated as
            ' pending edits by a later GetChanges on this DataSet.
            dsReportData.Tables("tblMain").AcceptChanges()

            iDocType = 0
            ' Unlike PrintCustomizableReport, the document type here always comes from the server,
            ' and the same DataSet supplies the template bytes below, so only one template call is
            ' made.
            dsTemplate = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
            If dsTemplate IsNot Nothing AndAlso dsTemplate.Tables.Count > 0 AndAlso dsTemplate.Tables(0).Rows.Count > 0 Then
                iDocType = dsTemplate.Tables(0).Rows(0)("CustomizableReportDocTypeID")
            End If

            TempFolderName = System.IO.Path.Combine(System.IO.Path.GetTempPath, cSession.LogedInEmployeeID)
            If Not System.IO.Directory.Exists(TempFolderName) Then
                System.IO.Directory.CreateDirectory(TempFolderName)
            End If
            TempFileName = ""


            ' File names are formed only for report type 4, in the same template$site$channel
            ' pattern.
            If CustomizableReportTypeID = 4 Then
                If iDocType = 1 Then
                    TempFileName = CustomizableReportTemplateID & "$" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "$" & ChannelID & ".docx"
                ElseIf iDocType = 2 Then
                    TempFileName = CustomizableReportTemplateID & "$" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "$" & ChannelID & ".odt"
                End If
            End If
            If Not System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If Not dsTemplate Is Nothing Then
                    If dsTemplate.Tables(0).Rows.Count > 0 Then
                        System.IO.File.WriteAllBytes(System.IO.Path.Combine(TempFolderName, TempFileName), CType(dsTemplate.Tables(0).Rows(0).Item("CustomizableReportDocument"), Byte()))
                    End If
                End If

            End If
            If System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If iDocType = 1 Then
                    MSWordPrint(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, 0, False)
                ElseIf iDocType = 2 Then
                    OpenOfficePrint(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, False)
                End If
            End If
            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Prints a repair token, report type 6 on channel 0, on the repair token printer. The template
    ''' is found in the cached site channels or, failing that, as the default type 6 template in the
    ''' server's full template list; a site channel row is then added for it so that later calls
    ''' find it in the cache. It returns False only when no repair token printer is set.
    ''' </summary>
    Public Function PrintCustomizableReportForRepairOrder(ByVal dsReportData As DataSet, Optional ByVal iNumberOfCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "") As Boolean

        Dim dsTemplate As DataSet
        Dim drTemplate As DataRow()
        Dim drOriginalTemplate As DataRow()
        Dim drSiteChannel As DataRow
        Dim CustomizableReportDocTypeID, CustomizableReportTemplateID, CustomizableReportTypeID As Integer
        Dim TempFolderName As String
        Dim TempFileName As String
        Try

            If cSession.RepairTokenPrinter Is Nothing OrElse cSession.RepairTokenPrinter = "" Then
                MessageBox.Show("Repair token printer is not set. Printing Failed.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' The filter looks for the channel 0 row of report type 6 in the cached site channels;
            ' the first match wins.
            drTemplate = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Select("ChannelID = " & 0 & "and CustomizableReportTypeID = " & 6)
            If drTemplate IsNot Nothing AndAlso Not drTemplate.Length = 0 Then
                CustomizableReportDocTypeID = drTemplate(0)("CustomizableReportDocTypeID")
                CustomizableReportTemplateID = drTemplate(0)("CustomizableReportTemplateID")
                CustomizableReportTypeID = 6
            Else
                ' Template ID 0 is passed to get the list from which the default type 6 template
                ' is chosen by the Select below.
                dsTemplate = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(0, cSession.DealerCode)
                If dsTemplate IsNot Nothing AndAlso dsTemplate.Tables.Count > 0 AndAlso dsTemplate.Tables(0).Rows.Count > 0 Then
                    drOriginalTemplate = dsTemplate.Tables("tblCustomizableReportTemplate").Select("CustomizableReportTypeID = 6 AND bDefault =1")
                    If drOriginalTemplate IsNot Nothing AndAlso Not drOriginalTemplate.Length = 0 Then
                        CustomizableReportDocTypeID = drOriginalTemplate(0)("CustomizableReportDocTypeID")
                        CustomizableReportTemplateID = drOriginalTemplate(0)("CustomizableReportTemplateID")
                        CustomizableReportTypeID = 6

                        drSiteChannel = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").NewRow()
                        drSiteChannel("CustomizableReportDocTypeID") = CustomizableReportDocTypeID
                        drSiteChannel("CustomizableReportTemplateID") = CustomizableReportTemplateID
                        drSiteChannel("CustomizableReportTypeID") = CustomizableReportTypeID
                        drSiteChannel("ChannelID") = 0
                        ' The new row stays in the session DataSet and is found by the filter
                        ' above on the next repair token print.
                        cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Rows.Add(drSiteChannel)
                    End If
                End If
            End If
            ' The folder name carries the report type, e.g. employee 7 gives %TEMP%\7_6, and the
            ' file name follows the pattern 12RepairTokenTemp3_6.odt for template 12 at site 3.
            TempFolderName = System.IO.Path.Combine(System.IO.Path.GetTempPath, cSession.LogedInEmployeeID & "_" & CustomizableReportTypeID)
            If Not System.IO.Directory.Exists(TempFolderName) Then
                System.IO.Directory.CreateDirectory(TempFolderName)
            End If
            TempFileName = ""
            If CustomizableReportDocTypeID = 1 Then
                TempFileName = CustomizableReportTemplateID & "RepairTokenTemp" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "_" & CustomizableReportTypeID & ".docx"
            ElseIf CustomizableReportDocTypeID = 2 Then
                TempFileName = CustomizableReportTemplateID & "RepairTokenTemp" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "_" & CustomizableReportTypeID & ".odt"
            End If
            ' As in the other print routines, a template file already on disk is reused without
            ' asking the server.
            If Not System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                dsTemplate = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If Not dsTemplate Is Nothing Then
                    If dsTemplate.Tables(0).Rows.Count > 0 Then
                        System.IO.File.WriteAllBytes(System.IO.Path.Combine(TempFolderName, TempFileName), CType(dsTemplate.Tables(0).Rows(0).Item("CustomizableReportDocument"), Byte()))
                    End If
                End If
            End If
            If System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If CustomizableReportDocTypeID = 1 Then
                    MSWordPrintForRepairToken(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath)
                ElseIf CustomizableReportDocTypeID = 2 Then
                    OpenOfficePrintForRepairToken(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath)
                End If
            End If

            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Despatch note version of PrintCustomizableReport: the same document-type lookup, temp-folder
    ''' caching and file naming, but a file name is formed only for report type 5 and the export
    ''' flag passed on is always False. It returns False only when no report printer is set.
    ''' </summary>
    Public Function PrintCustomizableReportForDespatchNote(ByVal dsReportData As DataSet, ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal ChannelID As Integer, Optional ByVal iNumberOfCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "") As Boolean
        Dim iDocType As Integer
        Dim TempFolderName As String, TempFileName As String
        Dim drTemplate As DataRow()
        Dim ds As DataSet
        Try

            If cSession.ReportPrinter Is Nothing OrElse cSession.ReportPrinter = "" Then
                MessageBox.Show("Report printer is not set. Printing Failed.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            iDocType = 0
            ' Document type comes from the cached site channel row when present, with DBNull
            ' counting as 0, and from the server otherwise.
            If Not cSession.dsSiteChannels Is Nothing AndAlso cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Rows.Count > 0 Then
                drTemplate = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Select("CustomizableReportTemplateID =" & CustomizableReportTemplateID)
                If drTemplate.Length > 0 Then
                    iDocType = IIf(IsDBNull(drTemplate(0)("CustomizableReportDocTypeID")), 0, drTemplate(0)("CustomizableReportDocTypeID"))
                End If
            End If
            If iDocType = 0 Then
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    iDocType = ds.Tables(0).Rows(0)("CustomizableReportDocTypeID")
                End If
            End If

            TempFolderName = System.IO.Path.Combine(System.IO.Path.GetTempPath, cSession.LogedInEmployeeID)
            If Not System.IO.Directory.Exists(TempFolderName) Then
                System.IO.Directory.CreateDirectory(TempFolderName)
            End If
            TempFileName = ""

            If CustomizableReportTypeID = 5 Then
                If iDocType = 1 Then
                    TempFileName = CustomizableReportTemplateID & "$" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "$" & ChannelID & ".docx"

                ElseIf iDocType = 2 Then
                    TempFileName = CustomizableReportTemplateID & "$" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "$" & ChannelID & ".odt"

                End If
            End If

            If Not System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If Not ds Is Nothing Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        System.IO.File.WriteAllBytes(System.IO.Path.Combine(TempFolderName, TempFileName), CType(ds.Tables(0).Rows(0).Item("CustomizableReportDocument"), Byte()))
                    End If
                End If
            End If


            If System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If iDocType = 1 Then
                    ' The report type is passed on to MSWordPrint here, while the other report
                    ' routines pass 0.
                    MSWordPrint(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, CustomizableReportTypeID, False)
                ElseIf iDocType = 2 Then
                    OpenOfficePrint(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, False)
                End If
            End If
            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function OpenOfficePrintForRepairToken(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "") As Boolean

        Dim templateEntry As ICSharpCode.SharpZipLib.Zip.ZipEntry = Nothing
        Dim reader As System.IO.StreamReader
        Dim dataFile As String
        Dim CustomTagList As List(Of String)
        Dim cData As String
        Dim strPrintData As String
        Dim dtdaterwd As Date
        Dim dtCulture As System.Globalization.DateTimeFormatInfo

        Dim decamount As Decimal
        Dim strItemValue As String
        Dim strValue As String
        Dim strSection As String
        Dim nRead As Integer

        Dim entryupdate As ICSharpCode.SharpZipLib.Zip.ZipEntry = Nothing
        Dim newentry As ICSharpCode.SharpZipLib.Zip.ZipEntry
        Dim msg As Byte()
        Dim NameOOPath As String

        Dim cDataWithoutSpecial As String
        Dim strRepeatingModifiedData As String
        Dim xmlDoc As System.Xml.XmlDocument
        Dim googleInvoiceTagList As List(Of String)
        Dim itemXmlNode As System.Xml.XmlNode
        Dim nsmgr As System.Xml.XmlNamespaceManager
        Dim matchCollection As System.Text.RegularExpressions.MatchCollection
        Dim match As System.Text.RegularExpressions.Match
        Dim nodeTables As System.Xml.XmlNodeList
        Dim dataRowIndex As Integer
        Dim tableName As String
        Dim documentFrag As System.Xml.XmlDocumentFragment
        Dim newTableXmlNode As System.Xml.XmlNode
        Dim selectedRow As System.Data.DataRow
        Dim modifiedXmlData As String
        Dim strItemRepeatingValue As String
        Dim modifiedValue As String
        Dim culture As System.Globalization.DateTimeFormatInfo
        Dim custommatchCollection As System.Text.RegularExpressions.MatchCollection
        Dim custommatch As System.Text.RegularExpressions.Match
        Dim ColumnFields As String()
        Dim itemStartTag As String
        Dim tagFormat As String
        Dim dt As Date
        Dim decValue As Decimal
        Dim NumValue As Decimal
        Dim itemData As String
        Dim NewInvoiceExportPath As String
        Dim createdDtTime As DateTime
        Dim copyBuffer() As Byte

        Dim OOExportPDFCosole As ExportToPdf
        Dim i As Integer
        Dim processPrint As System.Diagnostics.Process
        Dim OOPrintExe As String

        Try
            ' The OpenOffice path check runs before any branch, so an installation is required
            ' even when only a PDF is wanted.
            NameOOPath = GetOOInstallationPath()
            If NameOOPath = "" Then Throw New Exception("Open Office is not installed")

            dataFile = ""
            Using zipInput As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(TemplateFileName))
                ' InlineAssignHelper stores the next entry and returns it, so the loop advances
                ' and tests for the end of the archive in one expression; it stops at content.xml
                ' and leaves dataFile empty when that entry is absent.
                While Not (InlineAssignHelper(templateEntry, zipInput.GetNextEntry())) Is Nothing
                    If templateEntry.Name = "content.xml" Then
                        reader = New System.IO.StreamReader(zipInput, System.Text.Encoding.UTF8)
                        dataFile = reader.ReadToEnd()
                        Exit While
                    End If
                End While
            End Using

            ' Real @ characters are moved aside to ¥ first so they cannot be taken for the tag
            ' start marker introduced on the next line; they are restored just before the archive
            ' is written.
            cDataWithoutSpecial = dataFile.Replace("@", "¥")

            ' Inside content.xml a typed <Name|C> is stored as &lt;Name|C&gt;, so this turns it
            ' into @Name|C#, which the pattern @[^#]+# finds and which LoadXml still reads as
            ' plain text.
            strPrintData = cDataWithoutSpecial.Replace("&lt;", "@").Replace("&gt;", "#")

            xmlDoc = New System.Xml.XmlDocument()
            xmlDoc.PreserveWhitespace = True
            xmlDoc.LoadXml(strPrintData)

            nsmgr = New System.Xml.XmlNamespaceManager(xmlDoc.NameTable)
            nsmgr.AddNamespace("table", "urn:oasis:names:tc:opendocument:xmlns:table:1.0")
            ' googleInvoiceTagList is filled per template table in the loop below and holds the
            ' tags that are repeated per data row.
            googleInvoiceTagList = New List(Of String)
            'Find all tags been used in the template
            matchCollection = System.Text.RegularExpressions.Regex.Matches(strPrintData, "@[^#]+#")

            'coustmar tag list for Repeating Data
            CustomTagList = New List(Of String)
            ' googleInvoiceTagList is still empty here, so every tag in the document, repeated
            ' ones included, goes into CustomTagList; tags that the table pass has already
            ' replaced simply no longer match in the header pass.
            For Each match In matchCollection
                If Not googleInvoiceTagList.Contains(match.Value.ToString) Then
                    CustomTagList.Add(match.Value.ToString)
                End If

            Next

            Dim count As Integer = 0
            ' Tables(0) holds the header row; each further table feeds one template table. Data
            ' table 1 maps to the template table named Table, table 2 to Table1, table 3 to
            ' Table2, and so on; with only one data table the loop does not run.
            count = (dsReportData.Tables.Count - 1)
            '1 table in multiple pages
            For dataRowIndex = 1 To count
                tableName = "Table"
                If Not dataRowIndex = 1 Then
                    tableName = "Table" & dataRowIndex - 1
                End If

                ' Template table names must match exactly; a missing table gives no tags and no
                ' rows, so that data table is not shown.
                newTableXmlNode = xmlDoc.SelectSingleNode("//table:table[@table:name=""" & tableName & """]", nsmgr)
                nodeTables = xmlDoc.SelectNodes("//table:table[@table:name=""" & tableName & """]/table:table-row", nsmgr)

                ' The list is cleared for each data table, so it only holds the tags of the
                ' template table being filled.
                googleInvoiceTagList.Clear()
                'across multiple pages, add content
                If newTableXmlNode IsNot Nothing Then

                    ' InnerXml of the table still holds the @...# markers, so the tags of the
                    ' header row and the pattern row are collected together.
                    custommatchCollection = System.Text.RegularExpressions.Regex.Matches(newTableXmlNode.InnerXml, "@[^#]+#")
                    For Each custommatch In custommatchCollection
                        googleInvoiceTagList.Add(custommatch.Value.ToString)
                    Next

                End If
                If Not nodeTables Is Nothing Then
                    ' Row 0 of the template table is kept as it is and row 1 is the pattern copied
                    ' for each data row; rows after it are left untouched. A table with a single
                    ' row gets no repetition.
                    If nodeTables.Count > 1 Then
                        itemXmlNode = nodeTables(1)

                        strItemRepeatingValue = itemXmlNode.OuterXml.ToString()
                        strRepeatingModifiedData = ""
                        strItemValue = ""
                        ' For each data row the pattern row's XML is copied as text and every tag
                        ' of this template table is replaced, so tags not bound to a column of
                        ' this data table stay in the copy and are filled or blanked later.
                        For Each selectedRow In dsReportData.Tables(dataRowIndex).Rows
                            modifiedValue = strItemRepeatingValue
                            For Each itemStartTag In googleInvoiceTagList

                                itemData = itemStartTag.Replace("@", "").Replace("#", "")
                                tagFormat = ""

                                ' A tag may carry a format after |: D for a short date, C for
                                ' currency, N for a plain number; e.g. @Price|C# gives column
                                ' Price and format C. Only the first two parts are used.
                                ColumnFields = itemStartTag.Replace("@", "").Replace("#", "").Split("|")
                                If ColumnFields.Length > 1 Then
                                    itemData = ColumnFields(0)
                                    tagFormat = ColumnFields(1)
                                End If
                                ' Tags naming a column missing from this data table are skipped
                                ' here; the header pass can still fill them from Tables(0).
                                If dsReportData.Tables(dataRowIndex).Columns.Contains(itemData) Then

                                    strValue = selectedRow(itemData).ToString
                                    'Apply format defined in the tag, if any
                                    If tagFormat = "D" Then
                                        ' D re-formats any value Date.TryParse accepts into the
                                        ' current culture's short date pattern; values it cannot
                                        ' parse are printed unchanged.
                                        If Date.TryParse(strValue, dt) Then
                                            culture = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                                            strValue = dt.ToString(culture.ShortDatePattern)
                                        End If

                                    End If
                                    ' C rounds half to even to two places and prefixes the
                                    ' CurrencySymbol argument, or the session symbol when the
                                    ' argument is empty; e.g. 12.345 with £ prints £12.34.
                                    If tagFormat = "C" Then
                                        If Decimal.TryParse(strValue, decValue) Then
                                            If CurrencySymbol = "" Then
                                                strValue = cSession.CurrencySymbol & Math.Round(decValue, 2).ToString
                                            Else
                                                strValue = CurrencySymbol & Math.Round(decValue, 2).ToString
                                            End If

                                        End If

                                    End If
                                    ' N prints the decimal with G29, which drops trailing zeros,
                                    ' so 5.000 prints 5 and 2.50 prints 2.5.
                                    If tagFormat = "N" Then
                                        If Decimal.TryParse(strValue, NumValue) Then
                                            strValue = NumValue.ToString("G29")
                                        End If

                                    End If

                                    'Compose data replacing all spacial charaters from it
                                    strValue = strValue.Replace("&", "&amp;").Replace(">", "&gt;").Replace("<", "&lt;").Replace("'", "&apos;").Replace("""", "&quot;")
                                    ' The value was escaped just before this line, so characters
                                    ' such as & or < cannot break the XML fragment built from
                                    ' these rows.
                                    modifiedValue = modifiedValue.Replace(itemStartTag, strValue)
                                End If
                            Next itemStartTag
                            strRepeatingModifiedData += modifiedValue
                        Next selectedRow


                        ' The joined copies are parsed as one fragment that takes the place of the
                        ' pattern row, so together they must be well-formed XML.
                        documentFrag = xmlDoc.CreateDocumentFragment()
                        documentFrag.InnerXml = strRepeatingModifiedData
                        itemXmlNode.ParentNode.ReplaceChild(documentFrag, itemXmlNode)
                    End If
                End If
            Next dataRowIndex
            ' From here on the document is handled as text; tags outside repeated rows are filled
            ' from row 0 of Tables(0).
            modifiedXmlData = xmlDoc.OuterXml

            For Each cData In CustomTagList

                strSection = ""
                cDataWithoutSpecial = cData.Replace("@", "").Replace("#", "")
                ColumnFields = cDataWithoutSpecial.Split("|")
                If ColumnFields.Length > 1 Then
                    cDataWithoutSpecial = ColumnFields(0)
                    strSection = ColumnFields(1)
                End If
                ' A tag naming no column of Tables(0) is left for the blanking step below; when a
                ' tag does match, Rows(0) is read directly, so Tables(0) needs a row.
                If dsReportData.Tables(0).Columns.Contains(cDataWithoutSpecial) Then

                    strValue = dsReportData.Tables(0).Rows(0)(cDataWithoutSpecial).ToString

                    'Apply format defined in the tag, if any
                    If strSection = "D" Then
                        If Date.TryParse(strValue, dtdaterwd) Then
                            dtCulture = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                            strValue = dtdaterwd.ToString(dtCulture.ShortDatePattern)
                        End If
                    End If

                    If strSection = "C" Then
                        If Decimal.TryParse(strValue, decamount) Then
                            ' In the header pass the C format always uses the session currency
                            ' symbol, not the CurrencySymbol argument used for repeated rows.
                            strValue = cSession.CurrencySymbol & Math.Round(decamount, 2).ToString
                        End If
                    End If
                    If strSection = "N" Then
                        If Decimal.TryParse(strValue, NumValue) Then
                            strValue = NumValue.ToString("G29")
                        End If

                    End If

                    ' & is escaped first so the &gt; and &lt; produced next are not escaped again;
                    ' e.g. A<B & C becomes A&lt;B &amp; C.
                    strValue = strValue.Replace("&", "&amp;").Replace(">", "&gt;").Replace("<", "&lt;").Replace("'", "&apos;").Replace("""", "&quot;")
                    modifiedXmlData = modifiedXmlData.Replace(cData, strValue)
                End If
            Next

            ' Buffer for copying the unchanged archive entries in 4096-byte chunks.
            copyBuffer = New Byte(4095) {}


            ' One time stamp is used for every entry in the new archive.
            createdDtTime = Date.Now

            ' Any tag still present, whether unknown or in a table with no data, becomes a single
            ' space so that no @...# marker reaches the printout.
            matchCollection = System.Text.RegularExpressions.Regex.Matches(modifiedXmlData, "@[^#]+#")
            For Each match In matchCollection
                modifiedXmlData = modifiedXmlData.Replace(match.Value.ToString, " ")
            Next

            ' Puts back the @ characters hidden at the start, now that no more tag matching takes
            ' place.
            modifiedXmlData = modifiedXmlData.Replace("¥", "@")

            ' The filled document always goes to INV.odt in the template's folder, replacing any
            ' earlier one, and is deleted at the end.
            NewInvoiceExportPath = Path.Combine(Path.GetDirectoryName(TemplateFileName), "INV.odt")

            Using docstrm As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(TemplateFileName))
                Using zstrmupdate As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(System.IO.File.Create(NewInvoiceExportPath))
                    ' Entries are copied to the new archive in their original order under new
                    ' entries with the same names; only content.xml gets the filled XML, and the
                    ' others are copied through the buffer.
                    While Not (InlineAssignHelper(entryupdate, docstrm.GetNextEntry())) Is Nothing
                        newentry = New ICSharpCode.SharpZipLib.Zip.ZipEntry(entryupdate.Name)
                        newentry.DateTime = createdDtTime
                        zstrmupdate.PutNextEntry(newentry)

                        If entryupdate.Name = "content.xml" Then

                            ' set data to template file

                            msg = System.Text.Encoding.UTF8.GetBytes(modifiedXmlData) ' return arraye of bytes
                            zstrmupdate.Write(msg, 0, msg.Length)
                        Else


                            Do While (InlineAssignHelper(nRead, docstrm.Read(copyBuffer, 0, copyBuffer.Length))) > 0

                                zstrmupdate.Write(copyBuffer, 0, nRead)
                            Loop
                        End If


                    End While
                    ' Finish writes the zip central directory, which must be present before
                    ' OpenOffice can open the archive; Using then closes both streams.
                    zstrmupdate.Finish()
                End Using

            End Using

            ' Printing path: copies default to the value of system setting 1023 when none are
            ' given, and to 1 when that setting is missing or 0.
            If bPDFGenerate = False Then
                If iNumberofCopies = 0 Then
                    If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=1023").Length > 0 Then
                        iNumberofCopies = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=1023")(0)("Value")
                    Else
                        iNumberofCopies = 1
                    End If

                    If iNumberofCopies = 0 Then
                        iNumberofCopies = 1
                    End If

                End If

                ' soffice is started once per copy with -pt, the printer and the file, and each
                ' run is awaited, so copies print one after another and INV.odt is not deleted
                ' while still in use.
                For i = 1 To iNumberofCopies

                    OOPrintExe = Path.Combine(NameOOPath, "program\soffice.exe")
                    processPrint = New System.Diagnostics.Process()
                    processPrint.StartInfo.FileName = OOPrintExe
                    processPrint.StartInfo.WorkingDirectory = Path.GetDirectoryName(OOPrintExe)
                    ' Printer and file names are wrapped in quotes so names with spaces reach
                    ' soffice as single arguments.
                    processPrint.StartInfo.Arguments = "-writer -pt """ & cSession.RepairTokenPrinter & """ """ & NewInvoiceExportPath & """"
                    processPrint.Start()
                    processPrint.WaitForExit()
                    processPrint.Dispose()

                Next
            Else

                ' The PDF takes the INV.odt path with .pdf, e.g. %TEMP%\7_6\INV.pdf, is handed
                ' back through the ByRef PDFFilePath, and is not removed with INV.odt.
                PDFFilePath = NewInvoiceExportPath.Replace(".odt", ".pdf")
                OOExportPDFCosole = New ExportToPdf
                OOExportPDFCosole.ConvertToPdf(NewInvoiceExportPath, PDFFilePath)


            End If

            ' Only the intermediate INV.odt is deleted; the cached template stays for the next
            ' print.
            System.IO.File.Delete(NewInvoiceExportPath)

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same template filling as OpenOfficePrintForRepairToken, without the N format. It uses system
    ''' setting 6 for the default copies and the report printer, and with bExport converts to the
    ''' PDFFilePath given by the caller after deleting any file already there.
    ''' </summary>
    Private Function OpenOfficePrint(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "", Optional ByVal bExport As Boolean = False) As Boolean

        Dim templateEntry As ICSharpCode.SharpZipLib.Zip.ZipEntry = Nothing
        Dim reader As System.IO.StreamReader
        Dim dataFile As String
        Dim CustomTagList As List(Of String)
        Dim cData As String
        Dim strPrintData As String
        Dim dtdaterwd As Date
        Dim dtCulture As System.Globalization.DateTimeFormatInfo

        Dim decamount As Decimal
        Dim strItemValue As String
        Dim strValue As String
        Dim strSection As String
        Dim nRead As Integer

        Dim entryupdate As ICSharpCode.SharpZipLib.Zip.ZipEntry = Nothing
        Dim newentry As ICSharpCode.SharpZipLib.Zip.ZipEntry
        Dim msg As Byte()
        Dim NameOOPath As String

        Dim cDataWithoutSpecial As String
        Dim strRepeatingModifiedData As String
        Dim xmlDoc As System.Xml.XmlDocument
        Dim googleInvoiceTagList As List(Of String)
        Dim itemXmlNode As System.Xml.XmlNode
        Dim nsmgr As System.Xml.XmlNamespaceManager
        Dim matchCollection As System.Text.RegularExpressions.MatchCollection
        Dim match As System.Text.RegularExpressions.Match
        Dim nodeTables As System.Xml.XmlNodeList
        Dim dataRowIndex As Integer
        Dim tableName As String
        Dim documentFrag As System.Xml.XmlDocumentFragment
        Dim newTableXmlNode As System.Xml.XmlNode
        Dim selectedRow As System.Data.DataRow
        Dim modifiedXmlData As String
        Dim strItemRepeatingValue As String
        Dim modifiedValue As String
        Dim culture As System.Globalization.DateTimeFormatInfo
        Dim custommatchCollection As System.Text.RegularExpressions.MatchCollection
        Dim custommatch As System.Text.RegularExpressions.Match
        Dim ColumnFields As String()
        Dim itemStartTag As String
        Dim tagFormat As String
        Dim dt As Date
        Dim decValue As Decimal
        Dim itemData As String
        Dim NewInvoiceExportPath As String
        Dim createdDtTime As DateTime
        Dim copyBuffer() As Byte

        Dim OOExportPDFCosole As ExportToPdf
        Dim i As Integer
        Dim processPrint As System.Diagnostics.Process
        Dim OOPrintExe As String

        Dim bExportToPdf As ExportToPdf

        Try
            ' OpenOffice must be installed for every branch, export and PDF included.
            NameOOPath = GetOOInstallationPath()
            If NameOOPath = "" Then Throw New Exception("Open Office is not installed")

            dataFile = ""
            ' Reads only content.xml from the .odt archive; the other entries are copied unchanged
            ' when the output is written.
            Using zipInput As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(TemplateFileName))
                While Not (InlineAssignHelper(templateEntry, zipInput.GetNextEntry())) Is Nothing
                    If templateEntry.Name = "content.xml" Then
                        reader = New System.IO.StreamReader(zipInput, System.Text.Encoding.UTF8)
                        dataFile = reader.ReadToEnd()
                        Exit While
                    End If
                End While
            End Using

            cDataWithoutSpecial = dataFile.Replace("@", "¥")

            ' @ and # now mark tag start and end inside the text; real @ characters were moved to
            ' ¥ on the line before.
            strPrintData = cDataWithoutSpecial.Replace("&lt;", "@").Replace("&gt;", "#")

            xmlDoc = New System.Xml.XmlDocument()
            xmlDoc.PreserveWhitespace = True
            xmlDoc.LoadXml(strPrintData)

            nsmgr = New System.Xml.XmlNamespaceManager(xmlDoc.NameTable)
            nsmgr.AddNamespace("table", "urn:oasis:names:tc:opendocument:xmlns:table:1.0")
            googleInvoiceTagList = New List(Of String)
            'Find all tags been used in the template
            matchCollection = System.Text.RegularExpressions.Regex.Matches(strPrintData, "@[^#]+#")

            'coustmar tag list for Repeating Data
            CustomTagList = New List(Of String)
            ' Every tag in the document is collected here for the header pass, repeats included,
            ' because the table list is still empty.
            For Each match In matchCollection
                If Not googleInvoiceTagList.Contains(match.Value.ToString) Then
                    CustomTagList.Add(match.Value.ToString)
                End If

            Next

            Dim count As Integer = 0
            ' Data tables from index 1 on feed the template tables Table, Table1, Table2 and so
            ' on; Tables(0) is kept for the header pass.
            count = (dsReportData.Tables.Count - 1)
            '1 table in multiple pages
            For dataRowIndex = 1 To count
                tableName = "Table"
                If Not dataRowIndex = 1 Then
                    tableName = "Table" & dataRowIndex - 1
                End If

                newTableXmlNode = xmlDoc.SelectSingleNode("//table:table[@table:name=""" & tableName & """]", nsmgr)
                nodeTables = xmlDoc.SelectNodes("//table:table[@table:name=""" & tableName & """]/table:table-row", nsmgr)

                ' Only the current template table's tags are replaced in its repeated rows.
                googleInvoiceTagList.Clear()
                'across multiple pages, add content
                If newTableXmlNode IsNot Nothing Then

                    custommatchCollection = System.Text.RegularExpressions.Regex.Matches(newTableXmlNode.InnerXml, "@[^#]+#")
                    For Each custommatch In custommatchCollection
                        googleInvoiceTagList.Add(custommatch.Value.ToString)
                    Next

                End If
                If Not nodeTables Is Nothing Then
                    ' Row 1 of the template table is the pattern; it is replaced by one filled
                    ' copy per data row, and row 0 stays as the table header.
                    If nodeTables.Count > 1 Then
                        itemXmlNode = nodeTables(1)

                        strItemRepeatingValue = itemXmlNode.OuterXml.ToString()
                        strRepeatingModifiedData = ""
                        strItemValue = ""
                        For Each selectedRow In dsReportData.Tables(dataRowIndex).Rows
                            modifiedValue = strItemRepeatingValue
                            For Each itemStartTag In googleInvoiceTagList

                                itemData = itemStartTag.Replace("@", "").Replace("#", "")
                                tagFormat = ""

                                ColumnFields = itemStartTag.Replace("@", "").Replace("#", "").Split("|")
                                If ColumnFields.Length > 1 Then
                                    itemData = ColumnFields(0)
                                    tagFormat = ColumnFields(1)
                                End If
                                ' Tags for columns missing from this data table are left in the
                                ' copies for the header pass or the final blanking.
                                If dsReportData.Tables(dataRowIndex).Columns.Contains(itemData) Then

                                    strValue = selectedRow(itemData).ToString
                                    'Apply format defined in the tag, if any
                                    If tagFormat = "D" Then
                                        If Date.TryParse(strValue, dt) Then
                                            culture = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                                            strValue = dt.ToString(culture.ShortDatePattern)
                                        End If

                                    End If
                                    ' Repeated rows use the CurrencySymbol argument when it is
                                    ' given, otherwise the session symbol; there is no N format in
                                    ' this routine.
                                    If tagFormat = "C" Then
                                        If Decimal.TryParse(strValue, decValue) Then
                                            If CurrencySymbol = "" Then
                                                strValue = cSession.CurrencySymbol & Math.Round(decValue, 2).ToString
                                            Else
                                                strValue = CurrencySymbol & Math.Round(decValue, 2).ToString
                                            End If

                                        End If

                                    End If

                                    'Compose data replacing all spacial charaters from it
                                    strValue = strValue.Replace("&", "&amp;").Replace(">", "&gt;").Replace("<", "&lt;").Replace("'", "&apos;").Replace("""", "&quot;")
                                    modifiedValue = modifiedValue.Replace(itemStartTag, strValue)
                                End If
                            Next itemStartTag
                            strRepeatingModifiedData += modifiedValue
                        Next selectedRow


                        documentFrag = xmlDoc.CreateDocumentFragment()
                        documentFrag.InnerXml = strRepeatingModifiedData
                        ' ReplaceChild swaps the single pattern row for all filled rows at once,
                        ' keeping their position in the table.
                        itemXmlNode.ParentNode.ReplaceChild(documentFrag, itemXmlNode)
                    End If
                End If
            Next dataRowIndex
            modifiedXmlData = xmlDoc.OuterXml

            For Each cData In CustomTagList

                strSection = ""
                cDataWithoutSpecial = cData.Replace("@", "").Replace("#", "")
                ColumnFields = cDataWithoutSpecial.Split("|")
                If ColumnFields.Length > 1 Then
                    cDataWithoutSpecial = ColumnFields(0)
                    strSection = ColumnFields(1)
                End If
                If dsReportData.Tables(0).Columns.Contains(cDataWithoutSpecial) Then

                    ' Header tags read row 0 of Tables(0) only, whichever row count that table
                    ' has.
                    strValue = dsReportData.Tables(0).Rows(0)(cDataWithoutSpecial).ToString

                    'Apply format defined in the tag, if any
                    If strSection = "D" Then
                        If Date.TryParse(strValue, dtdaterwd) Then
                            dtCulture = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                            strValue = dtdaterwd.ToString(dtCulture.ShortDatePattern)
                        End If
                    End If

                    ' The header pass always prefixes the session currency symbol.
                    If strSection = "C" Then
                        If Decimal.TryParse(strValue, decamount) Then
                            strValue = cSession.CurrencySymbol & Math.Round(decamount, 2).ToString
                        End If
                    End If

                    strValue = strValue.Replace("&", "&amp;").Replace(">", "&gt;").Replace("<", "&lt;").Replace("'", "&apos;").Replace("""", "&quot;")
                    modifiedXmlData = modifiedXmlData.Replace(cData, strValue)
                End If
            Next

            copyBuffer = New Byte(4095) {}


            createdDtTime = Date.Now

            ' Leftover markers become spaces before the original @ characters are restored.
            matchCollection = System.Text.RegularExpressions.Regex.Matches(modifiedXmlData, "@[^#]+#")
            For Each match In matchCollection
                modifiedXmlData = modifiedXmlData.Replace(match.Value.ToString, " ")
            Next

            modifiedXmlData = modifiedXmlData.Replace("¥", "@")

            ' Output path INV.odt beside the template is shared with OpenOfficePrintForRepairToken
            ' when both use the same folder.
            NewInvoiceExportPath = Path.Combine(Path.GetDirectoryName(TemplateFileName), "INV.odt")

            Using docstrm As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(TemplateFileName))
                Using zstrmupdate As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(System.IO.File.Create(NewInvoiceExportPath))
                    ' Copies each entry under a new entry with the shared time stamp, writing the
                    ' filled XML for content.xml.
                    While Not (InlineAssignHelper(entryupdate, docstrm.GetNextEntry())) Is Nothing
                        newentry = New ICSharpCode.SharpZipLib.Zip.ZipEntry(entryupdate.Name)
                        newentry.DateTime = createdDtTime
                        zstrmupdate.PutNextEntry(newentry)

                        If entryupdate.Name = "content.xml" Then

                            ' set data to template file

                            msg = System.Text.Encoding.UTF8.GetBytes(modifiedXmlData) ' return arraye of bytes
                            zstrmupdate.Write(msg, 0, msg.Length)
                        Else


                            Do While (InlineAssignHelper(nRead, docstrm.Read(copyBuffer, 0, copyBuffer.Length))) > 0

                                zstrmupdate.Write(copyBuffer, 0, nRead)
                            Loop
                        End If


                    End While
                    ' The archive must be finished before the file is printed or converted.
                    zstrmupdate.Finish()
                End Using

            End Using


            ' bExport takes precedence over bPDFGenerate and writes to the caller's path, while
            ' bPDFGenerate writes INV.pdf beside the template and reports that path back.
            If bExport Then
                If File.Exists(PDFFilePath) Then File.Delete(PDFFilePath)

                'Convert the template into pdf and save it in temp folder
                bExportToPdf = New ExportToPdf
                bExportToPdf.ConvertToPdf(NewInvoiceExportPath, PDFFilePath)

            Else

                ' Printing path: copies default to system setting 6, and to 1 when the setting is
                ' missing or 0.
                If bPDFGenerate = False Then
                    If iNumberofCopies = 0 Then
                        If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=6").Length > 0 Then
                            iNumberofCopies = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=6")(0)("Value")
                        Else
                            iNumberofCopies = 1
                        End If

                        If iNumberofCopies = 0 Then
                            iNumberofCopies = 1
                        End If

                    End If

                    ' Each copy is a separate soffice run that is waited for before the next
                    ' starts.
                    For i = 1 To iNumberofCopies

                        OOPrintExe = Path.Combine(NameOOPath, "program\soffice.exe")
                        processPrint = New System.Diagnostics.Process()
                        processPrint.StartInfo.FileName = OOPrintExe
                        processPrint.StartInfo.WorkingDirectory = Path.GetDirectoryName(OOPrintExe)
                        processPrint.StartInfo.Arguments = "-writer -pt """ & cSession.ReportPrinter & """ """ & NewInvoiceExportPath & """"
                        processPrint.Start()
                        processPrint.WaitForExit()
                        processPrint.Dispose()

                    Next
                Else

                    ' PDF path derived from INV.odt, e.g. ...\INV.pdf, returned through
                    ' PDFFilePath.
                    PDFFilePath = NewInvoiceExportPath.Replace(".odt", ".pdf")
                    OOExportPDFCosole = New ExportToPdf
                    OOExportPDFCosole.ConvertToPdf(NewInvoiceExportPath, PDFFilePath)


                End If
            End If

            ' The intermediate INV.odt is removed in all three branches once printing or
            ' conversion has finished.
            System.IO.File.Delete(NewInvoiceExportPath)

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Assigns value to target and returns it, so a While or Do While condition can assign and test
    ''' in one expression, as C# code does with (x = f()) != null.
    ''' </summary>
    Private Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function

    ''' <summary>
    ''' Looks through the subkeys of HKLM App Paths for the one whose full name is exactly ...\App
    ''' Paths\soffice.exe and returns its Path value, or an empty string when there is none. Callers
    ''' append program\soffice.exe to the result and treat an empty string as OpenOffice not being
    ''' installed.
    ''' </summary>
    Public Function GetOOInstallationPath() As String
        Dim mTable As New DataTable
        Dim KeyLoc1 As String
        Dim rootKey As Microsoft.Win32.RegistryKey, m1Key As Microsoft.Win32.RegistryKey
        KeyLoc1 = "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths"
        rootKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyLoc1)
        Dim tempUsers As String

        Try

            For Each tempUsers In rootKey.GetSubKeyNames()
                m1Key = rootKey.OpenSubKey(tempUsers)
                Try
                    If m1Key.Name = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\soffice.exe" Then
                        ' The Finally blocks still run on this Return, so both registry keys are
                        ' disposed.
                        Return m1Key.GetValue("Path")
                    End If
                Finally
                    If Not m1Key Is Nothing Then m1Key.Dispose()
                End Try
            Next tempUsers
        Finally
            If Not rootKey Is Nothing Then rootKey.Dispose()
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Prints a box label from template CustomizableReportTemplateID on the box label printer, or
    ''' exports it to PDF. The document and template types come from the cached site channel row or
    ''' else from the server, the template is cached in the employee temp folder under a name such
    ''' as 12BoxLabelTemp3_9.docx, and MSWordPrintBoxLabel or OpenOfficePrintBoxLabel fills it. It
    ''' returns True whenever no exception occurs.
    ''' </summary>
    Public Function PrintBoxLabel(ByVal dsReportData As DataSet, ByVal CustomizableReportTemplateID As Integer, Optional ByVal iNumberOfCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "") As Boolean
        Dim drTemplate As DataRow()
        Dim iDocType As Integer
        Dim iTemplateType As Integer
        Dim TempFolderName As String, TempFileName As String
        Dim ds As DataSet
        Dim dr As DataRow
        Dim byInvoiceData As Byte()

        Try

            ' The cached row is matched by template ID and supplies both the document type and the
            ' template type used in the file name.
            drTemplate = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Select("CustomizableReportTemplateID = " & CustomizableReportTemplateID)
            If drTemplate IsNot Nothing AndAlso Not drTemplate.Length = 0 Then
                iDocType = drTemplate(0)("CustomizableReportDocTypeID")
                iTemplateType = drTemplate(0)("CustomizableReportTypeID")
            Else
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    iDocType = ds.Tables(0).Rows(0)("CustomizableReportDocTypeID")
                    iTemplateType = ds.Tables(0).Rows(0)("CustomizableReportTypeID")

                    dr = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").NewRow
                    dr("CustomizableReportDocTypeID") = iDocType
                    dr("CustomizableReportTypeID") = iTemplateType
                End If
            End If

            'Get the document path
            TempFolderName = System.IO.Path.Combine(System.IO.Path.GetTempPath, cSession.LogedInEmployeeID)
            If Not System.IO.Directory.Exists(TempFolderName) Then
                System.IO.Directory.CreateDirectory(TempFolderName)
            End If
            TempFileName = ""
            If iDocType = 1 Then
                TempFileName = CustomizableReportTemplateID & "BoxLabelTemp" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "_" & iTemplateType & ".docx"
            ElseIf iDocType = 2 Then
                TempFileName = CustomizableReportTemplateID & "BoxLabelTemp" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "_" & iTemplateType & ".odt"
            End If

            If Not System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    byInvoiceData = CType(ds.Tables(0).Rows(0).Item("CustomizableReportDocument"), Byte())
                    ' A zero-length template document is not written, so the File.Exists check
                    ' below finds no file and nothing is printed.
                    If byInvoiceData.Length > 0 Then
                        System.IO.File.WriteAllBytes(System.IO.Path.Combine(TempFolderName, TempFileName), byInvoiceData)
                    End If
                End If
            End If

            ' Document types other than 1 and 2 reach Return True without printing.
            If System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If iDocType = 1 Then
                    MSWordPrintBoxLabel(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol)
                ElseIf iDocType = 2 Then
                    OpenOfficePrintBoxLabel(dsReportData, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol)
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Fills a Word label template from row 0 of Tables(0), blanks the unused tags, and prints it
    ''' on the box label printer or exports LABEL.pdf beside the template. The document is closed
    ''' without saving in the Finally block, so the cached template file keeps its tags for the next
    ''' label.
    ''' </summary>
    Private Function MSWordPrintBoxLabel(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "") As Boolean

        Dim wordApp As Microsoft.Office.Interop.Word.Application = Nothing
        Dim wordDoc As Microsoft.Office.Interop.Word.Document = Nothing

        Dim objectMissing As Object = System.Reflection.Missing.Value
        Dim objectTrue As Object = Nothing

        Dim selection As Microsoft.Office.Interop.Word.Selection

        Dim varPrint As Object
        Dim varTemplateFileName As Object

        Dim cprintnumber As Object = Nothing
        Dim strName As String
        Dim dtdate As Date
        Dim ci As System.Globalization.DateTimeFormatInfo
        Dim nueamt As Decimal

        Try

            varTemplateFileName = TemplateFileName
            varPrint = False
            objectTrue = True

            'word application setup
            Dim WdApp As New System.Guid("000209FF-0000-0000-C000-000000000046")
            ' Word is created from its COM class ID; a new hidden instance is started for each
            ' label and quit in the Finally block.
            wordApp = DirectCast(System.Activator.CreateInstance(System.Type.GetTypeFromCLSID(WdApp)), Microsoft.Office.Interop.Word.Application)

            ' Instances of word application as invisible
            wordApp.Visible = False

            ' The third argument, ReadOnly, is False and the twelfth, Visible, is True; the
            ' application itself stays hidden.
            wordDoc = wordApp.Documents.Open(varTemplateFileName, _
            objectMissing, varPrint, objectMissing, objectMissing, objectMissing, _
            objectMissing, objectMissing, objectMissing, objectMissing, objectMissing, _
            objectTrue, objectMissing, objectMissing, objectMissing, objectMissing)

            wordDoc.Select()


            Dim googleInvoiceTagList As New List(Of String)
            Dim customeList As New List(Of String)
            Dim repeatCustomeList As New List(Of String)

            Dim matchCollection As System.Text.RegularExpressions.MatchCollection
            Dim match As System.Text.RegularExpressions.Match

            ' Tags are found in the whole document text as <Name> or <Name|Format>; a tag used
            ' twice is matched twice, and the second replace finds nothing left.
            matchCollection = System.Text.RegularExpressions.Regex.Matches(wordDoc.Range(objectMissing, objectMissing).Text, "<[^<]+>")

            For Each match In matchCollection
                googleInvoiceTagList.Add(match.Value)
            Next

            Dim cData As String
            Dim strtagName As String()
            Dim strValue3 As String
            Dim strSection As String

            For Each cData In googleInvoiceTagList

                ' The part before | names the column and the part after it is the format; a tag
                ' without | has no format.
                strtagName = cData.Replace("<", "").Replace(">", "").Split("|")
                If strtagName.Length > 1 Then
                    strName = strtagName(0)
                    strSection = strtagName(1)
                Else
                    strName = cData.Replace("<", "").Replace(">", "")
                    strSection = ""
                End If

                ' Tags are filled only from row 0 of Tables(0), and only for columns that exist in
                ' it.
                If dsReportData.Tables.Count > 0 Then
                    If dsReportData.Tables(0).Columns.Contains(strName) = True Then


                        ' IIf evaluates both branches and returns Object; a DBNull value prints as
                        ' empty text.
                        strValue3 = IIf(IsDBNull(dsReportData.Tables(0).Rows(0)(strName)), "", dsReportData.Tables(0).Rows(0)(strName)).ToString

                        ' Word's Find and Replace reads ^p in the replacement text as a paragraph
                        ' mark, so multi-line values keep their line breaks.
                        strValue3 = System.Text.RegularExpressions.Regex.Replace(strValue3, "\r\n", "^p")

                        If strSection = "D" Then
                            If Date.TryParse(strValue3, dtdate) Then
                                ci = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                                strValue3 = dtdate.ToString(ci.ShortDatePattern)
                            End If
                        End If

                        ' C formats with the session currency symbol and half-to-even rounding to
                        ' two decimals, e.g. 7.125 prints as 7.12 after the symbol.
                        If strSection = "C" Then
                            If Decimal.TryParse(strValue3, nueamt) Then
                                strValue3 = cSession.CurrencySymbol & Math.Round(nueamt, 2).ToString
                            End If
                        End If

                        With wordDoc.Content.Find
                            ' wdReplaceAll replaces every occurrence of the tag in the document's
                            ' main text.
                            .Execute(FindText:=cData, ReplaceWith:=strValue3, Replace:=Microsoft.Office.Interop.Word.WdReplace.wdReplaceAll)
                        End With
                    End If
                End If
            Next

            wordDoc = wordApp.ActiveDocument

            'Clear all the unused custom tags from the template

            With wordDoc.Content.Find
                ' In Word wildcards \< and \> match literal angle brackets and [!\<]@ one or more
                ' other characters, so every remaining tag, known or unknown, is deleted.
                .Execute(FindText:="\<([!\<]@)\>", MatchWildcards:=True, ReplaceWith:="", Replace:=Microsoft.Office.Interop.Word.WdReplace.wdReplaceAll)
            End With

            'Try getting no of copies to print
            If iNumberofCopies = 0 Then
                ' Copies default to system setting 6, and to 1 when the setting is missing or 0.
                If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=6").Length > 0 Then
                    iNumberofCopies = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=6")(0)("Value")
                Else
                    iNumberofCopies = 1
                End If

                If iNumberofCopies = 0 Then
                    iNumberofCopies = 1
                End If

            End If

            'Create a Pdf copy if needed
            cprintnumber = iNumberofCopies
            ' PDF path: the file is always LABEL.pdf beside the template and is handed back
            ' through PDFFilePath; a COMException with the code tested below is shown as a message
            ' instead of being thrown, and any other one is rethrown.
            If bPDFGenerate Then
                Try
                    'Generate pdf file in the temp folder
                    PDFFilePath = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(varTemplateFileName.ToString), "LABEL.pdf")

                    wordDoc.ExportAsFixedFormat(PDFFilePath, Microsoft.Office.Interop.Word.WdExportFormat.wdExportFormatPDF)

                Catch ex As System.Runtime.InteropServices.COMException
                    If ex.ErrorCode = -2147467259 Then
                        MsgBox("Sorry, Export to PDF feature is not installed to preview", MsgBoxStyle.Exclamation, "calritro connect")
                    Else
                        Throw ex
                    End If
                End Try
            Else

                'Printing label directly
                wordApp.ActivePrinter = cSession.BoxLabelPrinter

                ' Background False makes PrintOut finish before the call returns, so the Finally
                ' block does not close the document while it is still printing.
                wordDoc.PrintOut(Background:=False, Copies:=cprintnumber)

            End If


        Catch ex As Exception
            Throw ex
        Finally
            ' Close with False discards the filled text, and Quit ends the Word instance even when
            ' printing or export failed.
            If Not wordDoc Is Nothing Then
                wordDoc.Close(False, objectMissing, objectMissing)
            End If

            If Not wordApp Is Nothing Then
                wordApp.Quit(objectMissing, objectMissing, objectMissing)
            End If

            selection = Nothing
            wordDoc = Nothing
            wordApp = Nothing

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Word routine for the report printers: bExport is merged into the PDF flag, and the filling
    ''' is done by MSWordPrintTemplate with the report printer and system setting 6 for the default
    ''' copies.
    ''' </summary>
    Private Function MSWordPrint(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "", Optional ByVal CustomizableReportTypeID As Integer = 0, Optional ByVal bExport As Boolean = False) As Boolean
        Return MSWordPrintTemplate(dsReportData, TemplateFileName, iNumberofCopies, bPDFGenerate Or bExport, PDFFilePath, CurrencySymbol, cSession.ReportPrinter, 6)
    End Function

    ''' <summary>
    ''' Repair token variant: the same template filling, but copies default to system setting 1023
    ''' and output goes to the repair token printer.
    ''' </summary>
    Private Function MSWordPrintForRepairToken(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "") As Boolean
        Return MSWordPrintTemplate(dsReportData, TemplateFileName, iNumberofCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, cSession.RepairTokenPrinter, 1023)
    End Function

    ''' <summary>
    ''' Fills the &lt;Column|Format&gt; tags of a Word template from the first row of the report data
    ''' (format D date, C currency), clears the unused tags, then saves a PDF beside the template or
    ''' prints the copies (system setting iCopiesSettingID when none are given) on the printer.
    ''' </summary>
    Private Function MSWordPrintTemplate(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, ByVal iNumberofCopies As Integer, ByVal bPDFGenerate As Boolean, ByRef PDFFilePath As String, ByVal CurrencySymbol As String, ByVal strPrinter As String, ByVal iCopiesSettingID As Integer) As Boolean
        Dim wordApp As Microsoft.Office.Interop.Word.Application = Nothing
        Dim wordDoc As Microsoft.Office.Interop.Word.Document = Nothing
        Dim strName, strSection, strValue As String
        Dim dtdate As Date
        Dim nueamt As Decimal

        Try
            ' An empty CurrencySymbol falls back to the session symbol for every C tag in the
            ' document.
            If CurrencySymbol = "" Then CurrencySymbol = cSession.CurrencySymbol
            wordApp = New Microsoft.Office.Interop.Word.Application()
            wordApp.Visible = False
            wordDoc = wordApp.Documents.Open(TemplateFileName)

            For Each match As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(wordDoc.Content.Text, "<[^<]+>")
                strName = match.Value.Replace("<", "").Replace(">", "").Split("|")(0)
                ' The format is read from the raw match with only > removed, so <Total|C> gives C,
                ' while a tag without | gives an empty format.
                strSection = If(match.Value.Contains("|"), match.Value.Replace(">", "").Split("|")(1), "")
                ' Only row 0 of Tables(0) fills tags; with no row or an unknown column the tag is
                ' left and cleared by the wildcard replace below.
                If dsReportData.Tables.Count > 0 AndAlso dsReportData.Tables(0).Rows.Count > 0 AndAlso dsReportData.Tables(0).Columns.Contains(strName) Then
                    strValue = dsReportData.Tables(0).Rows(0)(strName).ToString
                    If strSection = "D" AndAlso Date.TryParse(strValue, dtdate) Then strValue = dtdate.ToString(System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern)
                    If strSection = "C" AndAlso Decimal.TryParse(strValue, nueamt) Then strValue = CurrencySymbol & Math.Round(nueamt, 2).ToString
                    wordDoc.Content.Find.Execute(FindText:=match.Value, ReplaceWith:=strValue, Replace:=Microsoft.Office.Interop.Word.WdReplace.wdReplaceAll)
                End If
            Next

            'Clear all the unused custom tags from the template
            wordDoc.Content.Find.Execute(FindText:="\<([!\<]@)\>", MatchWildcards:=True, ReplaceWith:="", Replace:=Microsoft.Office.Interop.Word.WdReplace.wdReplaceAll)

            If bPDFGenerate Then
                ' With no path given the PDF is written beside the template with the extension
                ' changed, e.g. ...\12$3$0.docx gives ...\12$3$0.pdf.
                If PDFFilePath = "" Then PDFFilePath = System.IO.Path.ChangeExtension(TemplateFileName, ".pdf")
                wordDoc.ExportAsFixedFormat(PDFFilePath, Microsoft.Office.Interop.Word.WdExportFormat.wdExportFormatPDF)
            Else
                If iNumberofCopies = 0 Then
                    ' The setting row whose SystemSettingID equals iCopiesSettingID supplies the
                    ' default copy count; a missing row or a value of 0 gives 1 copy.
                    If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=" & iCopiesSettingID).Length > 0 Then
                        iNumberofCopies = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=" & iCopiesSettingID)(0)("Value")
                    End If
                    If iNumberofCopies = 0 Then iNumberofCopies = 1
                End If
                ' The printer is set on this Word instance just before printing; the instance is
                ' quit in Finally.
                wordApp.ActivePrinter = strPrinter
                wordDoc.PrintOut(Background:=False, Copies:=iNumberofCopies)
            End If
            Return True

        Catch ex As Exception
            Throw ex
        Finally
            ' Closing with False discards the filled text, so the cached template remains unfilled
            ' for the next print.
            If Not wordDoc Is Nothing Then wordDoc.Close(False)
            If Not wordApp Is Nothing Then wordApp.Quit()
        End Try
    End Function

    ''' <summary>
    ''' OpenOffice box label: the same marker conversion as the report routines, but only the
    ''' template table named Table is repeated, fed by Tables(1), and its tags are collected before
    ''' the document-wide list so they are left out of the header pass. Output is LABEL.odt, printed
    ''' on the box label printer with copies from system setting 6, or converted to LABEL.pdf.
    ''' </summary>
    Private Function OpenOfficePrintBoxLabel(ByVal dsReportData As DataSet, ByVal TemplateFileName As String, Optional ByVal iNumberofCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "") As Boolean

        Dim templateEntry As ICSharpCode.SharpZipLib.Zip.ZipEntry = Nothing
        Dim reader As System.IO.StreamReader
        Dim dataFile As String
        Dim RepeatingTagList As List(Of String)
        Dim cData As String
        Dim strPrintData As String
        Dim dtdaterwd As Date

        Dim decamount As Decimal
        Dim strItemValue As String
        Dim strValue As String
        Dim strSection As String
        Dim Datecultureinfo As System.Globalization.DateTimeFormatInfo
        Dim nRead As Integer

        Dim entryupdate As ICSharpCode.SharpZipLib.Zip.ZipEntry = Nothing
        Dim newentry As ICSharpCode.SharpZipLib.Zip.ZipEntry
        Dim msg As Byte()
        Dim NameOOPath As String

        Dim cDataWithoutSpecial As String
        Dim strRepeatingModifiedData As String
        Dim xmlDoc As System.Xml.XmlDocument
        Dim googleInvoiceTagList As List(Of String)
        Dim nodeTable As System.Xml.XmlNode
        Dim itemXmlNode As System.Xml.XmlNode
        Dim nsmgr As System.Xml.XmlNamespaceManager
        Dim matchCollection As System.Text.RegularExpressions.MatchCollection
        Dim match As System.Text.RegularExpressions.Match
        Dim nodeTables As System.Xml.XmlNodeList
        Dim documentFrag As System.Xml.XmlDocumentFragment
        Dim selectedRow As System.Data.DataRow
        Dim modifiedXmlData As String
        Dim strItemRepeatingValue As String
        Dim modifiedValue As String
        Dim culture As System.Globalization.DateTimeFormatInfo
        Dim ColumnFields As String()
        Dim itemStartTag As String
        Dim tagFormat As String
        Dim dt As Date
        Dim decValue As Decimal
        Dim itemData As String
        Dim NewInvoiceExportPath As String
        Dim createdDtTime As DateTime
        Dim copyBuffer() As Byte

        Dim OOExportPDFCosole As ExportToPdf
        Dim i As Integer
        Dim processPrint As System.Diagnostics.Process
        Dim OOPrintExe As String

        Try
            NameOOPath = GetOOInstallationPath()
            If NameOOPath = "" Then Throw New Exception("Open Office is not installed")

            dataFile = ""
            Using zipInput As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(TemplateFileName))
                While Not (InlineAssignHelper(templateEntry, zipInput.GetNextEntry())) Is Nothing
                    If templateEntry.Name = "content.xml" Then
                        reader = New System.IO.StreamReader(zipInput, System.Text.Encoding.UTF8)
                        dataFile = reader.ReadToEnd()
                        Exit While
                    End If
                End While
            End Using

            cDataWithoutSpecial = dataFile.Replace("@", "¥")

            strPrintData = cDataWithoutSpecial.Replace("&lt;", "@").Replace("&gt;", "#")

            xmlDoc = New System.Xml.XmlDocument()
            xmlDoc.PreserveWhitespace = True
            xmlDoc.LoadXml(strPrintData)

            nsmgr = New System.Xml.XmlNamespaceManager(xmlDoc.NameTable)
            nsmgr.AddNamespace("table", "urn:oasis:names:tc:opendocument:xmlns:table:1.0")

            '1 table  headder Name Add
            nodeTable = xmlDoc.SelectSingleNode("//table:table[@table:name=""Table""]", nsmgr)

            googleInvoiceTagList = New List(Of String)
            ' Only the table named Table is examined; its tags, from both header and pattern row,
            ' form the list of tags repeated per row.
            If nodeTable IsNot Nothing Then
                matchCollection = System.Text.RegularExpressions.Regex.Matches(nodeTable.InnerXml, "@[^#]+#")
                For Each match In matchCollection
                    googleInvoiceTagList.Add(match.Value.ToString)
                Next
            End If

            ' The document-wide tag list is built after the table list, so the Contains check
            ' below removes the table's tags from the header pass.
            matchCollection = System.Text.RegularExpressions.Regex.Matches(strPrintData, "@[^#]+#")

            'coustmar tag list for Repeating Data
            RepeatingTagList = New List(Of String)
            ' RepeatingTagList receives only tags outside the Table template table; they are
            ' filled from row 0 of Tables(0) further down.
            For Each match In matchCollection
                If Not googleInvoiceTagList.Contains(match.Value.ToString) Then
                    RepeatingTagList.Add(match.Value.ToString)
                End If

            Next

            ' Row 0 of Table is kept as a header and row 1 is the pattern repeated once per row of
            ' Tables(1).
            nodeTables = xmlDoc.SelectNodes("//table:table[@table:name=""Table""]/table:table-row", nsmgr)
            If Not nodeTables Is Nothing Then


                If nodeTables.Count > 1 Then
                    itemXmlNode = nodeTables(1)

                    strItemRepeatingValue = itemXmlNode.OuterXml.ToString()
                    strRepeatingModifiedData = ""
                    strItemValue = ""
                    ' Tables(1) must exist whenever the template has a table named Table with at
                    ' least two rows.
                    For Each selectedRow In dsReportData.Tables(1).Rows

                        modifiedValue = strItemRepeatingValue
                        For Each itemStartTag In googleInvoiceTagList


                            itemData = itemStartTag.Replace("@", "").Replace("#", "")
                            tagFormat = ""

                            ColumnFields = itemStartTag.Replace("@", "").Replace("#", "").Split("|")
                            If ColumnFields.Length > 1 Then
                                itemData = ColumnFields(0)
                                tagFormat = ColumnFields(1)
                            End If
                            ' Tags naming no column of Tables(1) stay in the copy and are blanked
                            ' at the end, since they were removed from the header list.
                            If dsReportData.Tables(1).Columns.Contains(itemData) Then

                                strValue = selectedRow(itemData).ToString
                                'Apply format defined in the tag, if any
                                If tagFormat = "D" Then
                                    If Date.TryParse(strValue, dt) Then
                                        culture = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                                        strValue = dt.ToString(culture.ShortDatePattern)
                                    End If

                                End If
                                If tagFormat = "C" Then
                                    If Decimal.TryParse(strValue, decValue) Then
                                        If CurrencySymbol = "" Then
                                            strValue = cSession.CurrencySymbol & Math.Round(decValue, 2).ToString
                                        Else
                                            strValue = CurrencySymbol & Math.Round(decValue, 2).ToString
                                        End If

                                    End If

                                End If


                                'Compose data replacing all spacial charaters from it
                                strValue = strValue.Replace("&", "&amp;").Replace(">", "&gt;").Replace("<", "&lt;").Replace("'", "&apos;").Replace("""", "&quot;")
                                modifiedValue = modifiedValue.Replace(itemStartTag, strValue)
                            End If
                        Next itemStartTag
                        strRepeatingModifiedData += modifiedValue

                    Next selectedRow
                    ' The filled copies replace the pattern row as one fragment; the escaped
                    ' values keep it well-formed XML.
                    documentFrag = xmlDoc.CreateDocumentFragment()
                    documentFrag.InnerXml = strRepeatingModifiedData
                    itemXmlNode.ParentNode.ReplaceChild(documentFrag, itemXmlNode)
                End If
            End If

            modifiedXmlData = xmlDoc.OuterXml

            For Each cData In RepeatingTagList

                strSection = ""
                cDataWithoutSpecial = cData.Replace("@", "").Replace("#", "")
                ColumnFields = cDataWithoutSpecial.Split("|")
                If ColumnFields.Length > 1 Then
                    cDataWithoutSpecial = ColumnFields(0)
                    strSection = ColumnFields(1)
                End If
                ' Header tags are filled from row 0 of Tables(0), which must have a row when any
                ' tag matches one of its columns.
                If dsReportData.Tables(0).Columns.Contains(cDataWithoutSpecial) Then

                    strValue = dsReportData.Tables(0).Rows(0)(cDataWithoutSpecial).ToString

                    'Apply format defined in the tag, if any
                    If strSection = "D" Then
                        If Date.TryParse(strValue, dtdaterwd) Then
                            Datecultureinfo = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                            strValue = dtdaterwd.ToString(Datecultureinfo.ShortDatePattern)
                        End If
                    End If

                    If strSection = "C" Then
                        If Decimal.TryParse(strValue, decamount) Then
                            strValue = cSession.CurrencySymbol & Math.Round(decamount, 2).ToString

                        End If
                    End If

                    ' Escaping starts with & so that the entities produced for >, <, quote and
                    ' apostrophe are not escaped a second time.
                    strValue = strValue.Replace("&", "&amp;").Replace(">", "&gt;").Replace("<", "&lt;").Replace("'", "&apos;").Replace("""", "&quot;")
                    modifiedXmlData = modifiedXmlData.Replace(cData, strValue)
                End If
            Next

            copyBuffer = New Byte(4095) {}


            createdDtTime = Date.Now

            ' Any marker left over becomes a space, after which the hidden @ characters are
            ' restored.
            matchCollection = System.Text.RegularExpressions.Regex.Matches(modifiedXmlData, "@[^#]+#")
            For Each match In matchCollection
                modifiedXmlData = modifiedXmlData.Replace(match.Value.ToString, " ")
            Next

            modifiedXmlData = modifiedXmlData.Replace("¥", "@")


            ' Output goes to LABEL.odt, separate from the INV.odt used by the report routines, and
            ' is deleted at the end.
            NewInvoiceExportPath = Path.Combine(Path.GetDirectoryName(TemplateFileName), "LABEL.odt")

            Using docstrm As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(TemplateFileName))
                Using zstrmupdate As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(System.IO.File.Create(NewInvoiceExportPath))
                    While Not (InlineAssignHelper(entryupdate, docstrm.GetNextEntry())) Is Nothing
                        newentry = New ICSharpCode.SharpZipLib.Zip.ZipEntry(entryupdate.Name)
                        newentry.DateTime = createdDtTime
                        zstrmupdate.PutNextEntry(newentry)

                        If entryupdate.Name = "content.xml" Then

                            'Write back the converted document in the temp folder
                            msg = System.Text.Encoding.UTF8.GetBytes(modifiedXmlData) ' return arraye of bytes
                            zstrmupdate.Write(msg, 0, msg.Length)
                        Else


                            Do While (InlineAssignHelper(nRead, docstrm.Read(copyBuffer, 0, copyBuffer.Length))) > 0

                                zstrmupdate.Write(copyBuffer, 0, nRead)
                            Loop
                        End If


                    End While
                    zstrmupdate.Finish()
                End Using
            End Using



            ' Copies default to system setting 6, and to 1 when the setting is missing or 0; each
            ' copy is a separate soffice run.
            If bPDFGenerate = False Then
                If iNumberofCopies = 0 Then
                    If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=6").Length > 0 Then
                        iNumberofCopies = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=6")(0)("Value")
                    Else
                        iNumberofCopies = 1
                    End If

                    If iNumberofCopies = 0 Then
                        iNumberofCopies = 1
                    End If

                End If

                For i = 1 To iNumberofCopies

                    OOPrintExe = Path.Combine(NameOOPath, "program\soffice.exe")
                    processPrint = New System.Diagnostics.Process()
                    processPrint.StartInfo.FileName = OOPrintExe
                    processPrint.StartInfo.WorkingDirectory = Path.GetDirectoryName(OOPrintExe)
                    ' Printer and file are quoted so names containing spaces reach soffice as
                    ' single arguments.
                    processPrint.StartInfo.Arguments = "-writer -pt """ & cSession.BoxLabelPrinter & """ """ & NewInvoiceExportPath & """"
                    processPrint.Start()
                    processPrint.WaitForExit()
                    processPrint.Dispose()

                Next
            Else

                ' The PDF replaces .odt with .pdf in the LABEL path and is returned through
                ' PDFFilePath.
                PDFFilePath = NewInvoiceExportPath.Replace(".odt", ".pdf")
                OOExportPDFCosole = New ExportToPdf
                OOExportPDFCosole.ConvertToPdf(NewInvoiceExportPath, PDFFilePath)


            End If



            ' LABEL.odt is removed once printing or conversion has finished; the cached template
            ' remains.
            System.IO.File.Delete(NewInvoiceExportPath)

            Return True

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Prints a kit fund statement. When the data holds statement rows, the template is replaced by
    ''' the site's channel 0 type 3 template and the three summary totals are copied into every
    ''' Parameters row; with no such template it warns and returns False. A two-table DataSet is
    ''' then built for the printers, the template is cached under a name such as
    ''' 12KitFundStatementTemp3_3.odt, and MSWordPrint or OpenOfficePrint fills it.
    ''' </summary>
    Public Function PrintKitFundStatement(ByVal dsReportData As DataSet, ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal ChannelID As Integer, Optional ByVal iNumberOfCopies As Integer = 0, Optional ByVal bPDFGenerate As Boolean = False, Optional ByRef PDFFilePath As String = "", Optional ByVal CurrencySymbol As String = "", Optional ByVal bHTMLGenerate As Boolean = False, Optional ByRef HTMLFilePath As String = "") As Boolean
        Dim iDocType As Integer
        Dim TempFolderName As String, TempFileName As String
        Dim drTemplate As DataRow()
        Dim ds As DataSet
        Dim dr As DataRow
        Dim byData As Byte()
        Try

            'Fetch latest kit fund statement template data as it may be changed..
            If Not dsReportData Is Nothing AndAlso dsReportData.Tables.Contains("tblCustomerKitFundStatement") AndAlso dsReportData.Tables("tblCustomerKitFundStatement").Rows.Count > 0 Then
                ' Without cached site channels the caller's template ID and report type are kept
                ' as passed.
                If Not cSession.dsSiteChannels Is Nothing Then
                    drTemplate = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Select("ChannelID = " & 0 & "and CustomizableReportTypeID = " & 3)
                    If drTemplate.Length > 0 Then
                        ' IIf evaluates both branches and returns Object; DBNull becomes 0, and
                        ' Integer.Parse then reads the value through its string form.
                        CustomizableReportTemplateID = Integer.Parse(IIf(IsDBNull(drTemplate(0)("CustomizableReportTemplateID")), 0, drTemplate(0)("CustomizableReportTemplateID")))
                        CustomizableReportTypeID = Integer.Parse(IIf(IsDBNull(drTemplate(0)("CustomizableReportTypeID")), 0, drTemplate(0)("CustomizableReportTypeID")))
                        If CustomizableReportTemplateID <> 0 Then
                            ' The three totals come from row 0 of
                            ' tblCustomerKitFundStatementSummary and are written into every
                            ' Parameters row, so both tables must be present in the DataSet.
                            For Each drParam As DataRow In dsReportData.Tables("Parameters").Rows
                                drParam("TotalKitFundSummary") = dsReportData.Tables("tblCustomerKitFundStatementSummary").Rows(0)("TotalKitFundSummary")
                                drParam("TotalOutstandingAmountSummary") = dsReportData.Tables("tblCustomerKitFundStatementSummary").Rows(0)("TotalOutstandingAmountSummary")
                                drParam("TotalUtilizedAmountSummary") = dsReportData.Tables("tblCustomerKitFundStatementSummary").Rows(0)("TotalUtilizedAmountSummary")
                            Next
                        End If
                    Else
                        MessageBox.Show("No Kit Fund statement format is set up for the site", "kit fund statement", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return False
                    End If

                End If
            End If

            ' Tables(2) is merged first and becomes Tables(0) of dsPrint, whose row 0 the print
            ' routines use for header tags; the original Tables(0) becomes Tables(1), the rows
            ' repeated in an OpenOffice table named Table.
            Dim dsPrint As DataSet = New DataSet()
            If Not dsReportData.Tables(0) Is Nothing Then dsPrint.Merge(dsReportData.Tables(2))
            If Not dsReportData.Tables(2) Is Nothing Then dsPrint.Merge(dsReportData.Tables(0))

            ' The lookup uses the possibly replaced template ID, so the site's type 3 template
            ' decides the document type and the file name.
            drTemplate = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").Select("CustomizableReportTemplateID = " & CustomizableReportTemplateID)
            If drTemplate IsNot Nothing AndAlso Not drTemplate.Length = 0 Then
                iDocType = drTemplate(0)("CustomizableReportDocTypeID")
                CustomizableReportTypeID = drTemplate(0)("CustomizableReportTypeID")
            Else
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    iDocType = ds.Tables(0).Rows(0)("CustomizableReportDocTypeID")
                    CustomizableReportTypeID = ds.Tables(0).Rows(0)("CustomizableReportTypeID")

                    dr = cSession.dsSiteChannels.Tables("tblCustomizableReportSiteChannel").NewRow
                    dr("CustomizableReportDocTypeID") = iDocType
                    dr("CustomizableReportTypeID") = CustomizableReportTypeID
                End If
            End If
            'Get the document path
            TempFolderName = System.IO.Path.Combine(System.IO.Path.GetTempPath, cSession.LogedInEmployeeID)
            If Not System.IO.Directory.Exists(TempFolderName) Then
                System.IO.Directory.CreateDirectory(TempFolderName)
            End If
            TempFileName = ""
            If iDocType = 1 Then
                TempFileName = CustomizableReportTemplateID & "KitFundStatementTemp" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "_" & CustomizableReportTypeID & ".docx"
            ElseIf iDocType = 2 Then
                TempFileName = CustomizableReportTemplateID & "KitFundStatementTemp" & cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteID").ToString & "_" & CustomizableReportTypeID & ".odt"
            End If

            ' A cached template file is reused; an empty template document is not written, in
            ' which case nothing prints.
            If Not System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                ds = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CustomizableReportTemplateID, cSession.DealerCode)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    byData = CType(ds.Tables(0).Rows(0).Item("CustomizableReportDocument"), Byte())
                    If byData.Length > 0 Then
                        System.IO.File.WriteAllBytes(System.IO.Path.Combine(TempFolderName, TempFileName), byData)
                    End If
                End If
            End If

            If System.IO.File.Exists(System.IO.Path.Combine(TempFolderName, TempFileName)) Then
                If iDocType = 1 Then
                    ' dsPrint is what gets printed, not the caller's DataSet, so only the two
                    ' merged tables are visible to the template.
                    MSWordPrint(dsPrint, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, 0, False)
                ElseIf iDocType = 2 Then
                    OpenOfficePrint(dsPrint, System.IO.Path.Combine(TempFolderName, TempFileName), iNumberOfCopies, bPDFGenerate, PDFFilePath, CurrencySymbol, bHTMLGenerate, HTMLFilePath, False)
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Applies the server's screen configuration to a form: controls, tab pages, toolstrip buttons
    ''' and grid columns marked inactive are hidden, and tab pages are reordered when the screen
    ''' allows it. Three form names map to fixed screens and any other form is looked up by its
    ''' Name. The configuration is cached in cSession.dsScreenConfig after the first fetch, and the
    ''' form's controls must already exist, since they are found by name.
    ''' </summary>
    Public Sub AlignForm(ByVal channel As String, ByVal frm As Form)
        Dim auth As Calritro.View.Common.wsUtilityAPI.Authentication
        Dim cha As Calritro.View.Common.wsUtilityAPI.Channel
        Dim dsControlConfig, dsaccessdetail As DataSet
        Dim objScreen As Calritro.View.Common.wsUtilityAPI.Screen
        Dim dsScreen As DataSet
        Dim objScreenDetail As Calritro.View.Common.wsUtilityAPI.ScreenFunctionDetail
        Dim drScreenFunction As DataRow
        Dim ctrls(), ctrlsGrp() As Control
        Dim mControlName() As String
        Dim drScreenFunctionGroup As DataRow
        Dim dsScreenFunctionGroupControl As DataSet
        Dim drScreenFunctionGroupControl As DataRow
        Dim ctrlsChild(), ctrlsParentGroup() As Control
        Dim objTabCtlGroup As TabControl
        Dim objTabPageGroup As TabPage
        Dim ctrlGroupChild() As Control
        Dim objDataGrid As DataGridView
        Dim dsFunctionGroup As DataSet
        Dim rowSFunction, rowSFunctionGroup As DataRow
        Dim objDataGridCol As DataGridViewColumn

        Try
            ' Makes sure the UtilityService API proxy exists before the screen lookups below.
            Call SetAPIServiceURL(APIServices.UTILITY)
            auth = New wsUtilityAPI.Authentication
            auth.UserName = cSession.UserName
            auth.Password = cSession.Password
            auth.DealerCode = cSession.DealerCode
            objScreen = New wsUtilityAPI.Screen
            objScreen.ScreenApplicationControlName = frm.Name
            cha = New wsUtilityAPI.Channel
            ' channel must hold an integer; Integer.Parse throws otherwise.
            cha.ObjectID = Integer.Parse(channel.ToString())

            ' These screens are set up locally, so no screen lookup call is made for them;
            ' frmSaleConectionWizardNEW and frmSaleConnectionWizardMVNO share screen 2.
            If frm.Name = "frmRetailNew" Then
                objScreen.ScreenID = 1
                objScreen.ObjectID = 1
                objScreen.ScreenName = "Retail Sale Screen"
                objScreen.IsSequenceAvailable = False
                objScreen.ScreenApplicationControlName = "frmRetailNew"
            ElseIf frm.Name = "frmSaleConectionWizardNEW" Then
                objScreen.ScreenID = 2
                objScreen.ObjectID = 2
                objScreen.ScreenName = "Retail Connection Wizard"
                objScreen.IsSequenceAvailable = False
                objScreen.ScreenApplicationControlName = "frmSaleConectionWizardNEW"
            ElseIf frm.Name = "frmSaleConnectionWizardMVNO" Then
                objScreen.ScreenID = 2
                objScreen.ObjectID = 2
                objScreen.ScreenName = "Retail Connection Wizard"
                objScreen.IsSequenceAvailable = False
                objScreen.ScreenApplicationControlName = "frmSaleConnectionWizardMVNO"
            Else
                dsScreen = New DataSet
                ' Other forms depend on GetScreenByName returning a Screen table with at least one
                ' row; its ScreenID is used as the ObjectID too, and the text values are converted
                ' on assignment.
                dsScreen = mCommon.ToDataSet(oWsUtilityAPI.GetScreenByName(objScreen, auth).BusinessObjectList)
                objScreen.ScreenID = dsScreen.Tables("Screen").Rows(0)("ScreenID").ToString
                objScreen.ObjectID = dsScreen.Tables("Screen").Rows(0)("ScreenID").ToString
                objScreen.ScreenName = dsScreen.Tables("Screen").Rows(0)("ScreenName").ToString
                objScreen.IsSequenceAvailable = dsScreen.Tables("Screen").Rows(0)("IsSequenceAvailable").ToString
                objScreen.ScreenApplicationControlName = dsScreen.Tables("Screen").Rows(0)("ScreenApplicationControlName").ToString
            End If

            dsaccessdetail = New DataSet
            'Get data from cache instead of web service if it exists
            If (Not cSession.dsScreenConfig Is Nothing AndAlso Not cSession.dsScreenConfig.Tables("ScreenFunctionbase") Is Nothing AndAlso cSession.dsScreenConfig.Tables("ScreenFunctionbase").Select("dScreenID = '" + CStr(objScreen.ScreenID) + "'").Length > 0) Then
                ' Cached path: only this screen's function rows are taken, while the group and
                ' group control tables are merged whole; they are narrowed per function and per
                ' group further down.
                dsaccessdetail.Merge(cSession.dsScreenConfig.Tables("ScreenFunctionbase").Select("dScreenID ='" + CStr(objScreen.ScreenID) + "'"))
                dsaccessdetail.Merge(cSession.dsScreenConfig.Tables("ScreenFunctionGroupBase"))
                dsaccessdetail.Merge(cSession.dsScreenConfig.Tables("ScreenFunctionGroupControlBase"))
            Else
                objScreenDetail = New wsUtilityAPI.ScreenFunctionDetail
                objScreenDetail = oWsUtilityAPI.GetScreenConfigControls(objScreen, auth)
                ' Service path: the three lists are converted to DataSets and merged into one,
                ' whose table names the filters below rely on.
                dsaccessdetail.Merge(mCommon.ToDataSet(objScreenDetail.ScreenFunction))
                dsaccessdetail.Merge(mCommon.ToDataSet(objScreenDetail.ScreenFunctionGroup))
                dsaccessdetail.Merge(mCommon.ToDataSet(objScreenDetail.ScreenFunctionGroupControl))
                If cSession.dsScreenConfig Is Nothing Then cSession.dsScreenConfig = New DataSet
                ' The fetched tables are merged into the session cache, so the next form using the
                ' same screen skips the service call.
                cSession.dsScreenConfig.Merge(dsaccessdetail)
            End If

            dsControlConfig = New DataSet
            ' Only the function table goes into dsControlConfig; group and group control rows are
            ' read from dsaccessdetail.
            dsControlConfig.Merge(dsaccessdetail.Tables("ScreenFunctionbase"))

            ''-----------------------------------
            'Hide all the inactive controls
            ''-----------------------------------
            For Each drScreenFunction In dsControlConfig.Tables("ScreenFunctionbase").Select("IsActive = 'false' and isnull(ScreenFunctionApplicationControlName,'') <> '' ")
                ' A name of the form Parent+Child marks a tab page: the first part must find a
                ' TabControl and the second a TabPage, and the page is removed from the control
                ' rather than hidden; any other pairing is ignored.
                If drScreenFunction("ScreenFunctionApplicationControlName").ToString().Contains("+") = True Then
                    mControlName = drScreenFunction("ScreenFunctionApplicationControlName").ToString().Split("+")
                    ctrlsParentGroup = frm.Controls.Find(mControlName(0), True)
                    ctrlGroupChild = frm.Controls.Find(mControlName(1), True)
                    If Not ctrlsParentGroup Is Nothing AndAlso Not ctrlGroupChild Is Nothing Then
                        If Not (ctrlsParentGroup.Length <= 0 OrElse ctrlGroupChild.Length <= 0) Then
                            If TypeOf (ctrlsParentGroup(0)) Is TabControl AndAlso TypeOf (ctrlGroupChild(0)) Is TabPage Then
                                objTabCtlGroup = CType(ctrlsParentGroup(0), TabControl)
                                objTabPageGroup = CType(ctrlGroupChild(0), TabPage)
                                objTabCtlGroup.TabPages.Remove(objTabPageGroup)
                            End If
                        End If
                    End If
                Else
                    ' Controls.Find with True searches every nested control by Name and only the
                    ' first match is hidden; when nothing matches the name is tried as a toolstrip
                    ' button.
                    ctrls = frm.Controls.Find(drScreenFunction("ScreenFunctionApplicationControlName").ToString(), True)
                    If Not ctrls Is Nothing AndAlso ctrls.Length > 0 Then
                        ctrls(0).Visible = False
                    End If
                    If ctrls Is Nothing Or ctrls.Length = 0 Then
                        'If the control is in the toolstrip then there is no need to apply functionality configurations for those controls. So Hide Toolstrip button items.
                        HideToolstripButtonControl(frm, drScreenFunction("ScreenFunctionApplicationControlName").ToString())
                    End If
                End If
            Next

            ''-----------------------------------
            '' Code to apply screen control group sequences. If IsSequenceAvailable = True then only change the sequence.
            ''------------------------------------
            For Each rowSFunction In dsControlConfig.Tables("ScreenFunctionbase").Select("IsActive <> 'false' or (ScreenFunctionApplicationControlName is null or ScreenFunctionApplicationControlName = '')", "ScreenFunctionSequenceNo ASC")
                ' Active functions are visited in ScreenFunctionSequenceNo order; tab reordering
                ' applies only when the screen's IsSequenceAvailable is True, while the group
                ' handling below runs for every visited function.
                If objScreen.IsSequenceAvailable = True Then
                    If Not (rowSFunction("ScreenFunctionApplicationControlName").ToString = System.DBNull.Value.ToString OrElse rowSFunction("ScreenFunctionApplicationControlName").ToString = String.Empty) Then
                        If rowSFunction("ScreenFunctionApplicationControlName").ToString().Contains("+") = True Then
                            mControlName = rowSFunction("ScreenFunctionApplicationControlName").ToString().Split("+")
                            ' Here part 0 of the name is the TabControl and part 1 the TabPage,
                            ' the same order as in the hiding pass.
                            ctrlsChild = frm.Controls.Find(mControlName(0), True)
                            ctrlsParentGroup = frm.Controls.Find(mControlName(1), True)
                            If Not ctrlsChild Is Nothing AndAlso Not ctrlsParentGroup Is Nothing Then
                                If Not (ctrlsChild.Length <= 0 OrElse ctrlsParentGroup.Length <= 0) Then
                                    If TypeOf (ctrlsChild(0)) Is TabControl AndAlso TypeOf (ctrlsParentGroup(0)) Is TabPage Then
                                        Dim tabcounts As Integer
                                        ' The sequence number is 1-based: the page is removed and
                                        ' reinserted at number minus 1, or appended when the
                                        ' number exceeds the remaining page count. Example: with
                                        ' four pages and number 2 it becomes the second tab, with
                                        ' 9 it becomes the last. A number of 0 or less leaves the
                                        ' page where it is.
                                        tabcounts = Integer.Parse(rowSFunction("ScreenFunctionSequenceNo").ToString())
                                        If tabcounts > 0 Then
                                            objTabCtlGroup = CType(ctrlsChild(0), TabControl)
                                            objTabPageGroup = CType(ctrlsParentGroup(0), TabPage)
                                            objTabCtlGroup.TabPages.Remove(objTabPageGroup)
                                            If (tabcounts > objTabCtlGroup.TabPages.Count) Then
                                                objTabCtlGroup.TabPages.Insert(objTabCtlGroup.TabPages.Count, objTabPageGroup)
                                            Else
                                                objTabCtlGroup.TabPages.Insert(tabcounts - 1, objTabPageGroup)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                dsFunctionGroup = New DataSet
                ' Group rows belong to the function through dScreenFunctionID; each function gets
                ' its own DataSet of groups.
                dsFunctionGroup.Merge(dsaccessdetail.Tables("ScreenFunctionGroupBase").Select("dScreenFunctionID ='" & rowSFunction("ScreenFunctionID") & "'"))
                ''''-----------------------------------
                'Hide all the inactive Group Controls
                '''''-----------------------------------
                For Each drScreenFunctionGroup In dsFunctionGroup.Tables("ScreenFunctionGroupBase").Select("IsActive = 'false' and isnull(ScreenFunctionGroupApplicationControlName,'') <> ''")
                    ' Group names follow the same Parent+Child tab page rule and plain-name rule
                    ' as the function names above.
                    If drScreenFunctionGroup("ScreenFunctionGroupApplicationControlName").ToString().Contains("+") = True Then
                        mControlName = drScreenFunctionGroup("ScreenFunctionGroupApplicationControlName").ToString().Split("+")
                        ctrlsParentGroup = frm.Controls.Find(mControlName(0), True)
                        ctrlGroupChild = frm.Controls.Find(mControlName(1), True)
                        If Not ctrlsParentGroup Is Nothing AndAlso Not ctrlGroupChild Is Nothing Then
                            If Not (ctrlsParentGroup.Length <= 0 OrElse ctrlGroupChild.Length <= 0) Then
                                If TypeOf (ctrlsParentGroup(0)) Is TabControl AndAlso TypeOf (ctrlGroupChild(0)) Is TabPage Then
                                    objTabCtlGroup = CType(ctrlsParentGroup(0), TabControl)
                                    objTabPageGroup = CType(ctrlGroupChild(0), TabPage)
                                    objTabCtlGroup.TabPages.Remove(objTabPageGroup)
                                End If
                            End If
                        End If
                    Else
                        ctrlsChild = frm.Controls.Find(drScreenFunctionGroup("ScreenFunctionGroupApplicationControlName").ToString(), True)
                        If Not ctrlsChild Is Nothing AndAlso ctrlsChild.Length > 0 Then
                            ctrlsChild(0).Visible = False
                        End If
                        If ctrlsChild Is Nothing Or ctrlsChild.Length = 0 Then
                            'If the control is in the toolstrip then there is no need to apply functionality configurations for those controls. So Hide Toolstrip button items.
                            HideToolstripButtonControl(frm, drScreenFunctionGroup("ScreenFunctionGroupApplicationControlName").ToString())
                        End If
                    End If
                Next

                ''''-----------------------------------
                '' Code to apply screen function group control sequences.
                '''''------------------------------------
                For Each rowSFunctionGroup In dsFunctionGroup.Tables("ScreenFunctionGroupBase").Select("IsActive <> 'false' or (ScreenFunctionGroupApplicationControlName is null or ScreenFunctionGroupApplicationControlName = '')")
                    ' Group control rows belong to the group through dScreenFunctionGroupID.
                    dsScreenFunctionGroupControl = New DataSet
                    dsScreenFunctionGroupControl.Merge(dsaccessdetail.Tables("ScreenFunctionGroupControlBase").Select("dScreenFunctionGroupID = '" & rowSFunctionGroup("ScreenFunctionGroupID") & "'"))
                    ' Merging an empty row array adds no table, so groups with no controls are
                    ' skipped by this check.
                    If Not (dsScreenFunctionGroupControl.Tables("ScreenFunctionGroupControlBase") Is Nothing) Then

                        ''-----------------------------------
                        'Hide all the inactive Group Control Column name Specific Controls
                        ''-----------------------------------

                        For Each drScreenFunctionGroupControl In dsScreenFunctionGroupControl.Tables("ScreenFunctionGroupControlBase").Select("IsActive = 'false' and isnull(ScreenFunctionGroupControlApplicationControlName,'') <> ''")
                            ' A name of the form Grid*Column hides the column with that Name in
                            ' the first control found for Grid when it is a DataGridView; columns
                            ' are matched by Name, not by header text.
                            If drScreenFunctionGroupControl("ScreenFunctionGroupControlApplicationControlName").ToString().Contains("*") = True Then

                                mControlName = drScreenFunctionGroupControl("ScreenFunctionGroupControlApplicationControlName").ToString().Split("*")
                                ctrlsChild = frm.Controls.Find(mControlName(0), True)
                                If Not ctrlsChild Is Nothing Then
                                    If ctrlsChild.Length > 0 Then
                                        If TypeOf (ctrlsChild(0)) Is DataGridView Then
                                            objDataGrid = CType(ctrlsChild(0), DataGridView)
                                            For Each objDataGridCol In objDataGrid.Columns
                                                If objDataGridCol.Name = mControlName(1) Then
                                                    objDataGridCol.Visible = False
                                                End If
                                            Next
                                        End If
                                    End If

                                    If ctrlsChild Is Nothing Or ctrlsChild.Length = 0 Then
                                        'If the control is in the toolstrip then there is no need to apply functionality configurations for those controls. So Hide Toolstrip button items.
                                        HideToolstripButtonControl(frm, drScreenFunctionGroupControl("ScreenFunctionApplicationControlName").ToString())
                                    End If
                                End If
                            Else
                                ' Other names hide the first matching control, falling back to a
                                ' toolstrip button of the same name.
                                ctrlsGrp = frm.Controls.Find(drScreenFunctionGroupControl("ScreenFunctionGroupControlApplicationControlName").ToString(), True)
                                If Not ctrlsGrp Is Nothing Then
                                    If ctrlsGrp.Length > 0 Then
                                        ctrlsGrp(0).Visible = False

                                    End If
                                End If
                                If ctrlsGrp Is Nothing Or ctrlsGrp.Length = 0 Then
                                    'If the control is in the toolstrip then there is no need to apply functionality configurations for those controls. So Hide Toolstrip button items.
                                    HideToolstripButtonControl(frm, drScreenFunctionGroupControl("ScreenFunctionGroupControlApplicationControlName").ToString())
                                End If
                            End If
                        Next
                    End If
                Next
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Hide the toolstripbutton controls. As from the screen the labels for these are not accessible.
    Private Sub HideToolstripButtonControl(ByVal parent As Control, ByVal controlName As String)
        ' Walks the control tree depth first from parent and hides the first ToolStripButton with
        ' the given Name in each ToolStrip it reaches. Types are compared by full name, so only
        ' controls whose type is exactly ToolStrip are searched, and only items that are exactly
        ' ToolStripButton. Exit Sub returns from the current level only, so the caller's loop
        ' continues with its remaining controls.
        Dim ctrl As Control = Nothing
        For Each ctl As Control In parent.Controls
            If ctl.GetType().ToString() = GetType(ToolStrip).ToString() Then
                For Each item As ToolStripItem In DirectCast(ctl, ToolStrip).Items
                    If item.GetType().ToString() = GetType(ToolStripButton).ToString() Then
                        If item.Name.Equals(controlName) Then
                            item.Visible = False
                            Exit Sub
                        End If
                    End If
                Next
            End If
            ' Only controls with children are searched further; leaf controls are skipped.
            If ctl.Controls.Count > 0 Then
                HideToolstripButtonControl(ctl, controlName)
            Else
                Continue For
            End If
        Next
    End Sub

    ''' <summary>
    '''     This function takes a generic List(Of T) and returns a DataSet with
    '''     a DataTable that has columns referencing each of T's properties.
    ''' </summary>
    ''' <typeparam name="T">The Type of the List to convert</typeparam>
    ''' <param name="list">The List(Of T) to convert.</param>
    ''' <param name="name">The name to give the DataSet/DataTable collection we create.</param>
    ''' <returns>A DataSet containing List to DataTable as the first table,
    '''     if the List is empty, then the DataTable will not have rows.</returns>
    Public Function ConvertGenericList(Of T)(ByVal list As IEnumerable(Of T), ByVal name As String) As DataSet
        If list Is Nothing Then
            Throw New ArgumentNullException("list")

        End If
        If String.IsNullOrEmpty(name) Then
            Throw New ArgumentNullException("name")

        End If

        ' Create a new DataSet make this table the first table.
        Dim set1 = New DataSet(name)
        ' The table takes the same name as the DataSet; newTable builds one column per public
        ' instance property of T and one row per item.
        set1.Tables.Add(newTable(Of T)(name, list))
        ' Return the DataSet.
        Return set1
    End Function

    ''' <summary>
    '''     create a new DataTable from within this namespace using a List(Of T)
    ''' </summary>
    ''' <typeparam name="T">Type of List</typeparam>
    ''' <param name="name">name of DataTable</param>
    ''' <param name="list">list to convert to a DataTable</param>
    ''' <returns>a recently created DataTable based on List(Of T)</returns>
    Private Function newTable(Of T)(ByVal name As String, ByVal list As IEnumerable(Of T)) As DataTable
        ' now that we have a new data table, take the properities out of T
        ' and make them into columns.
        Dim properitiesT = GetType(T).GetProperties()

        ' Columns come from the declared type T, not from the run-time type of each item, so
        ' properties that exist only on a derived class are not included.
        Dim resultTable = Table(Of T)(name, list, properitiesT)

        For Each listItem In list
            ' create a new DataRow and put the the properities in
            ' the listItem into the row.
            Dim row = newRow(Of T)(resultTable.NewRow(), listItem, properitiesT)

            'you have to add the row to the rows of the data table
            resultTable.Rows.Add(row)
        Next ' end for

        Return resultTable
    End Function

    ''' <summary>
    '''     create a new DataRow
    ''' </summary>
    ''' <typeparam name="T">list of </typeparam>
    ''' <param name="row">The Row</param>
    ''' <param name="listItem">the item to put into the row</param>
    ''' <param name="pi">properities of a T</param>
    ''' <returns></returns>
    Private Function newRow(Of T)(ByVal row As DataRow, ByVal listItem As T, ByVal pi As System.Reflection.PropertyInfo()) As DataRow
        ' Values are matched to columns by property name and read from listItem through
        ' reflection, one property at a time.
        For Each p In pi
            ' get the value from the in T on listItem 
            ' then set this in the row.

            row(p.Name.ToString) = p.GetValue(listItem, Nothing)

        Next

        Return row
    End Function

    ''' <summary>
    '''     create a new DataTable
    ''' </summary>
    ''' <typeparam name="T">type of list</typeparam>
    ''' <param name="name">name of the table</param>
    ''' <param name="list">list to be placed in table</param>
    ''' <param name="pi">PropertyInfo by GetType(T)</param>
    ''' <returns></returns>
    Private Function Table(Of T)(ByVal name As String, ByVal list As IEnumerable(Of T), ByVal pi As System.Reflection.PropertyInfo()) As DataTable
        ' creates a new table and names it based from the name parameter.
        Dim resultTable = New DataTable(name)
        ' has to build columns based on pi
        For Each properity In pi

            ' To add the column you take name of the property
            ' and its type. 
            resultTable.Columns.Add(properity.Name, properity.PropertyType)

        Next

        Return resultTable
    End Function

#Region "Reference Data using API"

    ''' <summary>
    ''' API version of GetReferenceData with integer type IDs, cached in cSession.ReferenceDataAPI.
    ''' cSession.ReferenceDataRetrievedList also records every type requested in a successful call,
    ''' so a type for which the service returned no rows is not asked for again. Example: requesting
    ''' 3 and 5 when only 3 has rows caches the rows for 3, records both, and a later request for 5
    ''' makes no call.
    ''' </summary>
    Public Sub GetReferenceDataFromAPI(ByVal pDataType() As Integer)

        Dim lstDTUnretrieved As List(Of Integer) 'Unretrieved reference data list
        Dim eachDT As Integer
        Dim objOut As wsUtilityAPI.BusinessObjectOutOfReferenceData

        Try

            ' The cache dictionary is created on first use and kept in the session for all later
            ' calls.
            If cSession.ReferenceDataAPI Is Nothing Then cSession.ReferenceDataAPI = New Dictionary(Of Integer, List(Of wsUtilityAPI.ReferenceData))

            lstDTUnretrieved = New List(Of Integer)

            'Collect reference that are not retrieved yet
            For Each eachDT In pDataType
                ' A type is requested only when it has no rows in the cache and was not recorded
                ' by an earlier successful call.
                If Not cSession.ReferenceDataAPI.ContainsKey(eachDT) Then
                    'Retrieve the type from the web service unless it is already in the retrieved list
                    If (cSession.ReferenceDataRetrievedList Is Nothing) OrElse
                        (cSession.ReferenceDataRetrievedList.Count = 0) OrElse
                        (Not cSession.ReferenceDataRetrievedList.Contains(eachDT)) Then
                        lstDTUnretrieved.Add(eachDT)
                    End If

                End If
            Next

            'If there are reference data type to be retrived The Call the web service to do it.
            If lstDTUnretrieved.Count > 0 Then
                ' Makes sure the UtilityService API proxy exists before the call.
                SetAPIServiceURL(APIServices.UTILITY)
                objOut = oWsUtilityAPI.ReferenceDataSelect(lstDTUnretrieved.ToArray(), Auth_wsUtilityAPI)

                If Not objOut Is Nothing Then
                    ' Only a call without error and with a result list updates the cache and the
                    ' retrieved list; on error nothing is recorded, so the same types are
                    ' requested again next time.
                    If objOut.IsError = False And Not objOut.BusinessObjectList Is Nothing Then
                        For Each eachR As wsUtilityAPI.ReferenceData In objOut.BusinessObjectList
                            If Not cSession.ReferenceDataAPI.ContainsKey(eachR.DataType) Then
                                cSession.ReferenceDataAPI.Add(eachR.DataType, New List(Of wsUtilityAPI.ReferenceData))
                            End If
                            'Add Each Retrived Data
                            cSession.ReferenceDataAPI(eachR.DataType).Add(eachR)
                        Next

                        ' After Retriving Reference data from the web Service We need add into  the ReferenceDataRetrievedList
                        If cSession.ReferenceDataRetrievedList Is Nothing Then cSession.ReferenceDataRetrievedList = New List(Of Integer)
                        ' Every requested type is recorded, including those that came back without
                        ' rows.
                        cSession.ReferenceDataRetrievedList.AddRange(lstDTUnretrieved)
                    End If
                End If
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills the cache first, then returns the cached rows for each requested type in request
    ''' order; a type listed twice has its rows added twice, and a type without rows adds nothing.
    ''' </summary>
    Public Function ReferenceDataSelectFromAPI(ByVal pDataType() As Integer) As List(Of wsUtilityAPI.ReferenceData)
        GetReferenceDataFromAPI(pDataType)
        Dim lstRefData As New List(Of wsUtilityAPI.ReferenceData)

        For Each intDT As Integer In pDataType
            If cSession.ReferenceDataAPI.ContainsKey(intDT) Then
                lstRefData.AddRange(cSession.ReferenceDataAPI(intDT))
            End If
        Next

        Return lstRefData
    End Function

#End Region

#Region "ExportToPDF"
    ''' <summary>
    ''' Loads the sale's welcome letter details from the main service and returns what
    ''' GenaratePDF.Generate returns for the folder _Path; the function declares no return type, so
    ''' the caller receives it as Object.
    ''' </summary>
    Public Function ExportToPDF(_Path As String, SaleOrderID As String)
        Dim objgenarate As New Calritro.PDFGenarator.GenaratePDF
        Dim strlistfilenames As New List(Of String)
        Dim ds As DataSet = oWS.LoadWelcomeLetterSaleDetails(cSession.DealerCode, SaleOrderID)
        strlistfilenames = objgenarate.Generate(_Path, True, SaleOrderID, ds)
        Return strlistfilenames
    End Function

#End Region
#End Region

#Region "Trasac"

    ''' <summary>
    ''' NEW_ ends in an underscore because New is a keyword in Visual Basic.
    ''' </summary>
    Public Enum cConnectionTypes
        ALL = 0
        NEW_ = 1
        PREPAY = 2
        UPGRADE = 3
        MIGRATE = 4
    End Enum

    ''' <summary>
    ''' Reference types of quick link parameters whose lists the client builds itself.
    ''' </summary>
    Public Enum cReferenceType
        QLIconName = 100
    End Enum

#End Region

#Region "RepairTockenPrintDecimal"

    ''' <summary>
    ''' Prints a repair token receipt straight to a serial printer. The port is set up from the
    ''' repair token COM settings and opened, then the company header, order reference, items from
    ''' Tables(1), loan items from Tables(2), charges from Tables(3) and a footer are written line
    ''' by line through LineText, and PartialCut ends the receipt. Errors show a message box instead
    ''' of being thrown, and the port is closed and disposed in Finally.
    ''' </summary>
    Public Sub DirectPrintRepairToken(ByVal dsTokenPrint As DataSet)

        Dim strCustomerCompanyVATRegistrationNo As String
        Dim arrString As String() = Nothing
        Dim i As Integer
        Dim TradingName, Address, CustomerName, CustomerNo As String
        Dim DateOrder As Date
        Dim varIsWarrantyTypeOn As Boolean
        Dim dsSystemSetting As DataSet
        Dim drCompanyData As DataRow
        Dim strCustomerReference, strStaffName As String
        Dim dtTrackableItem As DataRow
        Dim strTrackableItem, strTrackableDetail, strDefectDescription As String
        Dim drLoanItem As DataRow
        Dim strLoanItems As String
        Dim drCharge As DataRow
        Dim strCharge As String
        Dim strCurrencySymbol As String
        Try
            ' A DataSet without rows in Tables(0) prints nothing and leaves the port unopened.
            If dsTokenPrint IsNot Nothing Then
                '''' Printing Starts here
                If dsTokenPrint.Tables(0).Rows.Count > 0 Then

                    Dim intLinePosition, RepeatCounts, PaymentsCount As Integer
                    Dim TradingAddress, strCustomerVATRegistrationNo, MessageToCustomer As String
                    Dim varIsVatRegCompanySiteType As Boolean

                    intLinePosition = 0

                    MessageToCustomer = ""
                    strCustomerVATRegistrationNo = ""
                    TradingAddress = ""
                    varIsVatRegCompanySiteType = False
                    ' The Value of the first row of system setting list 36 is read as a Boolean
                    ' and decides how currency is shown on this receipt.
                    dsSystemSetting = oWS.SystemSettingList(36, cSession.DealerCode)
                    If dsSystemSetting.Tables(0) IsNot Nothing Then
                        If dsSystemSetting.Tables(0).Rows.Count > 0 Then
                            varIsVatRegCompanySiteType = CBool(dsSystemSetting.Tables(0).Rows(0).Item("Value") & "")
                        End If
                    End If

                    ' A new port object is created for each receipt and stored in the module
                    ' field.
                    oPort = New System.IO.Ports.SerialPort
                    ' Port settings are applied before Open because SerialPort does not allow
                    ' PortName to change while the port is open.
                    SetPortDetailsForRepairToken()
                    oPort.Open()
                    ' The same command is sent again with 0 as its last byte near the end of the
                    ' receipt, just before PartialCut.
                    oPort.WriteLine(Chr(27) & "R" & Chr(3))

                    ' When the setting is False the session symbol is printed with £ sent as #;
                    ' when it is True no currency symbol is printed.
                    If Not varIsVatRegCompanySiteType Then
                        If cSession.CurrencySymbol = "£" Then
                            strCurrencySymbol = "#"
                        Else
                            strCurrencySymbol = cSession.CurrencySymbol
                        End If
                    Else
                        strCurrencySymbol = ""
                    End If

                    ' Header lines come from row 0 of cSession.CompanyData.Tables(0); without a
                    ' company row the receipt starts with the VAT line.
                    If cSession.CompanyData.Tables(0).Rows.Count > 0 Then

                        drCompanyData = cSession.CompanyData.Tables(0).Rows(0)

                        TradingName = IIf(IsDBNull(drCompanyData.Item("TradingName")), "", drCompanyData.Item("TradingName"))

                        ' When the site is treated as the company, the VAT number comes from the
                        ' logged-in site instead of the company row.
                        If mCommon.ConsiderSiteAsCompany Then
                            strCustomerVATRegistrationNo = mCommon.GetSiteVatRegistrationNumber(cSession.LogedInSiteID)
                        Else
                            strCustomerVATRegistrationNo = IIf(IsDBNull(drCompanyData.Item("VatRegNumber")), "", drCompanyData.Item("VatRegNumber"))
                        End If
                        MessageToCustomer = IIf(IsDBNull(drCompanyData.Item("ReceiptGreeting")), "", drCompanyData.Item("ReceiptGreeting"))

                        ' Centred in bold between columns 3 and 54: a 20-character name gets 2 +
                        ' Int(32 / 2) = 18 leading spaces.
                        oPort.WriteLine(LineText(TradingName, True, False, 2, 3, 54))
                        ' Address lines are split on carriage returns; the Trim below removes any
                        ' line feed left at the start of a part.
                        arrString = CStr(drCompanyData.Item("FullAddressLines") & "").Split(vbCr)
                    End If


                    ' Split always returns at least one element, so this block is skipped only
                    ' when there was no company row.
                    If arrString IsNot Nothing AndAlso arrString.GetUpperBound(0) >= 0 Then
                        For i = 0 To arrString.GetUpperBound(0)
                            If Not arrString(i).Trim = "" Then
                                ' Each non-blank address line is centred between columns 6 and 51.
                                oPort.WriteLine(LineText(arrString(i).Trim, True, False, 2, 6, 51))
                            End If
                        Next
                    End If
                    oPort.WriteLine(LineText("Vat Reg No:" & strCustomerVATRegistrationNo, True, False, 2, 3, 54))
                    ' An empty LineText call writes only the mode prefix and NewLine, giving an
                    ' empty line.
                    oPort.WriteLine(LineText("", False, False, 0, 1, 56))
                    If dsTokenPrint.Tables.Count > 0 AndAlso dsTokenPrint.Tables(0).Rows.Count > 0 Then
                        ' Appending an empty string turns a DBNull reference into empty text.
                        oPort.WriteLine(LineText(dsTokenPrint.Tables(0).Rows(0)("RepairOrderRef") & "", True, False, 2, 3, 54))
                        oPort.WriteLine(LineText(GetCharacterLine("-", 1, 56, 1), False, False, 0, 1, 56))
                        ' A missing order date becomes the literal 01/01/1800, converted to Date
                        ' with the current culture.
                        DateOrder = IIf(IsDBNull(dsTokenPrint.Tables(0).Rows(0)("OrderDate")), "01/01/1800", dsTokenPrint.Tables(0).Rows(0)("OrderDate"))
                        CustomerName = dsTokenPrint.Tables(0).Rows(0)("Customer") & ""
                        CustomerNo = dsTokenPrint.Tables(0).Rows(0)("CustomerReference") & ""
                        strStaffName = dsTokenPrint.Tables(0).Rows(0)("USER") & ""
                    End If

                    ' Sections appear only when their tables exist; an existing but empty table
                    ' prints just its heading.
                    If dsTokenPrint.Tables.Count > 1 Then
                        oPort.WriteLine(LineText("Item(s)", True, False, 0, 1, 56))
                        For Each dtTrackableItem In dsTokenPrint.Tables(1).Rows
                            strTrackableItem = ""
                            If Not dtTrackableItem("ProductCode") & "" = "" Then
                                strTrackableItem = dtTrackableItem("ProductCode") & ""
                                ' Pound signs in product codes are sent as # and euro signs are
                                ' dropped, like the currency handling above.
                                If InStr(strTrackableItem, "£") > 0 Then
                                    strTrackableItem = strTrackableItem.Replace("£", "#")
                                Else
                                    strTrackableItem = dtTrackableItem("ProductCode") & ""

                                End If

                                strTrackableItem = strTrackableItem.Replace("€", "")
                            End If
                            strTrackableDetail = dtTrackableItem("TrackableDetails") & ""
                            strDefectDescription = dtTrackableItem("DefectDescription") & ""
                            oPort.WriteLine(LineText(strTrackableItem & " " & strTrackableDetail, False, False, 0, 1, 56))
                            ' The price -999999999999999 tells DetailLine to print the text
                            ' without a price column; the first argument, 5, becomes five leading
                            ' spaces.
                            oPort.WriteLine(LineText(DetailLine(5, "Repair Description", -999999999999999D, strCurrencySymbol), False, False, 0, 1, 56))
                            oPort.WriteLine(LineText(DetailLine(5, strDefectDescription, -999999999999999D, strCurrencySymbol), False, False, 0, 1, 56))
                        Next
                    End If

                    If dsTokenPrint.Tables.Count > 2 Then
                        oPort.WriteLine(LineText("Loan Item(s)", True, False, 0, 1, 56))
                        For Each drLoanItem In dsTokenPrint.Tables(2).Rows
                            strLoanItems = drLoanItem("LoanProductCode") & " " & drLoanItem("LoanTrackableDetails")
                            oPort.WriteLine(LineText(strLoanItems, False, False, 0, 1, 56))
                            oPort.WriteLine(LineText(SummaryLine("Dep.Taken", "", "Dep.Returned", ""), False, False, 0, 1, 56))
                            ' CDec needs numeric deposit values; N2 prints two decimals with group
                            ' separators of the current culture.
                            oPort.WriteLine(LineText(SummaryLine(strCurrencySymbol & CDec(drLoanItem("LoanItemDepositTaken")).ToString("N2"), "", strCurrencySymbol & CDec(drLoanItem("LoanItemDepositReturned")).ToString("N2"), ""), False, False, 0, 1, 56))
                        Next
                    End If

                    If dsTokenPrint.Tables.Count > 3 Then
                        oPort.WriteLine(LineText("", False, False, 0, 1, 56))
                        oPort.WriteLine(LineText("Charge(s)", True, False, 0, 1, 56))
                        For Each drCharge In dsTokenPrint.Tables(3).Rows
                            strCharge = drCharge("ChargeCode") & " " & drCharge("ChargeDescription")
                            oPort.WriteLine(LineText(strCharge, False, False, 0, 1, 56))
                            oPort.WriteLine(LineText(SummaryLine("Charge", mCommon.sVATText & "(%)", "Inc. " & mCommon.sVATText, ""), False, False, 0, 1, 56))
                            ' Each charge prints its code line, a header line, and the charge, tax
                            ' rate and amount with tax formatted with N2.
                            oPort.WriteLine(LineText(SummaryLine(strCurrencySymbol & CDec(drCharge("Charge")).ToString("N2"), strCurrencySymbol & CDec(drCharge("ChargeTaxRate")).ToString("N2"), strCurrencySymbol & CDec(drCharge("ChargeWithTax")).ToString("N2"), ""), False, False, 0, 1, 56))
                        Next
                    End If

                    oPort.WriteLine(LineText(GetCharacterLine("-", 1, 56, 1), False, False, 0, 1, 56))
                    ' FooterDetails pads each label to 12 columns, so every value starts at column
                    ' 14; the date is converted to text in the current culture.
                    oPort.WriteLine(LineText(FooterDetails(12, "Date:", DateOrder), True, False, 0, 1, 56))
                    oPort.WriteLine(LineText(FooterDetails(12, "Customer:", CustomerName), True, False, 0, 1, 56))
                    oPort.WriteLine(LineText(FooterDetails(12, "Customer No:", CustomerNo), True, False, 0, 1, 56))
                    oPort.WriteLine(LineText(FooterDetails(12, "Staff:", strStaffName), True, False, 0, 1, 56))
                    oPort.WriteLine(LineText("", False, False, 0, 1, 56))

                    If Not MessageToCustomer.Trim = "" Then
                        oPort.WriteLine(LineText(MessageToCustomer, True, False, 2, 3, 54))
                    End If

                    ' The print time uses the current culture's default date and time format.
                    oPort.WriteLine(LineText("Printed on      " & System.DateTime.Now, False, False, 3, 1, 56))
                    oPort.WriteLine(Chr(27) & "R" & Chr(0))
                    ' PartialCut(oPort, 1) sends a count of 3 in its first command before the
                    ' second command.
                    PartialCut(oPort, 1)
                End If
            End If
        Catch ex As Exception
            ' Failures are reported here and not rethrown, so the method returns normally either
            ' way.
            MsgBox("Receipt printing failed.", MsgBoxStyle.Critical, "calritro connect")
        Finally

            ' oPort is the module field, so after this block it holds a disposed port until the
            ' next call assigns a new one.
            If oPort IsNot Nothing Then
                If oPort.IsOpen = True Then
                    oPort.Close()
                End If

                oPort.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Eight data bits, no parity and one stop bit; the port name and baud rate come from the
    ''' repair token session settings. Must run before the port is opened.
    ''' </summary>
    Private Sub SetPortDetailsForRepairToken()
        Try

            oPort.PortName = cSession.ComPortForRepairToken
            oPort.DataBits = 8
            oPort.BaudRate = cSession.BaudRateForRepairToken
            oPort.StopBits = IO.Ports.StopBits.One
            oPort.Parity = IO.Ports.Parity.None
            oPort.WriteBufferSize = 4000
            oPort.ReadBufferSize = 4000
            oPort.DiscardNull = False

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Same as SetPortDetailsForRepairToken but with the general ComPort and BaudRate session
    ''' settings.
    ''' </summary>
    Private Sub SetPortDetails()

        Try
            oPort.PortName = cSession.ComPort
            oPort.DataBits = 8
            oPort.BaudRate = cSession.BaudRate
            oPort.StopBits = IO.Ports.StopBits.One
            oPort.Parity = IO.Ports.Parity.None
            oPort.WriteBufferSize = 4000
            oPort.ReadBufferSize = 4000
            oPort.DiscardNull = False
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Writes two commands on the port, each followed by the port's NewLine: the first carries
    ''' EmptyLines + 2 as its count byte and the second has none. The port must already be open.
    ''' </summary>
    Public Sub PartialCut(ByVal oPort As System.IO.Ports.SerialPort, ByVal EmptyLines As Integer)
        oPort.WriteLine(Chr(27) & "d" & Chr(EmptyLines + 2))
        oPort.WriteLine(Chr(27) & "i")
    End Sub

    ''' <summary>
    ''' Writes one fixed command line on the given port, which must already be open; the port is
    ''' neither opened nor closed here.
    ''' </summary>
    Private Sub OpenCashDrawer(ByVal oPort As System.IO.Ports.SerialPort)
        oPort.WriteLine(Chr(27) & "p" & Chr(48) & Chr(55) & Chr(121))
    End Sub

    ''' <summary>
    ''' Builds one printer line: the text is wrapped and aligned within StartPosition..EndPosition
    ''' (1 left, 2 centre, 3 right, any other value leaves it as is) and prefixed with a
    ''' three-character mode command chosen by the bold and underline flags. The prefix is placed
    ''' once, before the first wrapped line only.
    ''' </summary>
    Public Function LineText(ByVal Text As String, ByVal IsBold As Boolean, ByVal IsUnderLine As Boolean, ByVal TextAlign As Integer, Optional ByVal StartPosition As Integer = 1, Optional ByVal EndPosition As Integer = 56) As String

        Select Case TextAlign
        '1 for left alignment, 2 for center and 3 for right alignment
            Case 1
                Text = LeftAlign(Text, StartPosition, EndPosition)
            Case 2
                Text = MiddleAlign(Text, StartPosition, EndPosition)
            Case 3
                Text = RightAlign(Text, StartPosition, EndPosition)
        End Select

        If IsBold Then
            If IsUnderLine Then
                Return Chr(27) & "!" & Chr(137) & Text
            Else
                Return Chr(27) & "!" & Chr(9) & Text
            End If
        Else
            If IsUnderLine Then
                Return Chr(27) & "!" & Chr(129) & Text
            Else
                Return Chr(27) & "!" & Chr(1) & Text
            End If

        End If
    End Function
    ''' <summary>
    ''' Centres text in a field of EndPosition + 1 - StartPosition columns, cutting longer text into
    ''' field-wide pieces joined by CRLF. Each piece gets StartPosition - 1 + Int((width - trimmed
    ''' length) / 2) spaces; e.g. ABC in 3..54 has width 52 and 2 + Int(49 / 2) = 26 spaces. Blank
    ''' text returns an empty string.
    ''' </summary>
    Private Function MiddleAlign(ByVal Text As String, Optional ByVal iStartPosition As Integer = 1, Optional ByVal EndPosition As Integer = 56) As String
        Dim iActualColumnCount, iTextOriginalLength, iStart As Integer
        Dim sReplaceValue As String = ""
        Dim sSubString As String = ""
        Dim sFullString As String = ""

        iActualColumnCount = EndPosition + 1 - iStartPosition
        sReplaceValue = Text
        ' The loop ends when the remaining text is blank, so a trailing piece made only of spaces
        ' is not emitted.
        Do Until sReplaceValue.Trim = ""
            iTextOriginalLength = sReplaceValue.Trim.Length
            If iActualColumnCount >= iTextOriginalLength Then
                iStart = iStartPosition - 1 + Int((iActualColumnCount - iTextOriginalLength) / 2)
                If sFullString.Trim = "" Then
                    sFullString = Space(iStart) & sReplaceValue
                Else
                    sFullString = sFullString & Chr(13) & Chr(10) & Space(iStart) & sReplaceValue
                End If
                sReplaceValue = ""
            Else
                ' Mid is 1-based, so this takes the first width characters and the later Mid call
                ' continues from character width + 1.
                sSubString = Mid(sReplaceValue, 1, iActualColumnCount)
                iTextOriginalLength = sSubString.Trim.Length
                iStart = iStartPosition - 1 + Int((iActualColumnCount - iTextOriginalLength) / 2)
                If sFullString.Trim = "" Then
                    sFullString = Space(iStart) & sSubString
                Else
                    sFullString = sFullString & Chr(13) & Chr(10) & Space(iStart) & sSubString
                End If
                sReplaceValue = Mid(sReplaceValue, iActualColumnCount + 1)
            End If
        Loop
        Return sFullString
    End Function
    ''' <summary>
    ''' Left aligns text at column StartPosition by prefixing StartPosition - 1 spaces, wrapping it
    ''' into pieces of EndPosition + 1 - StartPosition characters, each on a new CRLF line with the
    ''' same indent. Example: a 60-character text in 6..51 gives a 46-character piece and a
    ''' 14-character piece, both after 5 spaces.
    ''' </summary>
    Private Function LeftAlign(ByVal Text As String, Optional ByVal iStartPosition As Integer = 1, Optional ByVal EndPosition As Integer = 56) As String
        Dim iActualColumnCount, iTextOriginalLength, iStart As Integer
        Dim sReplaceValue As String = ""
        Dim sSubString As String = ""
        Dim sFullString As String = ""

        iActualColumnCount = EndPosition + 1 - iStartPosition
        iStart = iStartPosition - 1
        sReplaceValue = Text
        Do Until sReplaceValue.Trim = ""
            iTextOriginalLength = sReplaceValue.Trim.Length
            If iActualColumnCount >= iTextOriginalLength Then
                If sFullString.Trim = "" Then
                    sFullString = Space(iStart) & sReplaceValue
                Else
                    sFullString = sFullString & Chr(13) & Chr(10) & Space(iStart) & sReplaceValue
                End If
                sReplaceValue = ""
            Else
                sSubString = Mid(sReplaceValue, 1, iActualColumnCount)
                iTextOriginalLength = sSubString.Trim.Length
                If sFullString.Trim = "" Then
                    sFullString = Space(iStart) & sSubString
                Else
                    sFullString = sFullString & Chr(13) & Chr(10) & Space(iStart) & sSubString
                End If
                sReplaceValue = Mid(sReplaceValue, iActualColumnCount + 1)
            End If
        Loop
        Return sFullString
    End Function
    ''' <summary>
    ''' Right aligns text so it ends at EndPosition: the indent is StartPosition - 1 plus the unused
    ''' width. Example: £5.00 in 1..10 gets 10 - 5 = 5 spaces. Text wider than the field is cut into
    ''' full-width pieces that fill the field, and the last piece gets its own right-aligned indent.
    ''' </summary>
    Private Function RightAlign(ByVal Text As String, Optional ByVal iStartPosition As Integer = 1, Optional ByVal EndPosition As Integer = 56) As String
        Dim iActualColumnCount, iTextOriginalLength, iStart As Integer
        Dim sReplaceValue As String = ""
        Dim sSubString As String = ""
        Dim sFullString As String = ""
        iActualColumnCount = EndPosition + 1 - iStartPosition
        iStart = iStartPosition - 1
        sReplaceValue = Text

        Do Until sReplaceValue.Trim = ""
            iTextOriginalLength = sReplaceValue.Trim.Length
            If iActualColumnCount >= iTextOriginalLength Then
                iStart = iStartPosition - 1 + (iActualColumnCount - iTextOriginalLength)
                If sFullString.Trim = "" Then
                    sFullString = Space(iStart) & sReplaceValue
                Else
                    sFullString = sFullString & Chr(13) & Chr(10) & Space(iStart) & sReplaceValue
                End If

                sReplaceValue = ""
            Else
                sSubString = Mid(sReplaceValue, 1, iActualColumnCount)
                iTextOriginalLength = sSubString.Trim.Length
                If sFullString.Trim = "" Then
                    sFullString = Space(iStart) & sSubString
                Else
                    sFullString = sFullString & Chr(13) & Chr(10) & Space(iStart) & sSubString
                End If
                sReplaceValue = Mid(sReplaceValue, iActualColumnCount + 1)
            End If
        Loop

        Return sFullString
    End Function
    ''' <summary>
    ''' Formats an item line of 56 columns: the name takes up to 41 characters, any rest wraps onto
    ''' lines left aligned in columns 5..45, and the price is right aligned in a 10-column field
    ''' after padding the name to 41. Quantity is used as that many leading spaces. The price
    ''' -999999999999999 returns just the indented name, without the price or the wrapped rest.
    ''' </summary>
    Private Function DetailLine(ByVal Quantity As Integer, ByVal ProductName As String, ByVal Price As Decimal, ByVal CurrencySymbol As String) As String
        Dim LeftCol, RightCol, ProductNameGap, iActualColumnCount, iTextActualCount, iStart As Integer
        Dim sSubString As String = ""
        Dim sFullString As String = ""
        Dim sRestPortion As String = ""

        LeftCol = 3
        RightCol = 10
        ProductNameGap = 1

        'First column count is also included
        iTextActualCount = 41
        iActualColumnCount = 56

        If iTextActualCount >= ProductName.Trim.Length Then
            sSubString = ProductName.Trim
        Else
            sSubString = Mid(ProductName, 1, iTextActualCount)
            sRestPortion = Mid(ProductName, iTextActualCount + 1)
        End If

        If Not sRestPortion.Trim = "" Then
            sRestPortion = Chr(13) & Chr(10) & LeftAlign(sRestPortion, LeftCol + ProductNameGap + 1, iActualColumnCount - (RightCol + ProductNameGap))
        End If

        ' Padding that brings the name to 41 columns before the one-column gap and the price
        ' field.
        iStart = iTextActualCount - sSubString.Trim.Length
        If Price = -999999999999999D Then
            If Quantity > 0 Then
                sFullString = Space(Quantity) & sSubString
            Else
                sFullString = sSubString
            End If
        Else

            If Quantity > 0 Then
                sFullString = Space(Quantity) & sSubString & Space(ProductNameGap + iStart) & RightAlign((CurrencySymbol & Math.Round(Price, 2)).Trim, 1, 10) & sRestPortion
            Else
                sFullString = sSubString & Space(ProductNameGap + iStart) & RightAlign((CurrencySymbol & Math.Round(Price, 2)).Trim, 1, 10) & sRestPortion
            End If


        End If
        Return sFullString
    End Function
    ''' <summary>
    ''' Builds a line of up to four right-aligned 12-column fields: field 1 fills columns 6..17, and
    ''' one space precedes each further field. Example: Dep.Taken gets 8 leading spaces to fill
    ''' columns 1..17. A blank Part1 is replaced by 18 spaces so field 2 still starts at column 19;
    ''' other blank parts produce no text, so with Part2 blank Part3 starts at column 20.
    ''' </summary>
    Private Function SummaryLine(ByVal Part1 As String, ByVal Part2 As String, ByVal Part3 As String, ByVal Part4 As String) As String
        Dim LeftCol, RightCol, Col3, Col4, StartPosition, EndPosition As Integer
        Dim GapBetweenCols As Integer = 1
        Dim FixedColCount As Integer = 6
        Dim TotalUsed As Integer
        Dim sFullString As String = ""

        LeftCol = 12
        RightCol = 12
        Col3 = 12
        Col4 = 12
        TotalUsed = 0
        StartPosition = 1
        EndPosition = 56

        If Part1.Trim = "" Then
            TotalUsed = LeftCol + FixedColCount - 1
        End If

        sFullString = RightAlign(Part1, FixedColCount, LeftCol + FixedColCount - 1) & Space(GapBetweenCols + TotalUsed) & RightAlign(Part2, 1, RightCol) & Space(GapBetweenCols) & RightAlign(Part3, 1, Col3) & Space(GapBetweenCols) & RightAlign(Part4, 1, Col4)

        Return sFullString
    End Function
    ''' <summary>
    ''' Formats a payment line: the type name is indented 7 spaces and padded to 36 columns, the
    ''' amount is right aligned in 12 columns after one space, and an over-long name wraps onto
    ''' lines in columns 8..43, for 56 columns in all.
    ''' </summary>
    Private Function PaymentLine(ByVal PaymentType As String, ByVal Payment As Decimal, ByVal CurrencySymbol As String) As String
        Dim LeftCol, RightCol, Gap, iActualColumnCount, iTextActualCount, iStart As Integer
        Dim sSubString As String = ""
        Dim sFullString As String = ""
        Dim sRestPortion As String = ""

        'First Column and second column
        LeftCol = 8
        RightCol = 12

        'Gap between the columns
        Gap = 1

        iActualColumnCount = 56

        iTextActualCount = iActualColumnCount - (LeftCol + RightCol + Gap - 1)
        If iTextActualCount >= PaymentType.Trim.Length Then
            sSubString = PaymentType.Trim
        Else
            sSubString = Mid(PaymentType, 1, iTextActualCount)
            sRestPortion = Mid(PaymentType, iTextActualCount + 1)
        End If

        If Not sRestPortion.Trim = "" Then
            sRestPortion = Chr(13) & Chr(10) & LeftAlign(sRestPortion, LeftCol, iActualColumnCount - (RightCol + Gap))
        End If

        iStart = iTextActualCount - sSubString.Trim.Length

        sFullString = LeftAlign(sSubString, LeftCol, 56) & Space(Gap + iStart) & RightAlign((CurrencySymbol & Math.Round(Payment, 2)).Trim, 1, 12) & sRestPortion

        Return sFullString
    End Function
    ''' <summary>
    ''' Formats a label and value: the label starts at column 1 and is padded to LableLength, one
    ''' space follows, and the value starts at column LableLength + 2, with overflow wrapped and
    ''' left aligned from that column to 56. Example: Staff: with LableLength 12 gets 1 + 6 spaces,
    ''' so the value begins at column 14 and has 43 columns per line.
    ''' </summary>
    Private Function FooterDetails(ByVal LableLength As Integer, ByVal LablaName As String, ByVal Description As String) As String
        Dim LeftColumn, GapBetweenColumn, iActualColumnCount, iTextActualCount, iStart As Integer
        Dim sSubString As String = ""
        Dim sFullString As String = ""
        Dim sRestPortion As String = ""
        Dim iActualGap As Integer
        LeftColumn = 1
        GapBetweenColumn = 1

        iActualColumnCount = 56

        iActualGap = LableLength - LablaName.Trim.Length

        ' With LeftColumn 1 and a one-column gap the value column is LableLength + 2, the column
        ' where wrapped lines also start.
        iStart = LeftColumn + LableLength + GapBetweenColumn
        iTextActualCount = iActualColumnCount + 1 - iStart
        If iTextActualCount >= Description.Trim.Length Then
            sSubString = Description
        Else
            sSubString = Mid(Description, 1, iTextActualCount)
            sRestPortion = Mid(Description, iTextActualCount + 1)
        End If

        If Not sRestPortion.Trim = "" Then
            sRestPortion = Chr(13) & Chr(10) & LeftAlign(sRestPortion, iStart, iActualColumnCount)
        End If

        sFullString = LeftAlign(LablaName, LeftColumn, 56) & Space(GapBetweenColumn) & Space(iActualGap) & LeftAlign(sSubString, 1, 56) & sRestPortion

        Return sFullString
    End Function
    ''' <summary>
    ''' Returns NoOfLines lines, each indented by StartPosition - 1 spaces and holding Character
    ''' once per column from StartPosition to EndPosition, joined by CRLF; a dash from 1 to 56 on
    ''' one line gives 56 dashes.
    ''' </summary>
    Private Function GetCharacterLine(ByVal [Character] As String, ByVal StartPosition As Integer, ByVal EndPosition As Integer, ByVal NoOfLines As Integer) As String
        Dim sFullString As String = ""

        Dim i, j As Integer

        For i = 1 To NoOfLines

            If Not sFullString.Trim = "" Then
                sFullString = sFullString & Chr(13) & Chr(10)
            End If
            sFullString = sFullString & Space(StartPosition - 1)
            For j = StartPosition To EndPosition
                sFullString = sFullString & [Character]
            Next
        Next
        Return sFullString
    End Function

#End Region

End Module
