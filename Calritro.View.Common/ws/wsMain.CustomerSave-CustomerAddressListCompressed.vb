' Client-side SOAP calls to the wsMain service for saving and searching customers, listing
' customer and site addresses, erasing bulk customer data and fetching an aged-debtor report, all
' sent as document/literal wrapped messages. Each operation has a blocking function that calls
' Invoke and casts the first returned element. It also has a pair of async overloads, where the
' shorter one forwards a Nothing user state to the longer one. The longer overload creates a
' completion delegate once, caches it in a per-operation field, and passes the same positional
' argument array to InvokeAsync. When the call ends, the matching On...OperationCompleted handler
' repackages the library's InvokeCompletedEventArgs and raises that operation's Completed event.
' Each operation defined here takes a dealer code string alongside its own arguments.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the CustomerListHeaderOnly asynchronous call. InvokeAsync calls
        ''' it through the synchronization context that was current when the call started, so a
        ''' Windows Forms subscriber is normally called back on its UI thread.
        ''' </summary>
        Private Sub OnCustomerListHeaderOnlyOperationCompleted(ByVal arg As Object)
            ' CustomerListHeaderOnlyCompletedEvent is the backing field Visual Basic generates for
            ' the event. Testing it avoids building event args when no handler is attached, and in
            ' that case the outcome of the call is simply dropped.
            If (Not (Me.CustomerListHeaderOnlyCompletedEvent) Is Nothing) Then
                ' The cast relies on the argument coming from InvokeAsync. Any other object type
                ' passed here would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed over unchanged. Subscribers
                ' should check Error and Cancelled before reading the result.
                RaiseEvent CustomerListHeaderOnlyCompleted(Me, New CustomerListHeaderOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks this method up by the name string, reads its
            ' SoapDocumentMethodAttribute and serializes the array by position. With the Wrapped
            ' style, each value becomes a child element named after the matching parameter, so
            ' renaming dsChanges or strDealerCode changes what the server receives. The call
            ' blocks until the response arrives, and a SOAP fault comes out of here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("CustomerSave", New Object() {dsChanges, strDealerCode})
            ' results(0) is the deserialized return element, and it is the only entry because no
            ' parameter is ByRef. If that element deserializes to Nothing, the cast returns
            ' Nothing instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' The call still starts with a Nothing user state, and the completed event then
            ' reports Nothing as its UserState. Callers that run several saves at once should use
            ' the three-argument overload so they can tell the results apart.
            Me.CustomerSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so later calls reuse the
            ' same instance instead of allocating a new one per request.
            If (Me.CustomerSaveOperationCompleted Is Nothing) Then
                Me.CustomerSaveOperationCompleted = AddressOf Me.OnCustomerSaveOperationCompleted
            End If
            ' InvokeAsync returns at once. userState travels with the request and comes back in
            ' the completed event. Passing the same userState to the base class CancelAsync ends
            ' the call with Cancelled set to true.
            Me.InvokeAsync("CustomerSave", New Object() {dsChanges, strDealerCode}, Me.CustomerSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to CustomerSaveCompletedEventArgs. Its first element
                ' is the same value the synchronous CustomerSave returns from results(0).
                RaiseEvent CustomerSaveCompleted(Me, New CustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EraseBulkCustomerData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EraseBulkCustomerData(ByVal bInfo As Boolean, ByVal bDelete As Boolean, ByVal LogedinEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two Booleans and the Integer are value types, so they are always serialized: the
            ' server receives False or 0 even when the caller means "not set". The parameter name
            ' LogedinEmployeeID is used as the element name on the wire, and changing its spelling
            ' changes the message.
            Dim results() As Object = Me.Invoke("EraseBulkCustomerData", New Object() {bInfo, bDelete, LogedinEmployeeID, strDealerCode})
            ' Returns whatever data set the server sends back, or Nothing if the return element
            ' deserializes to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EraseBulkCustomerDataAsync(ByVal bInfo As Boolean, ByVal bDelete As Boolean, ByVal LogedinEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.EraseBulkCustomerDataAsync(bInfo, bDelete, LogedinEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EraseBulkCustomerDataAsync(ByVal bInfo As Boolean, ByVal bDelete As Boolean, ByVal LogedinEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EraseBulkCustomerDataOperationCompleted Is Nothing) Then
                Me.EraseBulkCustomerDataOperationCompleted = AddressOf Me.OnEraseBulkCustomerDataOperationCompleted
            End If
            ' The argument order must mirror the synchronous call exactly: bInfo, bDelete,
            ' LogedinEmployeeID, then strDealerCode. The serializer pairs values with parameters
            ' by index, so swapping the two Booleans would compile and silently flip their
            ' meaning.
            Me.InvokeAsync("EraseBulkCustomerData", New Object() {bInfo, bDelete, LogedinEmployeeID, strDealerCode}, Me.EraseBulkCustomerDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnEraseBulkCustomerDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.EraseBulkCustomerDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome of the erase reaches callers only through these event args, because
                ' the proxy stores nothing about the finished call.
                RaiseEvent EraseBulkCustomerDataCompleted(Me, New EraseBulkCustomerDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSavewithTransection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSavewithTransection(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same argument shape as CustomerSave, but with its own SOAP action and request
            ' element, so the server handles it as a separate operation. The proxy itself adds
            ' nothing around the call.
            Dim results() As Object = Me.Invoke("CustomerSavewithTransection", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerSavewithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CustomerSavewithTransectionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerSavewithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerSavewithTransectionOperationCompleted Is Nothing) Then
                Me.CustomerSavewithTransectionOperationCompleted = AddressOf Me.OnCustomerSavewithTransectionOperationCompleted
            End If
            ' The array order here must match the synchronous CustomerSavewithTransection. The two
            ' are written separately, and nothing checks that they agree.
            Me.InvokeAsync("CustomerSavewithTransection", New Object() {dsChanges, strDealerCode}, Me.CustomerSavewithTransectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerSavewithTransectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSavewithTransectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the user state that was given to the async call, which lets a
                ' handler match the event to the request that started it.
                RaiseEvent CustomerSavewithTransectionCompleted(Me, New CustomerSavewithTransectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailCustomerSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailCustomerSave(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsCommunicationPreference As System.Data.DataSet, ByVal dsCustomerNetwork As System.Data.DataSet, ByVal dsCustomerSharedAccountManager As System.Data.DataSet) As System.Data.DataSet
            ' Ten values are sent in declaration order. strDealerCode is seventh, between
            ' dsCustomerExternalConnection and dsCommunicationPreference. Adding a parameter
            ' therefore means updating the signature, this array, both async overloads and the
            ' async array together. ContactCommunication has no ds prefix, and that exact name
            ' becomes its request element.
            Dim results() As Object = Me.Invoke("RetailCustomerSave", New Object() {dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode, dsCommunicationPreference, dsCustomerNetwork, dsCustomerSharedAccountManager})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetailCustomerSaveAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsCommunicationPreference As System.Data.DataSet, ByVal dsCustomerNetwork As System.Data.DataSet, ByVal dsCustomerSharedAccountManager As System.Data.DataSet)
            ' Forwards all ten arguments unchanged, with Nothing as userState.
            Me.RetailCustomerSaveAsync(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode, dsCommunicationPreference, dsCustomerNetwork, dsCustomerSharedAccountManager, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetailCustomerSaveAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsCommunicationPreference As System.Data.DataSet, ByVal dsCustomerNetwork As System.Data.DataSet, ByVal dsCustomerSharedAccountManager As System.Data.DataSet, ByVal userState As Object)
            If (Me.RetailCustomerSaveOperationCompleted Is Nothing) Then
                Me.RetailCustomerSaveOperationCompleted = AddressOf Me.OnRetailCustomerSaveOperationCompleted
            End If
            ' This array must keep the same ten positions as in RetailCustomerSave. Otherwise a
            ' data set would be serialized under the wrong element name, with no compile-time
            ' error.
            Me.InvokeAsync("RetailCustomerSave", New Object() {dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode, dsCommunicationPreference, dsCustomerNetwork, dsCustomerSharedAccountManager}, Me.RetailCustomerSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetailCustomerSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetailCustomerSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results. Their first entry holds the data set the
                ' synchronous RetailCustomerSave would have returned.
                RaiseEvent RetailCustomerSaveCompleted(Me, New RetailCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailCustomerSaveOnce", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailCustomerSaveOnce(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsCustomerNetwork As System.Data.DataSet) As System.Data.DataSet
            ' This operation and CustomerSearch are the only ones here marked with the
            ' cCalritroAuthenticationValue SOAP header, so only these two send that member's value
            ' as a header. The string must keep naming a member of this class, or the proxy fails
            ' when it reads the method metadata. The array is matched to the parameters by
            ' position, so iCustomerID must stay sixth, between ContactCommunication and dsbank.
            Dim results() As Object = Me.Invoke("RetailCustomerSaveOnce", New Object() {dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, iCustomerID, dsbank, dsCustomerExternalConnection, strDealerCode, dsCustomerNetwork})
            ' A SOAP fault from this call has already been thrown out of Invoke, so reaching this
            ' line means the response was deserialized and results(0) holds its single return
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetailCustomerSaveOnceAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsCustomerNetwork As System.Data.DataSet)
            ' Forwards to the eleven-argument overload with Nothing as userState, keeping
            ' iCustomerID in sixth place.
            Me.RetailCustomerSaveOnceAsync(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, iCustomerID, dsbank, dsCustomerExternalConnection, strDealerCode, dsCustomerNetwork, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetailCustomerSaveOnceAsync(ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsCustomerNetwork As System.Data.DataSet, ByVal userState As Object)
            If (Me.RetailCustomerSaveOnceOperationCompleted Is Nothing) Then
                Me.RetailCustomerSaveOnceOperationCompleted = AddressOf Me.OnRetailCustomerSaveOnceOperationCompleted
            End If
            ' Uses the same ten-value order as the synchronous call. The
            ' cCalritroAuthenticationValue member should be assigned before this call, just as for
            ' the blocking version.
            Me.InvokeAsync("RetailCustomerSaveOnce", New Object() {dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, iCustomerID, dsbank, dsCustomerExternalConnection, strDealerCode, dsCustomerNetwork}, Me.RetailCustomerSaveOnceOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetailCustomerSaveOnceOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetailCustomerSaveOnceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other handlers, nothing is raised when no subscriber is attached, so
                ' a fire-and-forget save gives no feedback at all.
                RaiseEvent RetailCustomerSaveOnceCompleted(Me, New RetailCustomerSaveOnceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSearch(ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String) As System.Data.DataSet
            ' Fourteen values are sent in declaration order. Active and isApproved always go as
            ' true or false, and iCustomerCategoryID and iAccountManagerID always go as numbers,
            ' so a zero ID reaches the server as 0 rather than as a missing filter. This call also
            ' sends the cCalritroAuthenticationValue member as a header, so assign that member
            ' before searching.
            Dim results() As Object = Me.Invoke("CustomerSearch", New Object() {sFirstName, sLastName, sOrganisationName, sReference, Active, PostCode, sCustomerType, strDealerCode, isApproved, sAlternativeRef, iCustomerCategoryID, sPhone, iAccountManagerID, sNetworkDealerCode})
            ' The search result comes back as one data set, or Nothing if the return element
            ' deserializes to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchAsync(ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String)
            ' Forwards all fourteen search criteria, with Nothing as userState.
            Me.CustomerSearchAsync(sFirstName, sLastName, sOrganisationName, sReference, Active, PostCode, sCustomerType, strDealerCode, isApproved, sAlternativeRef, iCustomerCategoryID, sPhone, iAccountManagerID, sNetworkDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchAsync(ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String, ByVal userState As Object)
            If (Me.CustomerSearchOperationCompleted Is Nothing) Then
                Me.CustomerSearchOperationCompleted = AddressOf Me.OnCustomerSearchOperationCompleted
            End If
            ' Positions eleven and thirteen hold the integer IDs, with the phone string at twelve
            ' between them. The array is typed Object, so a slip that put a string where an
            ' Integer belongs would not be caught by the compiler, only when the request is
            ' serialized.
            Me.InvokeAsync("CustomerSearch", New Object() {sFirstName, sLastName, sOrganisationName, sReference, Active, PostCode, sCustomerType, strDealerCode, isApproved, sAlternativeRef, iCustomerCategoryID, sPhone, iAccountManagerID, sNetworkDealerCode}, Me.CustomerSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The matching search results are reached through the event args' results. An
                ' error or cancellation is reported in the same args instead of being thrown.
                RaiseEvent CustomerSearchCompleted(Me, New CustomerSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteAddressListwithDefualt", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteAddressListwithDefualt(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes a site ID rather than a customer ID. Otherwise it follows the same
            ' two-argument shape as CustomerAddressList.
            Dim results() As Object = Me.Invoke("SiteAddressListwithDefualt", New Object() {SiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteAddressListwithDefualtAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.SiteAddressListwithDefualtAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteAddressListwithDefualtAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteAddressListwithDefualtOperationCompleted Is Nothing) Then
                Me.SiteAddressListwithDefualtOperationCompleted = AddressOf Me.OnSiteAddressListwithDefualtOperationCompleted
            End If
            ' Sends SiteID first and strDealerCode second, the same order as the synchronous call.
            Me.InvokeAsync("SiteAddressListwithDefualt", New Object() {SiteID, strDealerCode}, Me.SiteAddressListwithDefualtOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteAddressListwithDefualtOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteAddressListwithDefualtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the captured synchronization context, with the returned address
                ' data set inside the results passed along here.
                RaiseEvent SiteAddressListwithDefualtCompleted(Me, New SiteAddressListwithDefualtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AgedDebtorReportSelectWithFC", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgedDebtorReportSelectWithFC(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal bForeignCurrency As Boolean, ByVal bDetailView As Boolean, ByVal strCustomerName As String, ByVal strEmployeeName As String, ByVal bWithZeroOustandingBalance As Boolean, ByVal dtReportAsAt As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Each CLR type maps to its XML Schema counterpart. Decimal ExceedingDebt becomes
            ' xs:decimal, so the amount is sent exactly. The Short option IDs become xs:short.
            ' dtReportAsAt becomes xs:dateTime, and its Kind decides whether an offset or a Z
            ' suffix is written. ReportOptionID is fourth and GroupByOptionID fifth; swapping them
            ' would still serialize, because both are Short.
            Dim results() As Object = Me.Invoke("AgedDebtorReportSelectWithFC", New Object() {CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, bForeignCurrency, bDetailView, strCustomerName, strEmployeeName, bWithZeroOustandingBalance, dtReportAsAt, strDealerCode})
            ' Returns the report data set as deserialized, or Nothing if the return element is
            ' empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AgedDebtorReportSelectWithFCAsync(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal bForeignCurrency As Boolean, ByVal bDetailView As Boolean, ByVal strCustomerName As String, ByVal strEmployeeName As String, ByVal bWithZeroOustandingBalance As Boolean, ByVal dtReportAsAt As Date, ByVal strDealerCode As String)
            ' Forwards all fourteen report settings, with Nothing as userState.
            Me.AgedDebtorReportSelectWithFCAsync(CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, bForeignCurrency, bDetailView, strCustomerName, strEmployeeName, bWithZeroOustandingBalance, dtReportAsAt, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AgedDebtorReportSelectWithFCAsync(ByVal CustomerID As Integer, ByVal AgeExceedingDays As Integer, ByVal ExceedingDebt As Decimal, ByVal ReportOptionID As Short, ByVal GroupByOptionID As Short, ByVal ChannelID As Integer, ByVal bExcludeOutstandingSales As Boolean, ByVal bForeignCurrency As Boolean, ByVal bDetailView As Boolean, ByVal strCustomerName As String, ByVal strEmployeeName As String, ByVal bWithZeroOustandingBalance As Boolean, ByVal dtReportAsAt As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AgedDebtorReportSelectWithFCOperationCompleted Is Nothing) Then
                Me.AgedDebtorReportSelectWithFCOperationCompleted = AddressOf Me.OnAgedDebtorReportSelectWithFCOperationCompleted
            End If
            ' Uses the same fourteen-value order as the synchronous call.
            ' bWithZeroOustandingBalance keeps its spelling because it names the request element.
            Me.InvokeAsync("AgedDebtorReportSelectWithFC", New Object() {CustomerID, AgeExceedingDays, ExceedingDebt, ReportOptionID, GroupByOptionID, ChannelID, bExcludeOutstandingSales, bForeignCurrency, bDetailView, strCustomerName, strEmployeeName, bWithZeroOustandingBalance, dtReportAsAt, strDealerCode}, Me.AgedDebtorReportSelectWithFCOperationCompleted, userState)
        End Sub
        
        Private Sub OnAgedDebtorReportSelectWithFCOperationCompleted(ByVal arg As Object)
            If (Not (Me.AgedDebtorReportSelectWithFCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Report data, errors and cancellation all reach the caller through these args.
                ' Nothing is thrown to the code that started the call.
                RaiseEvent AgedDebtorReportSelectWithFCCompleted(Me, New AgedDebtorReportSelectWithFCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAddressList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iID and strDealerCode under those element names and gets back a plain data
            ' set. CustomerAddressListCompressed below calls a separate operation with the same
            ' two inputs and gets bytes instead.
            Dim results() As Object = Me.Invoke("CustomerAddressList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.CustomerAddressListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAddressListOperationCompleted Is Nothing) Then
                Me.CustomerAddressListOperationCompleted = AddressOf Me.OnCustomerAddressListOperationCompleted
            End If
            ' Sends the same two-value array as the synchronous call. The completion delegate
            ' cached above handles the reply.
            Me.InvokeAsync("CustomerAddressList", New Object() {iID, strDealerCode}, Me.CustomerAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerAddressListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The address data set is reached through the results handed to these args, as in
                ' the other operations.
                RaiseEvent CustomerAddressListCompleted(Me, New CustomerAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressListCompressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CustomerAddressListCompressed(ByVal iID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The return attribute maps the response element to xs:base64Binary, so the serializer
            ' decodes the Base64 text back into raw bytes before results(0) is read.
            Dim results() As Object = Me.Invoke("CustomerAddressListCompressed", New Object() {iID, strDealerCode})
            ' The cast yields the byte array exactly as decoded. The proxy does nothing further
            ' with it, so turning it into address data is up to the caller.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerAddressListCompressedAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.CustomerAddressListCompressedAsync(iID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerAddressListCompressedAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAddressListCompressedOperationCompleted Is Nothing) Then
                ' The delegate is cached like the others, so repeated compressed-list requests
                ' share one callback instance.
                Me.CustomerAddressListCompressedOperationCompleted = AddressOf Me.OnCustomerAddressListCompressedOperationCompleted
            End If
            ' The byte array comes back only through the completion delegate, as the first entry
            ' of the results in its InvokeCompletedEventArgs. Nothing is returned from this call
            ' itself.
            Me.InvokeAsync("CustomerAddressListCompressed", New Object() {iID, strDealerCode}, Me.CustomerAddressListCompressedOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
