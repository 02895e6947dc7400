' Calls a remote SOAP service from the client, covering staff commission calculation, login
' checks, gross-profit and product reports, and import and export configuration. Each operation
' has three entry points. A blocking function packs its arguments into an Object array in the
' service's parameter order, passes them to the base class Invoke, and reads the returned array by
' position. An Async overload without state forwards Nothing as the user state. An Async overload
' with state creates and caches a completion delegate in a field on first use, then starts
' InvokeAsync. When a call ends, a private callback casts its argument to InvokeCompletedEventArgs
' and raises the matching Completed event only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This method is the completion callback for the staff commission GP breakdown report. The
        ''' base class calls it with an InvokeCompletedEventArgs typed as Object once the
        ''' asynchronous request ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnStaffCommissionGPBreakDownReportOperationCompleted(ByVal arg As Object)
            ' For every event, Visual Basic declares a hidden field named after the event with the
            ' suffix Event. That field stays Nothing until a handler is added, so with no
            ' subscriber the outcome is dropped and no event args object is built.
            If (Not (Me.StaffCommissionGPBreakDownReportCompletedEvent) Is Nothing) Then
                ' This cast throws InvalidCastException if the base class ever passes anything
                ' other than InvokeCompletedEventArgs, so the callback must only be registered
                ' through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' event args. When Error is set, Results carries no usable return value, so
                ' handlers should check Error first.
                RaiseEvent StaffCommissionGPBreakDownReportCompleted(Me, New StaffCommissionGPBreakDownReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CalculateSaleOrderStaffCommission", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateSaleOrderStaffCommission(ByRef dtSaleOrderDetail As System.Data.DataTable, ByRef dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal strDealerCode As String) As Decimal
            ' The element order must match the service's parameter order, because Invoke
            ' serializes the array positionally. The returned array holds the function result at
            ' index 0, followed by the ByRef values in declaration order. For example, {12.5D,
            ' detailTable, componentTable} gives a commission of 12.5 plus both updated tables.
            Dim results() As Object = Me.Invoke("CalculateSaleOrderStaffCommission", New Object() {dtSaleOrderDetail, dtConnectionComponent, SaleDate, bUpdateDataTable, strDealerCode})
            ' Because the parameter is ByRef, the caller's variable is replaced by the table
            ' deserialized from the response. Any reference the caller kept to the old table still
            ' points to the unchanged original.
            dtSaleOrderDetail = CType(results(1),System.Data.DataTable)
            ' Index 2 corresponds to dtConnectionComponent, the second ByRef parameter. Swapping
            ' the order of the two ByRef parameters would silently swap the tables the caller
            ' receives.
            dtConnectionComponent = CType(results(2),System.Data.DataTable)
            ' The boxed result is converted from Object to Decimal. If the response lacked the
            ' value, this conversion would not produce a number.
            Return CType(results(0),Decimal)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CalculateSaleOrderStaffCommissionAsync(ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal strDealerCode As String)
            ' Forwarding Nothing as the user state means this call cannot be singled out later by
            ' state, for example when cancelling one of several outstanding calls.
            Me.CalculateSaleOrderStaffCommissionAsync(dtSaleOrderDetail, dtConnectionComponent, SaleDate, bUpdateDataTable, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CalculateSaleOrderStaffCommissionAsync(ByVal dtSaleOrderDetail As System.Data.DataTable, ByVal dtConnectionComponent As System.Data.DataTable, ByVal SaleDate As Date, ByVal bUpdateDataTable As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per instance and reused on every later call, so all
            ' calls for this operation share one callback.
            If (Me.CalculateSaleOrderStaffCommissionOperationCompleted Is Nothing) Then
                Me.CalculateSaleOrderStaffCommissionOperationCompleted = AddressOf Me.OnCalculateSaleOrderStaffCommissionOperationCompleted
            End If
            ' InvokeAsync returns before the response arrives. The tables are passed ByVal here,
            ' so the caller's variables are never replaced; the updated tables reach the caller
            ' only through the Results array in the completion event. The base class rejects a
            ' non-Nothing userState that is already in use by an outstanding call.
            Me.InvokeAsync("CalculateSaleOrderStaffCommission", New Object() {dtSaleOrderDetail, dtConnectionComponent, SaleDate, bUpdateDataTable, strDealerCode}, Me.CalculateSaleOrderStaffCommissionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the commission calculation. It follows the same pattern as the
        ''' other callbacks in the class, differing only in the event it raises and the typed args
        ''' it builds.
        ''' </summary>
        Private Sub OnCalculateSaleOrderStaffCommissionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a finished calculation is discarded, including any error
            ' it reported.
            If (Not (Me.CalculateSaleOrderStaffCommissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same layout as the blocking call: the commission at index 0
                ' and the two tables at 1 and 2.
                RaiseEvent CalculateSaleOrderStaffCommissionCompleted(Me, New CalculateSaleOrderStaffCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UserAuthenticate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAuthenticate(ByVal UserName As String, ByVal Password As String, ByVal strDealerCode As String) As Boolean
            ' UserName, Password and strDealerCode become child elements of the wrapped request in
            ' this exact order. Changing the array order would send values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("UserAuthenticate", New Object() {UserName, Password, strDealerCode})
            ' The single Boolean answer is read from index 0. There are no ByRef parameters, so
            ' the array holds nothing else of use.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UserAuthenticateAsync(ByVal UserName As String, ByVal Password As String, ByVal strDealerCode As String)
            ' Passing Nothing as user state lets several authentication calls run at once without
            ' a duplicate state error. However, none of them can then be told apart by state when
            ' it completes.
            Me.UserAuthenticateAsync(UserName, Password, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UserAuthenticateAsync(ByVal UserName As String, ByVal Password As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached lazily, as for every other operation in the class, so
            ' repeated logins reuse one callback instance.
            If (Me.UserAuthenticateOperationCompleted Is Nothing) Then
                Me.UserAuthenticateOperationCompleted = AddressOf Me.OnUserAuthenticateOperationCompleted
            End If
            ' The three credentials are sent in the same order as in the blocking call. The
            ' Boolean outcome arrives later in the completion event instead of as a return value.
            Me.InvokeAsync("UserAuthenticate", New Object() {UserName, Password, strDealerCode}, Me.UserAuthenticateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for authentication. It runs only after InvokeAsync has been started
        ''' through UserAuthenticateAsync, which registers it.
        ''' </summary>
        Private Sub OnUserAuthenticateOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the login result is lost, so callers must subscribe to
            ' UserAuthenticateCompleted before starting the call.
            If (Not (Me.UserAuthenticateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array. The Boolean is its first element when
                ' Error is Nothing.
                RaiseEvent UserAuthenticateCompleted(Me, New UserAuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPbyTariffCategoryReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPbyTariffCategoryReport(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iChannelID As Integer, ByVal iNetworkID As Integer, ByVal iSiteID As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven values go out positionally: the date range, the channel, network and site
            ' identifiers, the grouping selector and the dealer code. Both Date values are
            ' serialized as XML date-time values.
            Dim results() As Object = Me.Invoke("GPbyTariffCategoryReport", New Object() {dtFromDate, dtToDate, iChannelID, iNetworkID, iSiteID, iGroupBy, strDealerCode})
            ' The report comes back as a DataSet at index 0. The cast fails if the service returns
            ' a different type there.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPbyTariffCategoryReportAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iChannelID As Integer, ByVal iNetworkID As Integer, ByVal iSiteID As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String)
            ' The stateless overload forwards all seven report arguments unchanged, adding Nothing
            ' as the user state.
            Me.GPbyTariffCategoryReportAsync(dtFromDate, dtToDate, iChannelID, iNetworkID, iSiteID, iGroupBy, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPbyTariffCategoryReportAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iChannelID As Integer, ByVal iNetworkID As Integer, ByVal iSiteID As Integer, ByVal iGroupBy As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use. Later report requests on the same
            ' instance reuse it.
            If (Me.GPbyTariffCategoryReportOperationCompleted Is Nothing) Then
                Me.GPbyTariffCategoryReportOperationCompleted = AddressOf Me.OnGPbyTariffCategoryReportOperationCompleted
            End If
            ' The argument array must list the same seven values, in the same order, as the
            ' blocking GPbyTariffCategoryReport.
            Me.InvokeAsync("GPbyTariffCategoryReport", New Object() {dtFromDate, dtToDate, iChannelID, iNetworkID, iSiteID, iGroupBy, strDealerCode}, Me.GPbyTariffCategoryReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the tariff category report. It converts the base class outcome
        ''' into GPbyTariffCategoryReportCompletedEventArgs.
        ''' </summary>
        Private Sub OnGPbyTariffCategoryReportOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is subscribed.
            If (Not (Me.GPbyTariffCategoryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result sits at index 0 of Results when the call succeeded.
                RaiseEvent GPbyTariffCategoryReportCompleted(Me, New GPbyTariffCategoryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldList(ByVal datatype As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' datatype and dealerCode are sent in that order, and the DataSet of fields is read
            ' back from index 0.
            Dim results() As Object = Me.Invoke("ImportFieldList", New Object() {datatype, dealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportFieldListAsync(ByVal datatype As Integer, ByVal dealerCode As String)
            ' The stateless overload delegates to the stateful one with Nothing as the user state.
            Me.ImportFieldListAsync(datatype, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportFieldListAsync(ByVal datatype As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is created once and then reused for every asynchronous field list
            ' request.
            If (Me.ImportFieldListOperationCompleted Is Nothing) Then
                Me.ImportFieldListOperationCompleted = AddressOf Me.OnImportFieldListOperationCompleted
            End If
            ' The request uses the same two arguments as the blocking call. The DataSet arrives
            ' later in the completion event.
            Me.InvokeAsync("ImportFieldList", New Object() {datatype, dealerCode}, Me.ImportFieldListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the field list request. It is only reachable through the
        ''' delegate registered in ImportFieldListAsync.
        ''' </summary>
        Private Sub OnImportFieldListOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the finished request is ignored.
            If (Not (Me.ImportFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation flag and user state are passed through unchanged.
                RaiseEvent ImportFieldListCompleted(Me, New ImportFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportFieldConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldConfigurationList(ByVal datatype As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' This call takes the same two arguments as ImportFieldList but invokes a different
            ' service operation. The string passed to Invoke decides which request is sent, so it
            ' must match this method's name.
            Dim results() As Object = Me.Invoke("ImportFieldConfigurationList", New Object() {datatype, dealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportFieldConfigurationListAsync(ByVal datatype As Integer, ByVal dealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.ImportFieldConfigurationListAsync(datatype, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportFieldConfigurationListAsync(ByVal datatype As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for configuration list requests.
            If (Me.ImportFieldConfigurationListOperationCompleted Is Nothing) Then
                Me.ImportFieldConfigurationListOperationCompleted = AddressOf Me.OnImportFieldConfigurationListOperationCompleted
            End If
            ' The argument order is datatype, then dealerCode, matching the blocking call.
            Me.InvokeAsync("ImportFieldConfigurationList", New Object() {datatype, dealerCode}, Me.ImportFieldConfigurationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the configuration list request.
        ''' </summary>
        Private Sub OnImportFieldConfigurationListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is subscribed.
            If (Not (Me.ImportFieldConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The configuration DataSet is the first element of Results on success.
                RaiseEvent ImportFieldConfigurationListCompleted(Me, New ImportFieldConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportFieldMappingGet", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldMappingGet(ByVal configID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' The mapping is looked up by configID for the given dealer. The DataSet returned at
            ' index 0 is the mapping the service sent back.
            Dim results() As Object = Me.Invoke("ImportFieldMappingGet", New Object() {configID, dealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportFieldMappingGetAsync(ByVal configID As Integer, ByVal dealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.ImportFieldMappingGetAsync(configID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportFieldMappingGetAsync(ByVal configID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per instance and reused.
            If (Me.ImportFieldMappingGetOperationCompleted Is Nothing) Then
                Me.ImportFieldMappingGetOperationCompleted = AddressOf Me.OnImportFieldMappingGetOperationCompleted
            End If
            ' configID goes first and dealerCode second, as in the blocking call.
            Me.InvokeAsync("ImportFieldMappingGet", New Object() {configID, dealerCode}, Me.ImportFieldMappingGetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the mapping lookup.
        ''' </summary>
        Private Sub OnImportFieldMappingGetOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result is discarded.
            If (Not (Me.ImportFieldMappingGetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The mapping DataSet is at index 0 of Results when Error is Nothing.
                RaiseEvent ImportFieldMappingGetCompleted(Me, New ImportFieldMappingGetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportFieldMappingSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldMappingSave(ByVal ds As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' The whole DataSet is serialized into the request, including every table and row it
            ' holds, so its size drives the request size. The Integer reply is read from index 0.
            Dim results() As Object = Me.Invoke("ImportFieldMappingSave", New Object() {ds, dealerCode})
            ' This converts the boxed Integer returned by the service for the save.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportFieldMappingSaveAsync(ByVal ds As System.Data.DataSet, ByVal dealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.ImportFieldMappingSaveAsync(ds, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportFieldMappingSaveAsync(ByVal ds As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for mapping saves.
            If (Me.ImportFieldMappingSaveOperationCompleted Is Nothing) Then
                Me.ImportFieldMappingSaveOperationCompleted = AddressOf Me.OnImportFieldMappingSaveOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent, so changes made to it after this
            ' call may or may not be included.
            Me.InvokeAsync("ImportFieldMappingSave", New Object() {ds, dealerCode}, Me.ImportFieldMappingSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the mapping save.
        ''' </summary>
        Private Sub OnImportFieldMappingSaveOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is subscribed.
            If (Not (Me.ImportFieldMappingSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply is at index 0 of Results on success.
                RaiseEvent ImportFieldMappingSaveCompleted(Me, New ImportFieldMappingSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportFieldAuditSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldAuditSave(ByVal ds As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' The call follows the same shape as ImportFieldMappingSave, but the name passed to
            ' Invoke selects the audit save operation instead.
            Dim results() As Object = Me.Invoke("ImportFieldAuditSave", New Object() {ds, dealerCode})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportFieldAuditSaveAsync(ByVal ds As System.Data.DataSet, ByVal dealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.ImportFieldAuditSaveAsync(ds, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportFieldAuditSaveAsync(ByVal ds As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for audit saves.
            If (Me.ImportFieldAuditSaveOperationCompleted Is Nothing) Then
                Me.ImportFieldAuditSaveOperationCompleted = AddressOf Me.OnImportFieldAuditSaveOperationCompleted
            End If
            ' The DataSet and dealer code are sent in that order. The Integer outcome arrives in
            ' the completion event.
            Me.InvokeAsync("ImportFieldAuditSave", New Object() {ds, dealerCode}, Me.ImportFieldAuditSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the audit save.
        ''' </summary>
        Private Sub OnImportFieldAuditSaveOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the save outcome and any error are discarded.
            If (Not (Me.ImportFieldAuditSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply is at index 0 of Results on success.
                RaiseEvent ImportFieldAuditSaveCompleted(Me, New ImportFieldAuditSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportAndSaveCustmorAddress", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportAndSaveCustmorAddress(ByVal customerID As Integer, ByVal customerTypeID As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal dealerCode As String) As Integer
            ' Because of the base64Binary attribute on the data parameter, the byte array travels
            ' as base64 text inside its request element. For example, three bytes become four
            ' base64 characters.
            Dim results() As Object = Me.Invoke("ImportAndSaveCustmorAddress", New Object() {customerID, customerTypeID, data, dealerCode})
            ' The Integer reply from the address import is read from index 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportAndSaveCustmorAddressAsync(ByVal customerID As Integer, ByVal customerTypeID As Integer, ByVal data() As Byte, ByVal dealerCode As String)
            ' The stateless overload forwards the four arguments plus Nothing as the user state.
            Me.ImportAndSaveCustmorAddressAsync(customerID, customerTypeID, data, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportAndSaveCustmorAddressAsync(ByVal customerID As Integer, ByVal customerTypeID As Integer, ByVal data() As Byte, ByVal dealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for address imports.
            If (Me.ImportAndSaveCustmorAddressOperationCompleted Is Nothing) Then
                Me.ImportAndSaveCustmorAddressOperationCompleted = AddressOf Me.OnImportAndSaveCustmorAddressOperationCompleted
            End If
            ' The bytes travel in the same base64 form as in the blocking call, because
            ' serialization uses the metadata of the blocking method named here.
            Me.InvokeAsync("ImportAndSaveCustmorAddress", New Object() {customerID, customerTypeID, data, dealerCode}, Me.ImportAndSaveCustmorAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the address import.
        ''' </summary>
        Private Sub OnImportAndSaveCustmorAddressOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is subscribed.
            If (Not (Me.ImportAndSaveCustmorAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply is at index 0 of Results on success.
                RaiseEvent ImportAndSaveCustmorAddressCompleted(Me, New ImportAndSaveCustmorAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Product Department List", RequestElementName:="Product Department List", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Product Department ListResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepartmentList(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("Product Department ListResult")> System.Data.DataSet
            ' The name passed to Invoke must be this method's own name, DepartmentList, because
            ' the base class looks up the method by that name. The request and response element
            ' names with spaces, set in the attribute, are what actually appear in the SOAP
            ' message.
            Dim results() As Object = Me.Invoke("DepartmentList", New Object() {DepartmentID, ProductTypeID, strDealerCode})
            ' The attribute on the return type reads the result element by its spaced name, then
            ' this line unboxes it from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentListAsync(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.DepartmentListAsync(DepartmentID, ProductTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentListAsync(ByVal DepartmentID As Integer, ByVal ProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for department lists.
            If (Me.DepartmentListOperationCompleted Is Nothing) Then
                Me.DepartmentListOperationCompleted = AddressOf Me.OnDepartmentListOperationCompleted
            End If
            ' As in the blocking call, the string here is the method name, not the spaced element
            ' name used in the message.
            Me.InvokeAsync("DepartmentList", New Object() {DepartmentID, ProductTypeID, strDealerCode}, Me.DepartmentListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the department list.
        ''' </summary>
        Private Sub OnDepartmentListOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result is dropped.
            If (Not (Me.DepartmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The department DataSet is at index 0 of Results on success.
                RaiseEvent DepartmentListCompleted(Me, New DepartmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Product Category List By ProductType", RequestElementName:="Product Category List By ProductType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Product Category List By ProductTypeResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryListByProductType(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("Product Category List By ProductTypeResult")> System.Data.DataSet
            ' Four values go out in order: category, product type, network and dealer code. The
            ' spaced request element name comes from the attribute, while Invoke is keyed by this
            ' method's name.
            Dim results() As Object = Me.Invoke("ProductCategoryListByProductType", New Object() {ProductCategoryID, ProductTypeID, NetworkID, strDealerCode})
            ' The category DataSet is read from index 0 after the response element with the spaced
            ' result name is deserialized.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryListByProductTypeAsync(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.ProductCategoryListByProductTypeAsync(ProductCategoryID, ProductTypeID, NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryListByProductTypeAsync(ByVal ProductCategoryID As Integer, ByVal ProductTypeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for category lists.
            If (Me.ProductCategoryListByProductTypeOperationCompleted Is Nothing) Then
                Me.ProductCategoryListByProductTypeOperationCompleted = AddressOf Me.OnProductCategoryListByProductTypeOperationCompleted
            End If
            ' The four arguments are sent in the same order as the blocking call, and the method
            ' name is used as the Invoke key.
            Me.InvokeAsync("ProductCategoryListByProductType", New Object() {ProductCategoryID, ProductTypeID, NetworkID, strDealerCode}, Me.ProductCategoryListByProductTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the category list.
        ''' </summary>
        Private Sub OnProductCategoryListByProductTypeOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is subscribed.
            If (Not (Me.ProductCategoryListByProductTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The category DataSet is at index 0 of Results on success.
                RaiseEvent ProductCategoryListByProductTypeCompleted(Me, New ProductCategoryListByProductTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportDataCommandList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataCommandList(ByVal EmployeeID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' EmployeeID and dealerCode are sent in that order, and the command list DataSet is
            ' read from index 0.
            Dim results() As Object = Me.Invoke("ExportDataCommandList", New Object() {EmployeeID, dealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandListAsync(ByVal EmployeeID As Integer, ByVal dealerCode As String)
            ' The stateless overload forwards Nothing as the user state.
            Me.ExportDataCommandListAsync(EmployeeID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandListAsync(ByVal EmployeeID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' The callback delegate is cached on first use for export command lists.
            If (Me.ExportDataCommandListOperationCompleted Is Nothing) Then
                Me.ExportDataCommandListOperationCompleted = AddressOf Me.OnExportDataCommandListOperationCompleted
            End If
            ' The argument order matches the blocking ExportDataCommandList call.
            Me.InvokeAsync("ExportDataCommandList", New Object() {EmployeeID, dealerCode}, Me.ExportDataCommandListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the export command list, the last operation in this class.
        ''' </summary>
        Private Sub OnExportDataCommandListOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result is ignored.
            If (Not (Me.ExportDataCommandListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The command list DataSet is at index 0 of Results when Error is Nothing.
                RaiseEvent ExportDataCommandListCompleted(Me, New ExportDataCommandListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
