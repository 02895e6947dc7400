' Wraps eleven operations of one SOAP web service as methods on the client class: listing, saving
' and deleting the service providers of a connection definition, listing and saving their
' commissions, listing component commissions, three validation checks, and listing and updating
' sources. Each operation has three parts. A blocking function calls Invoke and converts the first
' returned element. A pair of async overloads follows, where the shorter one forwards with a
' Nothing user state. A private callback turns the library's completion arguments into an
' operation-specific event. Each operation's callback delegate field is created on its first async
' call and reused after that, and every request sends a dealer code string as its final argument.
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
        ''' The SOAP action is two literals joined with &amp; only so the long line can wrap.
        ''' Together with the request and response namespaces, Literal use and Wrapped style, it
        ''' fixes the shape of the message on the wire, so these values must match what the service
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderListWit"& _ 
            "hLookUpData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionServiceProviderListWithLookUpData(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's metadata by the name string, so the string must equal the
            ' function's own name. The Object array is matched to the parameters by position, so
            ' its order must follow the signature. The call blocks until the reply arrives and
            ' raises a SoapException when the server answers with a fault.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionServiceProviderListWithLookUpData", New Object() {iConnectionDefinitionID, strDealerCode})
            ' Index zero of results holds the return value, and this operation has no ByRef
            ' outputs after it. CType passes Nothing through unchanged, so a caller can receive
            ' Nothing instead of a dataset.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so handlers of the completed event cannot tell apart
        ''' calls started through this overload.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionServiceProviderListWithLookUpDataAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDefinitionServiceProviderListWithLookUpDataAsync(iConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. userState comes back unchanged in the completed
        ''' event's arguments, which is how a caller with several outstanding requests matches each
        ''' reply to its request.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionServiceProviderListWithLookUpDataAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built only on the first async call and kept in the field, so later
            ' calls reuse one instance instead of creating a new one each time.
            If (Me.ConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted = AddressOf Me.OnConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted
            End If
            ' InvokeAsync returns at once. When a reply, fault or cancellation arrives, the
            ' library calls the stored delegate with an InvokeCompletedEventArgs, raised through
            ' the synchronization context captured when the call began.
            Me.InvokeAsync("ConnectionDefinitionServiceProviderListWithLookUpData", New Object() {iConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when each async request of this operation finishes, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnConnectionDefinitionServiceProviderListWithLookUpDataOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. Testing it
            ' skips the cast and the argument allocation, and the finished result is simply
            ' dropped.
            If (Not (Me.ConnectionDefinitionServiceProviderListWithLookUpDataCompletedEvent) Is Nothing) Then
                ' The callback delegate takes Object, so the library's InvokeCompletedEventArgs
                ' arrives untyped and is cast back here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged, so a handler should
                ' check Error and Cancelled before it reads any result.
                RaiseEvent ConnectionDefinitionServiceProviderListWithLookUpDataCompleted(Me, New ConnectionDefinitionServiceProviderListWithLookUpDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same namespaces, encoding and wrapped style as the other operations; only the action and
        ''' the element names taken from the parameters differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionServiceProviderSave(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The change set comes first, then the connection definition ID and the dealer code.
            ' Delete uses the same order, but the commission save puts its ID first, so arguments
            ' should not be copied between these calls without checking.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionServiceProviderSave", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode})
            ' The first element is cast straight to DataSet. A reply of any other non-Nothing type
            ' would raise InvalidCastException here instead of being returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same forwarding as the list overload: the user state is Nothing.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionServiceProviderSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDefinitionServiceProviderSaveAsync(dsChanges, iConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionServiceProviderSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The save has its own callback field, separate from the list operation's field, so
            ' each operation's replies raise only its own Completed event.
            If (Me.ConnectionDefinitionServiceProviderSaveOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionServiceProviderSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionServiceProviderSaveOperationCompleted
            End If
            ' The parameter array repeats the blocking call's order exactly; keeping the two
            ' arrays identical makes the sync and async paths send the same message.
            Me.InvokeAsync("ConnectionDefinitionServiceProviderSave", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionServiceProviderSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionServiceProviderSaveOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome of an async save is discarded, including any
            ' error it carried.
            If (Not (Me.ConnectionDefinitionServiceProviderSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must check Error here, because a failed async save does not throw back
                ' to the code that started it.
                RaiseEvent ConnectionDefinitionServiceProviderSaveCompleted(Me, New ConnectionDefinitionServiceProviderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete takes a dataset rather than a single key, so the rows to act on travel inside
        ''' dsChanges.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderDele"& _ 
            "te", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionServiceProviderDelete(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The arguments mirror Save exactly. Only the operation name string differs, and that
            ' string selects both the method metadata and the SOAP action.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionServiceProviderDelete", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDefinitionServiceProviderDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionDefinitionServiceProviderDeleteAsync(dsChanges, iConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionServiceProviderDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the delete callback on the first async delete.
            If (Me.ConnectionDefinitionServiceProviderDeleteOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionServiceProviderDeleteOperationCompleted = AddressOf Me.OnConnectionDefinitionServiceProviderDeleteOperationCompleted
            End If
            ' Completion is reported only through the delete event, never through the save event,
            ' even though the arguments look alike.
            Me.InvokeAsync("ConnectionDefinitionServiceProviderDelete", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionServiceProviderDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionServiceProviderDeleteOperationCompleted(ByVal arg As Object)
            ' No subscriber means the delete result is dropped without any notice.
            If (Not (Me.ConnectionDefinitionServiceProviderDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionServiceProviderDeleteCompleted(Me, New ConnectionDefinitionServiceProviderDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals only to fit the line.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderComm"& _ 
            "issionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionServiceProviderCommissionList(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The key here is the service provider ID parameter, not a connection definition ID
            ' like the calls above take, so passing the wrong kind of ID gives no compile-time
            ' error because both are Integer.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionServiceProviderCommissionList", New Object() {iConnectionDefinitionServiceProviderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDefinitionServiceProviderCommissionListAsync(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionDefinitionServiceProviderCommissionListAsync(iConnectionDefinitionServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionServiceProviderCommissionListAsync(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is filled once and reused for every later async commission list request.
            If (Me.ConnectionDefinitionServiceProviderCommissionListOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionServiceProviderCommissionListOperationCompleted = AddressOf Me.OnConnectionDefinitionServiceProviderCommissionListOperationCompleted
            End If
            Me.InvokeAsync("ConnectionDefinitionServiceProviderCommissionList", New Object() {iConnectionDefinitionServiceProviderID, strDealerCode}, Me.ConnectionDefinitionServiceProviderCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionServiceProviderCommissionListOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nobody listens.
            If (Not (Me.ConnectionDefinitionServiceProviderCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionServiceProviderCommissionListCompleted(Me, New ConnectionDefinitionServiceProviderCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract settings as the other operations, with its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderComm"& _ 
            "issionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionServiceProviderCommissionSave(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order here is ID, then dsChanges, then dealer code. This differs from the
            ' provider save and delete, which put the dataset first, and the array must keep this
            ' order to match the signature.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionServiceProviderCommissionSave", New Object() {iConnectionDefinitionServiceProviderID, dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDefinitionServiceProviderCommissionSaveAsync(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state and keeps the ID-first order.
            Me.ConnectionDefinitionServiceProviderCommissionSaveAsync(iConnectionDefinitionServiceProviderID, dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionServiceProviderCommissionSaveAsync(ByVal iConnectionDefinitionServiceProviderID As Integer, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionDefinitionServiceProviderCommissionSaveOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionServiceProviderCommissionSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionServiceProviderCommissionSaveOperationCompleted
            End If
            ' The async request array uses the same ID-first order as the blocking call.
            Me.InvokeAsync("ConnectionDefinitionServiceProviderCommissionSave", New Object() {iConnectionDefinitionServiceProviderID, dsChanges, strDealerCode}, Me.ConnectionDefinitionServiceProviderCommissionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionServiceProviderCommissionSaveOperationCompleted(ByVal arg As Object)
            ' As with the other handlers, no subscriber means the result and any error are
            ' dropped.
            If (Not (Me.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionServiceProviderCommissionSaveCompleted(Me, New ConnectionDefinitionServiceProviderCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Targets the component level rather than the service provider level of a connection
        ''' definition, going by the parameter it takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentServicePro"& _ 
            "viderCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponentServiceProviderCommissionList(ByVal iconnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the component ID and dealer code; the reply is cast to DataSet the same way as
            ' the other list calls.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponentServiceProviderCommissionList", New Object() {iconnectionDefinitionComponentID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDefinitionComponentServiceProviderCommissionListAsync(ByVal iconnectionDefinitionComponentID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDefinitionComponentServiceProviderCommissionListAsync(iconnectionDefinitionComponentID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionComponentServiceProviderCommissionListAsync(ByVal iconnectionDefinitionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each list operation keeps its own callback field, so this one is bound separately
            ' from the provider commission list.
            If (Me.ConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted = AddressOf Me.OnConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted
            End If
            Me.InvokeAsync("ConnectionDefinitionComponentServiceProviderCommissionList", New Object() {iconnectionDefinitionComponentID, strDealerCode}, Me.ConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionComponentServiceProviderCommissionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionComponentServiceProviderCommissionListCompleted(Me, New ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A validation call whose reply is a Boolean rather than a dataset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentValidatePro"& _ 
            "ductType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponentValidateProductType(ByVal iConnectionDefinitionID As Integer, ByVal iProductTypeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Sends the connection definition ID, the product type ID and the dealer code, in that
            ' order.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponentValidateProductType", New Object() {iConnectionDefinitionID, iProductTypeID, strDealerCode})
            ' Under VB conversion rules a Nothing element would turn into False rather than raise
            ' an error, so callers get a plain Boolean either way.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ConnectionDefinitionComponentValidateProductTypeAsync(ByVal iConnectionDefinitionID As Integer, ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ConnectionDefinitionComponentValidateProductTypeAsync(iConnectionDefinitionID, iProductTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionComponentValidateProductTypeAsync(ByVal iConnectionDefinitionID As Integer, ByVal iProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionDefinitionComponentValidateProductTypeOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionComponentValidateProductTypeOperationCompleted = AddressOf Me.OnConnectionDefinitionComponentValidateProductTypeOperationCompleted
            End If
            ' The async path sends the same three values, and the Boolean is read from the
            ' completed event's arguments instead of being returned.
            Me.InvokeAsync("ConnectionDefinitionComponentValidateProductType", New Object() {iConnectionDefinitionID, iProductTypeID, strDealerCode}, Me.ConnectionDefinitionComponentValidateProductTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionComponentValidateProductTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionDefinitionComponentValidateProductTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionComponentValidateProductTypeCompleted(Me, New ConnectionDefinitionComponentValidateProductTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A second Boolean validation, keyed by a service provider ID instead of a product type
        ''' ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionValidateServiceProv"& _ 
            "ider", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionValidateServiceProvider(ByVal iConnectionDefinitionID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Boolean
            ' The argument order is connection definition ID, service provider ID, dealer code.
            ' Both IDs are Integer, so swapping them still compiles but asks the server a
            ' different question.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionValidateServiceProvider", New Object() {iConnectionDefinitionID, iServiceProviderID, strDealerCode})
            ' CType unboxes the first element to Boolean; Nothing would give False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ConnectionDefinitionValidateServiceProviderAsync(ByVal iConnectionDefinitionID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDefinitionValidateServiceProviderAsync(iConnectionDefinitionID, iServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionValidateServiceProviderAsync(ByVal iConnectionDefinitionID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds this operation's callback once and reuses it afterwards.
            If (Me.ConnectionDefinitionValidateServiceProviderOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionValidateServiceProviderOperationCompleted = AddressOf Me.OnConnectionDefinitionValidateServiceProviderOperationCompleted
            End If
            Me.InvokeAsync("ConnectionDefinitionValidateServiceProvider", New Object() {iConnectionDefinitionID, iServiceProviderID, strDealerCode}, Me.ConnectionDefinitionValidateServiceProviderOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionValidateServiceProviderOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionDefinitionValidateServiceProviderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionValidateServiceProviderCompleted(Me, New ConnectionDefinitionValidateServiceProviderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six parameters and returns an Integer rather than a Boolean, so the reply is a
        ''' number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionValidateType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionValidateType(ByVal iCountryID As Integer, ByVal iNetworkID As Integer, ByVal iConnectionTypeID As Integer, ByVal iServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal strDealerCode As String) As Integer
            ' Six values are packed in signature order. bPrepay is declared Integer, so it is sent
            ' as an integer element, not a boolean.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionValidateType", New Object() {iCountryID, iNetworkID, iConnectionTypeID, iServiceProviderID, bPrepay, strDealerCode})
            ' Converting Nothing to Integer under VB rules yields 0, so an empty element would
            ' reach the caller as 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ConnectionDefinitionValidateTypeAsync(ByVal iCountryID As Integer, ByVal iNetworkID As Integer, ByVal iConnectionTypeID As Integer, ByVal iServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal strDealerCode As String)
            ' Forwards all six values with a Nothing user state.
            Me.ConnectionDefinitionValidateTypeAsync(iCountryID, iNetworkID, iConnectionTypeID, iServiceProviderID, bPrepay, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDefinitionValidateTypeAsync(ByVal iCountryID As Integer, ByVal iNetworkID As Integer, ByVal iConnectionTypeID As Integer, ByVal iServiceProviderID As Integer, ByVal bPrepay As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionDefinitionValidateTypeOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionValidateTypeOperationCompleted = AddressOf Me.OnConnectionDefinitionValidateTypeOperationCompleted
            End If
            ' The async request array must list the six values in the same order as the blocking
            ' call's array.
            Me.InvokeAsync("ConnectionDefinitionValidateType", New Object() {iCountryID, iNetworkID, iConnectionTypeID, iServiceProviderID, bPrepay, strDealerCode}, Me.ConnectionDefinitionValidateTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionValidateTypeOperationCompleted(ByVal arg As Object)
            ' No handler means the computed integer is dropped.
            If (Not (Me.ConnectionDefinitionValidateTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionValidateTypeCompleted(Me, New ConnectionDefinitionValidateTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Source operations share the same service namespace as the connection definition calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SourceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SourceList(ByVal iID As Integer, ByVal iCustomerType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iID, iCustomerType and the dealer code. All three are passed straight through,
            ' with no checks on the client side.
            Dim results() As Object = Me.Invoke("SourceList", New Object() {iID, iCustomerType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SourceListAsync(ByVal iID As Integer, ByVal iCustomerType As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.SourceListAsync(iID, iCustomerType, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SourceListAsync(ByVal iID As Integer, ByVal iCustomerType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the source list callback on the first async call.
            If (Me.SourceListOperationCompleted Is Nothing) Then
                Me.SourceListOperationCompleted = AddressOf Me.OnSourceListOperationCompleted
            End If
            Me.InvokeAsync("SourceList", New Object() {iID, iCustomerType, strDealerCode}, Me.SourceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSourceListOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the source list result is discarded.
            If (Not (Me.SourceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SourceListCompleted(Me, New SourceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The update takes only a change set and the dealer code, with no separate key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SourceUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SourceUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized into the request as it is. The server's dataset reply is
            ' what the function returns.
            Dim results() As Object = Me.Invoke("SourceUpdate", New Object() {dsChanges, strDealerCode})
            ' Cast to DataSet like the other dataset calls; a Nothing reply comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SourceUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.SourceUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SourceUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SourceUpdateOperationCompleted Is Nothing) Then
                Me.SourceUpdateOperationCompleted = AddressOf Me.OnSourceUpdateOperationCompleted
            End If
            ' Finishing the update raises SourceUpdateCompleted, and a handler reads the returned
            ' dataset from its arguments.
            Me.InvokeAsync("SourceUpdate", New Object() {dsChanges, strDealerCode}, Me.SourceUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSourceUpdateOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed, so the outcome of an async
            ' update can be lost unless a handler is attached before the call starts.
            If (Not (Me.SourceUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SourceUpdateCompleted(Me, New SourceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
