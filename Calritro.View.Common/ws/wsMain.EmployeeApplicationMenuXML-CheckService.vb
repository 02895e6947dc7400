' Adds SOAP client calls to the wsMain proxy for a menu lookup, product type and product class
' listing, search, save and delete operations, and a service check. Each operation has three
' parts: a blocking method, an async overload without user state, and an async overload with user
' state. The blocking method sends its arguments through Invoke and casts the first returned
' value. The async overload without user state forwards Nothing. The full async overload creates a
' completion delegate on first use, stores it in a per-operation field and hands the request to
' InvokeAsync. When the request ends, the private completion handler wraps the outcome in typed
' event args and raises the matching Completed event. Attach handlers before starting the async
' call, because nothing is raised when the event has no subscribers.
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
        ''' The SOAP action and the request and response namespaces must match what the server
        ''' publishes, or the server will not dispatch the call. With Literal use and Wrapped style,
        ''' each parameter is serialized as a child element named after the parameter inside a
        ''' wrapper element named after the operation. Renaming a parameter therefore changes what
        ''' is sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeApplicationMenuXML", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeApplicationMenuXML(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Xml.XmlNode
            ' Invoke blocks until the response arrives. It finds this method's SOAP metadata by
            ' the name given, so the string must equal the method name. The array must hold
            ' exactly the three arguments in declared order.
            Dim results() As Object = Me.Invoke("EmployeeApplicationMenuXML", New Object() {EmployeeID, ApplicationID, strDealerCode})
            ' The first element of the results array is the return value. A null result passes
            ' through as Nothing, and a value of any other type makes CType throw
            ' InvalidCastException.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeApplicationMenuXMLAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as user state, so a completion handler cannot tell this call apart
            ' from other pending calls to the same operation. Use the other overload with a
            ' distinct state object when several calls may overlap.
            Me.EmployeeApplicationMenuXMLAsync(EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeApplicationMenuXMLAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and reused afterwards, so
            ' later calls do not allocate a new delegate.
            If (Me.EmployeeApplicationMenuXMLOperationCompleted Is Nothing) Then
                ' Binds the private handler below. InvokeAsync calls it with an
                ' InvokeCompletedEventArgs once the response, an error or a cancellation arrives.
                Me.EmployeeApplicationMenuXMLOperationCompleted = AddressOf Me.OnEmployeeApplicationMenuXMLOperationCompleted
            End If
            ' Returns at once while the request runs in the background. SOAP faults and network
            ' errors reach the completion delegate through the event args instead of being thrown
            ' here.
            Me.InvokeAsync("EmployeeApplicationMenuXML", New Object() {EmployeeID, ApplicationID, strDealerCode}, Me.EmployeeApplicationMenuXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async request ends. The event-based async pattern posts this call to the
        ''' synchronization context captured when InvokeAsync started, so a call made from a UI
        ''' thread gets its handlers on that thread.
        ''' </summary>
        Private Sub OnEmployeeApplicationMenuXMLOperationCompleted(ByVal arg As Object)
            ' EmployeeApplicationMenuXMLCompletedEvent is the implicit backing field of the event.
            ' With no handler attached, the outcome is dropped silently, including any error.
            If (Not (Me.EmployeeApplicationMenuXMLCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing an InvokeCompletedEventArgs. Any other
                ' type would throw InvalidCastException on the completion thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. Handlers should check Error and Cancelled before reading the result.
                RaiseEvent EmployeeApplicationMenuXMLCompleted(Me, New EmployeeApplicationMenuXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire contract as the menu call. The arguments travel as ProductTypeID and
        ''' strDealerCode child elements under the ProductTypeList wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductTypeList(ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends two arguments in declared order. Adding or reordering parameters means
            ' changing this array and the one in the async overload together.
            Dim results() As Object = Me.Invoke("ProductTypeList", New Object() {ProductTypeID, strDealerCode})
            ' A null DataSet passes through as Nothing, and a value of another type raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductTypeListAsync(ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as user state, so concurrent product type list requests cannot be
            ' told apart in the completion event.
            Me.ProductTypeListAsync(ProductTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductTypeListAsync(ByVal ProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the shared completion delegate only once, on the first async call.
            If (Me.ProductTypeListOperationCompleted Is Nothing) Then
                Me.ProductTypeListOperationCompleted = AddressOf Me.OnProductTypeListOperationCompleted
            End If
            ' The argument array must match the blocking call's array exactly, or the request XML
            ' would not fit the operation's metadata.
            Me.InvokeAsync("ProductTypeList", New Object() {ProductTypeID, strDealerCode}, Me.ProductTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion argument into the typed ProductTypeList event args and
        ''' raises the event.
        ''' </summary>
        Private Sub OnProductTypeListOperationCompleted(ByVal arg As Object)
            ' With no subscribers nothing is raised, so the returned DataSet or any error is lost.
            If (Not (Me.ProductTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductTypeListCompleted(Me, New ProductTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The changes DataSet is serialized into the request body as the dsChanges element. The
        ''' server's returned DataSet is a separate object from the one passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductTypeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductTypeSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The dsChanges DataSet goes into the request as it is passed here. Whatever rows or
            ' row states it holds are what the server receives.
            Dim results() As Object = Me.Invoke("ProductTypeSave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a fresh object built from the response. Callers who want the
            ' server's result must use it, since the passed dsChanges is not updated by this call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as user state; overlapping save calls share the same completion
            ' path with no way to distinguish them.
            Me.ProductTypeSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductTypeSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the ProductTypeSave completion delegate on first use and keeps it for later
            ' calls.
            If (Me.ProductTypeSaveOperationCompleted Is Nothing) Then
                Me.ProductTypeSaveOperationCompleted = AddressOf Me.OnProductTypeSaveOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent, not when this line runs.
            ' Changing dsChanges before the request goes out can therefore affect what the server
            ' receives.
            Me.InvokeAsync("ProductTypeSave", New Object() {dsChanges, strDealerCode}, Me.ProductTypeSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductTypeSaveCompleted with the server's DataSet, or with the error or
        ''' cancellation flag when the call did not succeed.
        ''' </summary>
        Private Sub OnProductTypeSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductTypeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductTypeSaveCompleted(Me, New ProductTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The search takes five arguments, each sent as its own child element under the
        ''' ProductClassSearch wrapper, in the order listed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassSearch(ByVal sName As String, ByVal iSearchOpt As Integer, ByVal ProductTypeID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order must follow the parameter list: name, search option, product type,
            ' active flag, dealer code. A Boolean is serialized as an XML boolean.
            Dim results() As Object = Me.Invoke("ProductClassSearch", New Object() {sName, iSearchOpt, ProductTypeID, ActiveOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassSearchAsync(ByVal sName As String, ByVal iSearchOpt As Integer, ByVal ProductTypeID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String)
            ' Forwards Nothing as user state to the full overload.
            Me.ProductClassSearchAsync(sName, iSearchOpt, ProductTypeID, ActiveOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassSearchAsync(ByVal sName As String, ByVal iSearchOpt As Integer, ByVal ProductTypeID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily stores the search completion delegate so every later search call reuses it.
            If (Me.ProductClassSearchOperationCompleted Is Nothing) Then
                Me.ProductClassSearchOperationCompleted = AddressOf Me.OnProductClassSearchOperationCompleted
            End If
            ' Uses the same five-argument array as the blocking search, so both paths build
            ' identical request bodies.
            Me.InvokeAsync("ProductClassSearch", New Object() {sName, iSearchOpt, ProductTypeID, ActiveOnly, strDealerCode}, Me.ProductClassSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished search request; it only raises the event when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnProductClassSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassSearchCompleted(Me, New ProductClassSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the first of three ProductClassList overloads. It keeps the plain operation
        ''' name, SOAP action and wrapper element, while the other two carry distinct message names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassList(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends four arguments. The Invoke name matches this overload's method name because no
            ' MessageName is set on it.
            Dim results() As Object = Me.Invoke("ProductClassList", New Object() {iProductClassID, bIsConnectableOnly, iProductTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassListAsync(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as user state for the four-argument list call.
            Me.ProductClassListAsync(iProductClassID, bIsConnectableOnly, iProductTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassListAsync(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ProductClassList completion delegate once, on first use.
            If (Me.ProductClassListOperationCompleted Is Nothing) Then
                Me.ProductClassListOperationCompleted = AddressOf Me.OnProductClassListOperationCompleted
            End If
            ' The operation name must stay ProductClassList so InvokeAsync picks this overload's
            ' metadata rather than one of the numbered variants.
            Me.InvokeAsync("ProductClassList", New Object() {iProductClassID, bIsConnectableOnly, iProductTypeID, strDealerCode}, Me.ProductClassListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the four-argument list call only. The numbered overloads have
        ''' their own handlers and events.
        ''' </summary>
        Private Sub OnProductClassListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassListCompleted(Me, New ProductClassListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName gives this overload the unique name ProductClassList1, because SOAP
        ''' operations cannot share a name. The wire still uses the ProductClassList02 action,
        ''' request element and response element. The return attribute reads the result from a
        ''' ProductClassList02Result element.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductClassList1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassList02", RequestElementName:="ProductClassList02", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductClassList02Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassList(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductClassList02Result")> System.Data.DataSet
            ' Invoke must receive the MessageName ProductClassList1, not the shared method name,
            ' to select this overload's metadata. Passing ProductClassList would pick the
            ' four-argument overload and fail on five arguments.
            Dim results() As Object = Me.Invoke("ProductClassList1", New Object() {iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassList1Async(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String)
            ' The async variant is named ProductClassList1Async because Async overloads cannot be
            ' told apart by the shared method name. It forwards Nothing as user state.
            Me.ProductClassList1Async(iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassList1Async(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the ProductClassList1 completion delegate once and keeps it.
            If (Me.ProductClassList1OperationCompleted Is Nothing) Then
                Me.ProductClassList1OperationCompleted = AddressOf Me.OnProductClassList1OperationCompleted
            End If
            ' Uses the ProductClassList1 message name, which ties the request to the
            ' ProductClassList02 wire contract.
            Me.InvokeAsync("ProductClassList1", New Object() {iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, strDealerCode}, Me.ProductClassList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductClassList1Completed, which is separate from the events of the other list
        ''' overloads, so handlers must attach to the event matching the overload they call.
        ''' </summary>
        Private Sub OnProductClassList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassList1Completed(Me, New ProductClassList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps the six-argument overload to the ProductClassList03 action and elements, with
        ''' ProductClassList2 as its unique message name. Here the attribute order is the reverse of
        ''' the five-argument overload, which does not change the meaning.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassList03", RequestElementName:="ProductClassList03", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductClassList03Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="ProductClassList2")>  _
        Public Function ProductClassList(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductClassList03Result")> System.Data.DataSet
            ' ProductClassList2 selects this overload's metadata. The six arguments add
            ' OrderingField before the dealer code, and reordering them would send values under
            ' the wrong element names.
            Dim results() As Object = Me.Invoke("ProductClassList2", New Object() {iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, OrderingField, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassList2Async(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as user state to the six-argument async overload.
            Me.ProductClassList2Async(iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, OrderingField, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassList2Async(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ProductClassList2 completion delegate on the first call only.
            If (Me.ProductClassList2OperationCompleted Is Nothing) Then
                Me.ProductClassList2OperationCompleted = AddressOf Me.OnProductClassList2OperationCompleted
            End If
            ' The name and argument array must match the blocking six-argument call for the
            ' request to fit the ProductClassList03 contract.
            Me.InvokeAsync("ProductClassList2", New Object() {iProductClassID, bIsConnectableOnly, iProductTypeID, iConnectionTypeID, OrderingField, strDealerCode}, Me.ProductClassList2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductClassList2Completed with the result or error of the six-argument list
        ''' call.
        ''' </summary>
        Private Sub OnProductClassList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassList2Completed(Me, New ProductClassList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-class lookup sent with two arguments under the ProductClassListWithLookupData
        ''' wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassListWithLookupData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassListWithLookupData(ByVal iProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Passes the class id and dealer code in declared order.
            Dim results() As Object = Me.Invoke("ProductClassListWithLookupData", New Object() {iProductClassID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassListWithLookupDataAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as user state.
            Me.ProductClassListWithLookupDataAsync(iProductClassID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassListWithLookupDataAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Stores the lookup completion delegate once for reuse.
            If (Me.ProductClassListWithLookupDataOperationCompleted Is Nothing) Then
                Me.ProductClassListWithLookupDataOperationCompleted = AddressOf Me.OnProductClassListWithLookupDataOperationCompleted
            End If
            ' Matches the blocking call's name and arguments so both produce the same request.
            Me.InvokeAsync("ProductClassListWithLookupData", New Object() {iProductClassID, strDealerCode}, Me.ProductClassListWithLookupDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the lookup-data event only when a handler exists.
        ''' </summary>
        Private Sub OnProductClassListWithLookupDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassListWithLookupDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassListWithLookupDataCompleted(Me, New ProductClassListWithLookupDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save call for product classes. The dsChanges DataSet is serialized into the request, and
        ''' a new DataSet is read back from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two arguments in declared order: the changes DataSet, then the dealer code.
            Dim results() As Object = Me.Invoke("ProductClassSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as user state.
            Me.ProductClassSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ProductClassSave completion delegate on the first async save.
            If (Me.ProductClassSaveOperationCompleted Is Nothing) Then
                Me.ProductClassSaveOperationCompleted = AddressOf Me.OnProductClassSaveOperationCompleted
            End If
            ' dsChanges is serialized when the background request is sent.
            Me.InvokeAsync("ProductClassSave", New Object() {dsChanges, strDealerCode}, Me.ProductClassSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the save outcome in ProductClassSaveCompletedEventArgs and raises the event.
        ''' </summary>
        Private Sub OnProductClassSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassSaveCompleted(Me, New ProductClassSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a class id and dealer code and returns a DataSet from the
        ''' ProductClassCountryTaxGroup operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassCountryTaxGroup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassCountryTaxGroup(ByVal ProductClassID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends both arguments in declared order.
            Dim results() As Object = Me.Invoke("ProductClassCountryTaxGroup", New Object() {ProductClassID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassCountryTaxGroupAsync(ByVal ProductClassID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as user state.
            Me.ProductClassCountryTaxGroupAsync(ProductClassID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassCountryTaxGroupAsync(ByVal ProductClassID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the tax group completion delegate lazily.
            If (Me.ProductClassCountryTaxGroupOperationCompleted Is Nothing) Then
                Me.ProductClassCountryTaxGroupOperationCompleted = AddressOf Me.OnProductClassCountryTaxGroupOperationCompleted
            End If
            ' The argument array matches the blocking call's array.
            Me.InvokeAsync("ProductClassCountryTaxGroup", New Object() {ProductClassID, strDealerCode}, Me.ProductClassCountryTaxGroupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the tax group event only when it has subscribers.
        ''' </summary>
        Private Sub OnProductClassCountryTaxGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassCountryTaxGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassCountryTaxGroupCompleted(Me, New ProductClassCountryTaxGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean from the server, unlike the save calls, which return a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassDelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Sends the changes DataSet and dealer code in declared order.
            Dim results() As Object = Me.Invoke("ProductClassDelete", New Object() {dsChanges, strDealerCode})
            ' A Nothing result converts to False under CType, so a missing value looks the same as
            ' a False reply from the server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as user state.
            Me.ProductClassDeleteAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ProductClassDelete completion delegate once.
            If (Me.ProductClassDeleteOperationCompleted Is Nothing) Then
                Me.ProductClassDeleteOperationCompleted = AddressOf Me.OnProductClassDeleteOperationCompleted
            End If
            ' The DataSet is serialized when the background request is sent.
            Me.InvokeAsync("ProductClassDelete", New Object() {dsChanges, strDealerCode}, Me.ProductClassDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductClassDeleteCompleted with the Boolean result or the error.
        ''' </summary>
        Private Sub OnProductClassDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassDeleteCompleted(Me, New ProductClassDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation with its own SOAP action. Its arguments and return type are the
        ''' same as ProductClassDelete's, so picking between the two depends only on which method is
        ''' called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassDeletewithTransaction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassDeletewithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Operation name and argument order must match this method exactly.
            Dim results() As Object = Me.Invoke("ProductClassDeletewithTransaction", New Object() {dsChanges, strDealerCode})
            ' As with the plain delete, a Nothing result becomes False after CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductClassDeletewithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as user state.
            Me.ProductClassDeletewithTransactionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductClassDeletewithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the delegate for the transactional delete completion.
            If (Me.ProductClassDeletewithTransactionOperationCompleted Is Nothing) Then
                Me.ProductClassDeletewithTransactionOperationCompleted = AddressOf Me.OnProductClassDeletewithTransactionOperationCompleted
            End If
            ' Uses the ProductClassDeletewithTransaction name so the request carries this
            ' operation's SOAP action.
            Me.InvokeAsync("ProductClassDeletewithTransaction", New Object() {dsChanges, strDealerCode}, Me.ProductClassDeletewithTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the transactional delete event only when a handler is attached.
        ''' </summary>
        Private Sub OnProductClassDeletewithTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductClassDeletewithTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductClassDeletewithTransactionCompleted(Me, New ProductClassDeletewithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless operation whose Boolean reply can be used to probe whether the service
        ''' answers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckService", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckService() As Boolean
            ' New Object(-1) {} is an empty array, because the operation takes no parameters. The
            ' array length must equal the parameter count.
            Dim results() As Object = Me.Invoke("CheckService", New Object(-1) {})
            ' A Nothing result converts to False. A transport failure makes Invoke throw instead
            ' of returning, so callers probing availability should catch exceptions as well.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckServiceAsync()
            ' Forwards Nothing as user state to the full overload.
            Me.CheckServiceAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckServiceAsync(ByVal userState As Object)
            ' Stores the CheckService completion delegate on first use, as the other operations
            ' do.
            If (Me.CheckServiceOperationCompleted Is Nothing) Then
                Me.CheckServiceOperationCompleted = AddressOf Me.OnCheckServiceOperationCompleted
            End If
            ' Sends an empty argument array in the background and reports through the stored
            ' delegate when done.
            Me.InvokeAsync("CheckService", New Object(-1) {}, Me.CheckServiceOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
