' Client-side SOAP proxy calls for remote operations covering connection searches, reference data,
' a business URL fragment, B2B customer saving, a handset tariff matrix, proof fields and supplier
' site codes. Every operation shown has a pair of Async overloads and a private completion
' handler, and all but the Byte search also have a blocking function. A blocking function packs
' its arguments into an object array in signature order, calls Invoke, and takes element 0 of the
' returned array as the typed result. An Async overload starts the same call with InvokeAsync, and
' the shorter overload passes Nothing as user state. When the response arrives, the handler turns
' the framework's InvokeCompletedEventArgs into an operation-specific Completed event. Each
' operation's SendOrPostCallback field is created on first async use and then reused, while the
' SOAP action and wire names come from each function's SoapDocumentMethodAttribute.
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
        ''' Cached completion delegate for the Byte search. It stays Nothing until the first async
        ''' call and is then reused by every later call on this proxy instance.
        ''' </summary>
        Private SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for the non-Byte search, kept apart from the Byte one so each
        ''' raises its own Completed event.
        ''' </summary>
        Private SearchConnectionsWithNetworkIntegTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetReferenceData, filled lazily by GetReferenceDataAsync.
        ''' </summary>
        Private GetReferenceDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBusinessURLPartOperationCompleted As System.Threading.SendOrPostCallback
        
        Private B2BCustomerSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the tariff matrix call, whose result is a byte array rather than
        ''' a DataSet.
        ''' </summary>
        Private SaleHandsetTariffMatrixByteListWithGPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListProofFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListProofFieldValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListProofFieldValueForProofOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetSupplierSiteCode. As with the other callback fields, only the
        ''' matching Async overload assigns it.
        ''' </summary>
        Private GetSupplierSiteCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This convenience overload forwards every argument unchanged and supplies Nothing as
        ''' userState, so the Completed event reports a UserState of Nothing for this call.
        ''' </summary>
        Public Overloads Sub SearchConnectionsWithNetworkIntegTransactionByteAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean)
            ' Argument order here has to match the longer overload exactly. Many neighbouring
            ' parameters share a type (several Dates, Integers, Booleans and Strings), so a swap
            ' would still compile.
            Me.SearchConnectionsWithNetworkIntegTransactionByteAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async overload. userState travels with the call and comes back
        ''' unchanged in the Completed event's UserState, which lets a handler match each result to
        ''' its request.
        ''' </summary>
        Public Overloads Sub SearchConnectionsWithNetworkIntegTransactionByteAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean, ByVal userState As Object)
            ' The delegate is built once and stored in its field, so later async calls reuse the
            ' same instance instead of creating a new one.
            If (Me.SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted Is Nothing) Then
                Me.SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted = AddressOf Me.OnSearchConnectionsWithNetworkIntegTransactionByteOperationCompleted
            End If
            ' InvokeAsync returns at once. The first string names the proxy method whose SOAP
            ' metadata drives serialization, and the array values are serialized by position
            ' against that method's parameters, so their order must follow it.
            Me.InvokeAsync("SearchConnectionsWithNetworkIntegTransactionByte", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction}, Me.SearchConnectionsWithNetworkIntegTransactionByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the cached delegate when the Byte search finishes, fails or is cancelled.
        ''' arg carries the framework's outcome object.
        ''' </summary>
        Private Sub OnSearchConnectionsWithNetworkIntegTransactionByteOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent field is the hidden delegate VB keeps for the event. It is
            ' Nothing when no handler is attached, and in that case the finished call's results
            ' and any error are silently discarded.
            If (Not (Me.SearchConnectionsWithNetworkIntegTransactionByteCompletedEvent) Is Nothing) Then
                ' Results holds the decoded response values, Error is set when the call failed,
                ' and Cancelled reports cancellation. All four values go into the event args as
                ' they are.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchConnectionsWithNetworkIntegTransactionByteCompleted(Me, New SearchConnectionsWithNetworkIntegTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the request and response element names end in TrasactionID, which
        ''' differs from this function's name. What the server sees depends on the attribute, while
        ''' the Invoke call below depends on the function name. The SoapHeaderAttribute adds the
        ''' value held in the member it names as a SOAP header on this request, so that member
        ''' should be set before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnectionsWithNetworkTrasactionI"& _ 
            "D", RequestElementName:="SearchConnectionsWithNetworkTrasactionID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SearchConnectionsWithNetworkTrasactionIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function SearchConnectionsWithNetworkIntegTransaction(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SearchConnectionsWithNetworkTrasactionIDResult")> System.Data.DataSet
            ' Blocks the calling thread until the response arrives. A SOAP fault surfaces from
            ' Invoke as an exception rather than as a returned value.
            Dim results() As Object = Me.Invoke("SearchConnectionsWithNetworkIntegTransaction", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction})
            ' results(0) is the single return value. CType yields Nothing if the response carried
            ' no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This short form of the non-Byte async search passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SearchConnectionsWithNetworkIntegTransactionAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean)
            Me.SearchConnectionsWithNetworkIntegTransactionAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same seventeen search parameters as the blocking function above, plus
        ''' userState.
        ''' </summary>
        Public Overloads Sub SearchConnectionsWithNetworkIntegTransactionAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean, ByVal userState As Object)
            ' This delegate is stored separately from the Byte variant's, so the two searches
            ' never share a completion path.
            If (Me.SearchConnectionsWithNetworkIntegTransactionOperationCompleted Is Nothing) Then
                Me.SearchConnectionsWithNetworkIntegTransactionOperationCompleted = AddressOf Me.OnSearchConnectionsWithNetworkIntegTransactionOperationCompleted
            End If
            ' The operation name matches the blocking function above, so this call uses that
            ' function's attributes. That includes the TrasactionID wire names and the SOAP
            ' header.
            Me.InvokeAsync("SearchConnectionsWithNetworkIntegTransaction", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction}, Me.SearchConnectionsWithNetworkIntegTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the non-Byte search. It raises its event only when a subscriber
        ''' exists.
        ''' </summary>
        Private Sub OnSearchConnectionsWithNetworkIntegTransactionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the DataSet produced by the search is dropped.
            If (Not (Me.SearchConnectionsWithNetworkIntegTransactionCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always handing this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through so the event args can
                ' expose the DataSet or the failure.
                RaiseEvent SearchConnectionsWithNetworkIntegTransactionCompleted(Me, New SearchConnectionsWithNetworkIntegTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request, response and result element names are all set explicitly here and differ
        ''' from the method name. The strings given to Invoke and InvokeAsync must still be
        ''' GetReferenceData.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Get Reference Data", RequestElementName:="Get Reference Data", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Get Reference DataResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReferenceData(ByVal DataType() As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("Get Reference DataResult")> System.Data.DataSet
            ' DataType is placed in the argument list as one element holding the whole integer
            ' array, not spread into separate values, so the server gets it as a single parameter.
            Dim results() As Object = Me.Invoke("GetReferenceData", New Object() {DataType, strDealerCode})
            ' The reply is read from results(0) as a DataSet, and is Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Async shortcut that supplies Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetReferenceDataAsync(ByVal DataType() As Integer, ByVal strDealerCode As String)
            Me.GetReferenceDataAsync(DataType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async form. It follows the same lazy delegate setup as the other operations.
        ''' </summary>
        Public Overloads Sub GetReferenceDataAsync(ByVal DataType() As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetReferenceDataOperationCompleted Is Nothing) Then
                Me.GetReferenceDataOperationCompleted = AddressOf Me.OnGetReferenceDataOperationCompleted
            End If
            ' Arguments go in the same order as the blocking call: the type array first, then the
            ' dealer code.
            Me.InvokeAsync("GetReferenceData", New Object() {DataType, strDealerCode}, Me.GetReferenceDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises GetReferenceDataCompleted when at least one handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetReferenceDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetReferenceDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw outcome in the operation-specific args type, so handlers get their
                ' result through that type.
                RaiseEvent GetReferenceDataCompleted(Me, New GetReferenceDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No element names are set here, so the request and response elements default to the
        ''' method name, GetBusinessURLPart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetBusinessURLPart", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBusinessURLPart() As String
            ' New Object(-1) {} is an empty array with an upper bound of -1, which matches an
            ' operation that takes no parameters.
            Dim results() As Object = Me.Invoke("GetBusinessURLPart", New Object(-1) {})
            ' The result is a String. CType returns Nothing if the response held no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The parameterless async form passes Nothing as state.
        ''' </summary>
        Public Overloads Sub GetBusinessURLPartAsync()
            Me.GetBusinessURLPartAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only argument, because the operation itself takes none.
        ''' </summary>
        Public Overloads Sub GetBusinessURLPartAsync(ByVal userState As Object)
            If (Me.GetBusinessURLPartOperationCompleted Is Nothing) Then
                Me.GetBusinessURLPartOperationCompleted = AddressOf Me.OnGetBusinessURLPartOperationCompleted
            End If
            ' An empty argument array is sent here as well, mirroring the blocking call.
            Me.InvokeAsync("GetBusinessURLPart", New Object(-1) {}, Me.GetBusinessURLPartOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the URL-part call. It raises its event only when a handler
        ''' exists.
        ''' </summary>
        Private Sub OnGetBusinessURLPartOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBusinessURLPartCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBusinessURLPartCompleted(Me, New GetBusinessURLPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Every input except the dealer code is a DataSet, and each one is serialized whole into
        ''' the SOAP request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/B2BCustomerSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function B2BCustomerSave(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order matters: ContactCommunication sits fifth, between dsCustomerType and
            ' dsCustomerExternalConnection, matching the signature position by position.
            Dim results() As Object = Me.Invoke("B2BCustomerSave", New Object() {dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode})
            ' The saved outcome comes back as a DataSet in results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async shortcut forwards all seven arguments and passes Nothing as state.
        ''' </summary>
        Public Overloads Sub B2BCustomerSaveAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String)
            Me.B2BCustomerSaveAsync(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async save. It uses the same positional argument order as the blocking
        ''' B2BCustomerSave.
        ''' </summary>
        Public Overloads Sub B2BCustomerSaveAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.B2BCustomerSaveOperationCompleted Is Nothing) Then
                Me.B2BCustomerSaveOperationCompleted = AddressOf Me.OnB2BCustomerSaveOperationCompleted
            End If
            ' The same seven-element array is built as in the blocking call, so both paths send
            ' identical payloads.
            Me.InvokeAsync("B2BCustomerSave", New Object() {dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode}, Me.B2BCustomerSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the save. Without a handler attached, any save error reported in
        ''' Error goes unseen.
        ''' </summary>
        Private Sub OnB2BCustomerSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.B2BCustomerSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent B2BCustomerSaveCompleted(Me, New B2BCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return element is typed base64Binary, so the serializer decodes the base64 text in
        ''' the response into the Byte array returned below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteListWithGP", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleHandsetTariffMatrixByteListWithGP(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' All eleven arguments are serialized in signature order. The two Booleans, bDisplayGP
            ' and bAllowNonSaleStaffCommission, sit at positions eight and eleven and are easy to
            ' swap when editing.
            Dim results() As Object = Me.Invoke("SaleHandsetTariffMatrixByteListWithGP", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission})
            ' results(0) is cast to a Byte array rather than a DataSet, unlike most operations
            ' here.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The async shortcut passes Nothing as userState after the eleven arguments.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixByteListWithGPAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean)
            Me.SaleHandsetTariffMatrixByteListWithGPAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async tariff-matrix call. The result reaches handlers through the Completed
        ''' event args, not as a return value.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixByteListWithGPAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal userState As Object)
            If (Me.SaleHandsetTariffMatrixByteListWithGPOperationCompleted Is Nothing) Then
                Me.SaleHandsetTariffMatrixByteListWithGPOperationCompleted = AddressOf Me.OnSaleHandsetTariffMatrixByteListWithGPOperationCompleted
            End If
            ' The argument array must stay identical in order to the blocking call's array above.
            Me.InvokeAsync("SaleHandsetTariffMatrixByteListWithGP", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission}, Me.SaleHandsetTariffMatrixByteListWithGPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the tariff matrix. It raises the event only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSaleHandsetTariffMatrixByteListWithGPOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleHandsetTariffMatrixByteListWithGPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleHandsetTariffMatrixByteListWithGPCompleted(Me, New SaleHandsetTariffMatrixByteListWithGPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and response elements default to the method name, ListProofField, because no
        ''' element names are given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProofField", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProofField(ByVal ProofFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The ID and dealer code are sent in signature order.
            Dim results() As Object = Me.Invoke("ListProofField", New Object() {ProofFieldID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async shortcut passes Nothing as state.
        ''' </summary>
        Public Overloads Sub ListProofFieldAsync(ByVal ProofFieldID As Integer, ByVal strDealerCode As String)
            Me.ListProofFieldAsync(ProofFieldID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async form for ListProofField, with a lazily created completion delegate.
        ''' </summary>
        Public Overloads Sub ListProofFieldAsync(ByVal ProofFieldID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListProofFieldOperationCompleted Is Nothing) Then
                Me.ListProofFieldOperationCompleted = AddressOf Me.OnListProofFieldOperationCompleted
            End If
            Me.InvokeAsync("ListProofField", New Object() {ProofFieldID, strDealerCode}, Me.ListProofFieldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler. It discards the outcome when no subscriber exists.
        ''' </summary>
        Private Sub OnListProofFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListProofFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListProofFieldCompleted(Me, New ListProofFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as ListProofField, but keyed by ProofFieldValueID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProofFieldValue", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProofFieldValue(ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The value ID goes first and the dealer code second.
            Dim results() As Object = Me.Invoke("ListProofFieldValue", New Object() {ProofFieldValueID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async shortcut passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListProofFieldValueAsync(ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String)
            Me.ListProofFieldValueAsync(ProofFieldValueID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async form for ListProofFieldValue.
        ''' </summary>
        Public Overloads Sub ListProofFieldValueAsync(ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListProofFieldValueOperationCompleted Is Nothing) Then
                Me.ListProofFieldValueOperationCompleted = AddressOf Me.OnListProofFieldValueOperationCompleted
            End If
            Me.InvokeAsync("ListProofFieldValue", New Object() {ProofFieldValueID, strDealerCode}, Me.ListProofFieldValueOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises ListProofFieldValueCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnListProofFieldValueOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListProofFieldValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListProofFieldValueCompleted(Me, New ListProofFieldValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists field values for a given ProofID rather than for a single field or value ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProofFieldValueForProof", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProofFieldValueForProof(ByVal ProofID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ProofID and the dealer code are sent in that order.
            Dim results() As Object = Me.Invoke("ListProofFieldValueForProof", New Object() {ProofID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async shortcut passes Nothing as state.
        ''' </summary>
        Public Overloads Sub ListProofFieldValueForProofAsync(ByVal ProofID As Integer, ByVal strDealerCode As String)
            Me.ListProofFieldValueForProofAsync(ProofID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async form. It shares the lazy delegate pattern with every other operation
        ''' here.
        ''' </summary>
        Public Overloads Sub ListProofFieldValueForProofAsync(ByVal ProofID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListProofFieldValueForProofOperationCompleted Is Nothing) Then
                Me.ListProofFieldValueForProofOperationCompleted = AddressOf Me.OnListProofFieldValueForProofOperationCompleted
            End If
            Me.InvokeAsync("ListProofFieldValueForProof", New Object() {ProofID, strDealerCode}, Me.ListProofFieldValueForProofOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the per-proof value list.
        ''' </summary>
        Private Sub OnListProofFieldValueForProofOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListProofFieldValueForProofCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListProofFieldValueForProofCompleted(Me, New ListProofFieldValueForProofCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and response elements default to the method name, GetSupplierSiteCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSupplierSiteCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSupplierSiteCode(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The three integer keys are easy to mix up because they share a type. They are sent
            ' as ProductID, SupplierID, SiteID, then the dealer code.
            Dim results() As Object = Me.Invoke("GetSupplierSiteCode", New Object() {ProductID, SupplierID, SiteID, strDealerCode})
            ' The lookup result arrives as a DataSet in results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async shortcut forwards the four keys and passes Nothing as state.
        ''' </summary>
        Public Overloads Sub GetSupplierSiteCodeAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.GetSupplierSiteCodeAsync(ProductID, SupplierID, SiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async form. userState comes back unchanged in the Completed event.
        ''' </summary>
        Public Overloads Sub GetSupplierSiteCodeAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetSupplierSiteCodeOperationCompleted Is Nothing) Then
                Me.GetSupplierSiteCodeOperationCompleted = AddressOf Me.OnGetSupplierSiteCodeOperationCompleted
            End If
            ' The array order matches the blocking call above.
            Me.InvokeAsync("GetSupplierSiteCode", New Object() {ProductID, SupplierID, SiteID, strDealerCode}, Me.GetSupplierSiteCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the supplier site code lookup.
        ''' </summary>
        Private Sub OnGetSupplierSiteCodeOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the result is lost, when no handler is subscribed.
            If (Not (Me.GetSupplierSiteCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSupplierSiteCodeCompleted(Me, New GetSupplierSiteCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
