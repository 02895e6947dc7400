' Client-side proxy methods that forward dealer-scoped account-integration requests to a remote
' SOAP web service and return its DataSet, Boolean or untyped replies. Each operation has a
' blocking function and an Async pair. The blocking function goes through the base class Invoke
' and casts the first element of the reply array. The shorter Async overload forwards to the
' longer one with Nothing as user state, and the longer one lazily creates a per-operation
' callback delegate, stores it in a class field and starts InvokeAsync. When a reply arrives, the
' matching On...OperationCompleted method wraps results, error, cancellation flag and user state
' into a typed event-args object and raises the completion event only if a handler is attached at
' that moment.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationContraSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationContraSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' Invoke serializes the two arguments, in order, into the wrapped SOAP request, sends
            ' it to the proxy's Url and blocks until the reply returns. A server fault or
            ' transport error surfaces here as an exception, not as a False result. The string
            ' must match this method's name, because the base class looks up the SOAP settings of
            ' the calling method by that name.
            Dim results() As Object = Me.Invoke("AccountIntegrationContraSave", New Object() {strDealerCode, dsdsAccountIntegration})
            ' Element 0 of the reply array holds the service's return value. Under VB conversion
            ' rules a Nothing converts to False, so False can mean an explicit failure flag or an
            ' empty answer. For example, results = {True} returns True and results = {Nothing}
            ' returns False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationContraSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            ' Passing Nothing as user state means the completion events of two overlapping calls
            ' to this operation cannot be told apart by their UserState.
            Me.AccountIntegrationContraSaveAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationContraSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call of this operation and kept
            ' in the field. Later calls reuse that same callback instance instead of allocating a
            ' new one.
            If (Me.AccountIntegrationContraSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationContraSaveOperationCompleted = AddressOf Me.OnAccountIntegrationContraSaveOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls the stored
            ' SendOrPostCallback with an InvokeCompletedEventArgs, posted through the
            ' synchronization context that was current when this call started, so a caller on a UI
            ' thread gets its completion on that thread.
            Me.InvokeAsync("AccountIntegrationContraSave", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationContraSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because it is wired as a SendOrPostCallback, and turns the generic
        ''' completion into this operation's own event.
        ''' </summary>
        Private Sub OnAccountIntegrationContraSaveOperationCompleted(ByVal arg As Object)
            ' VB exposes the hidden backing field of the Completed event under the event name plus
            ' "Event". Testing it for Nothing skips building event args when no handler is
            ' attached, so a reply nobody listens for is dropped, including any error it carries.
            If (Not (Me.AccountIntegrationContraSaveCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs. Invoking the
                ' method directly with any other object would throw InvalidCastException at this
                ' cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the raw object array. Error is non-Nothing when the call
                ' failed and Cancelled is set when it was cancelled, so handlers should check both
                ' before reading a result. UserState is the object given to the three-argument
                ' overload, or Nothing from the two-argument one.
                RaiseEvent AccountIntegrationContraSaveCompleted(Me, New AccountIntegrationContraSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationExchangeDiffDetailSave"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationExchangeDiffDetailSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' Same request shape as the contra save: the dealer code first, then the DataSet,
            ' whose tables and rows are serialized into the request body. Only element 0 of the
            ' reply is read, so nothing the service does to its copy of the rows flows back into
            ' the caller's DataSet object.
            Dim results() As Object = Me.Invoke("AccountIntegrationExchangeDiffDetailSave", New Object() {strDealerCode, dsdsAccountIntegration})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationExchangeDiffDetailSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            ' Calling this again before the first reply arrives starts a second, independent
            ' request. Both completions then raise the same event with a Nothing UserState.
            Me.AccountIntegrationExchangeDiffDetailSaveAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationExchangeDiffDetailSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' The test and assignment are not locked. Two threads arriving together may each build
            ' a delegate, and both delegates point at the same handler method.
            If (Me.AccountIntegrationExchangeDiffDetailSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationExchangeDiffDetailSaveOperationCompleted = AddressOf Me.OnAccountIntegrationExchangeDiffDetailSaveOperationCompleted
            End If
            Me.InvokeAsync("AccountIntegrationExchangeDiffDetailSave", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationExchangeDiffDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationExchangeDiffDetailSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationExchangeDiffDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args type is specific to this operation, so a handler for the
                ' contra-save event never receives exchange-difference completions, even though
                ' both carry a Boolean result.
                RaiseEvent AccountIntegrationExchangeDiffDetailSaveCompleted(Me, New AccountIntegrationExchangeDiffDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationReturnPoolChangesList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationReturnPoolChangesList(ByVal strDealerCode As String) As System.Data.DataSet
            ' List operations send only the dealer code. The reply DataSet is deserialized from
            ' the response body into a new object on each call, so the caller owns it and can edit
            ' it without touching any other caller's data.
            Dim results() As Object = Me.Invoke("AccountIntegrationReturnPoolChangesList", New Object() {strDealerCode})
            ' CType to DataSet passes Nothing through unchanged. A reply with no DataSet therefore
            ' yields Nothing rather than an empty set, so test for Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationReturnPoolChangesListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationReturnPoolChangesListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationReturnPoolChangesListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccountIntegrationReturnPoolChangesListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationReturnPoolChangesListOperationCompleted = AddressOf Me.OnAccountIntegrationReturnPoolChangesListOperationCompleted
            End If
            ' The argument array has one element here, matching the single parameter of the
            ' blocking function. The two must stay the same length and order, because the
            ' serializer pairs values with parameters by position.
            Me.InvokeAsync("AccountIntegrationReturnPoolChangesList", New Object() {strDealerCode}, Me.AccountIntegrationReturnPoolChangesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationReturnPoolChangesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationReturnPoolChangesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the DataSet only through the event args built from
                ' invokeArgs.Results. If Error is set, that array may not contain a usable
                ' DataSet.
                RaiseEvent AccountIntegrationReturnPoolChangesListCompleted(Me, New AccountIntegrationReturnPoolChangesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationReturnPoolChangesSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationReturnPoolChangesSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' No client-side check is made on strDealerCode or the DataSet. Nothing values are
            ' serialized as they are, and any rejection comes from the service, either as False or
            ' as an exception from Invoke.
            Dim results() As Object = Me.Invoke("AccountIntegrationReturnPoolChangesSave", New Object() {strDealerCode, dsdsAccountIntegration})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationReturnPoolChangesSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            Me.AccountIntegrationReturnPoolChangesSaveAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationReturnPoolChangesSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            If (Me.AccountIntegrationReturnPoolChangesSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationReturnPoolChangesSaveOperationCompleted = AddressOf Me.OnAccountIntegrationReturnPoolChangesSaveOperationCompleted
            End If
            ' A userState passed here comes back unchanged on the completion event, which lets a
            ' caller match overlapping save requests to their replies.
            Me.InvokeAsync("AccountIntegrationReturnPoolChangesSave", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationReturnPoolChangesSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationReturnPoolChangesSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationReturnPoolChangesSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationReturnPoolChangesSaveCompleted(Me, New AccountIntegrationReturnPoolChangesSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationStockAdjustmentDetailLi"& _ 
            "st", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationStockAdjustmentDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AccountIntegrationStockAdjustmentDetailList", New Object() {strDealerCode})
            ' As with the other list calls, a Nothing reply stays Nothing. An empty result from
            ' the service may instead arrive as a DataSet with tables but no rows, and callers
            ' need to handle both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationStockAdjustmentDetailListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationStockAdjustmentDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationStockAdjustmentDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccountIntegrationStockAdjustmentDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationStockAdjustmentDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationStockAdjustmentDetailListOperationCompleted
            End If
            ' The reply is not returned from this method. Code that needs the DataSet must read it
            ' in a handler of the matching Completed event.
            Me.InvokeAsync("AccountIntegrationStockAdjustmentDetailList", New Object() {strDealerCode}, Me.AccountIntegrationStockAdjustmentDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationStockAdjustmentDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationStockAdjustmentDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationStockAdjustmentDetailListCompleted(Me, New AccountIntegrationStockAdjustmentDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationNetworkCommissionDetailL"& _ 
            "ist", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationNetworkCommissionDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The blocking call holds the current thread for the whole round trip, so calling it
            ' on a UI thread freezes the interface until the service answers or the proxy's
            ' Timeout expires.
            Dim results() As Object = Me.Invoke("AccountIntegrationNetworkCommissionDetailList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationNetworkCommissionDetailListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationNetworkCommissionDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationNetworkCommissionDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccountIntegrationNetworkCommissionDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationNetworkCommissionDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationNetworkCommissionDetailListOperationCompleted
            End If
            ' The user state is stored with the pending call and returned through the event args,
            ' not sent to the service.
            Me.InvokeAsync("AccountIntegrationNetworkCommissionDetailList", New Object() {strDealerCode}, Me.AccountIntegrationNetworkCommissionDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationNetworkCommissionDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationNetworkCommissionDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationNetworkCommissionDetailListCompleted(Me, New AccountIntegrationNetworkCommissionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationNetworkCommissionUpdate"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationNetworkCommissionUpdate(ByVal strDealerCode As String, ByVal dsAccountIntegrationNetworkCommission As System.Data.DataSet) As Boolean
            ' With Literal use and Wrapped parameter style, each parameter becomes a child element
            ' named after the parameter. The DataSet element of this request is therefore named
            ' dsAccountIntegrationNetworkCommission, unlike the dsdsAccountIntegration element of
            ' the other saves, and renaming either parameter changes what the service receives.
            Dim results() As Object = Me.Invoke("AccountIntegrationNetworkCommissionUpdate", New Object() {strDealerCode, dsAccountIntegrationNetworkCommission})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationNetworkCommissionUpdateAsync(ByVal strDealerCode As String, ByVal dsAccountIntegrationNetworkCommission As System.Data.DataSet)
            Me.AccountIntegrationNetworkCommissionUpdateAsync(strDealerCode, dsAccountIntegrationNetworkCommission, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationNetworkCommissionUpdateAsync(ByVal strDealerCode As String, ByVal dsAccountIntegrationNetworkCommission As System.Data.DataSet, ByVal userState As Object)
            If (Me.AccountIntegrationNetworkCommissionUpdateOperationCompleted Is Nothing) Then
                Me.AccountIntegrationNetworkCommissionUpdateOperationCompleted = AddressOf Me.OnAccountIntegrationNetworkCommissionUpdateOperationCompleted
            End If
            ' The asynchronous request uses the same argument order as the blocking call. Both
            ' must stay in step with the parameter list that the SOAP metadata describes.
            Me.InvokeAsync("AccountIntegrationNetworkCommissionUpdate", New Object() {strDealerCode, dsAccountIntegrationNetworkCommission}, Me.AccountIntegrationNetworkCommissionUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationNetworkCommissionUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationNetworkCommissionUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on the context captured when InvokeAsync started, so
                ' handlers can update UI bound to the commission DataSet without marshalling.
                RaiseEvent AccountIntegrationNetworkCommissionUpdateCompleted(Me, New AccountIntegrationNetworkCommissionUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationStockAdjustmentUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationStockAdjustmentUpdate(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.Invoke("AccountIntegrationStockAdjustmentUpdate", New Object() {strDealerCode, dsdsAccountIntegration})
            ' Element 0 is converted with CType, so a reply value that is neither Boolean nor
            ' convertible to one throws InvalidCastException here rather than returning False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationStockAdjustmentUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            Me.AccountIntegrationStockAdjustmentUpdateAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationStockAdjustmentUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            If (Me.AccountIntegrationStockAdjustmentUpdateOperationCompleted Is Nothing) Then
                Me.AccountIntegrationStockAdjustmentUpdateOperationCompleted = AddressOf Me.OnAccountIntegrationStockAdjustmentUpdateOperationCompleted
            End If
            ' This call goes through the same pending-call machinery as every other Async call on
            ' this proxy instance. CancelAsync with the same userState can cancel it, and its
            ' event then reports Cancelled.
            Me.InvokeAsync("AccountIntegrationStockAdjustmentUpdate", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationStockAdjustmentUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationStockAdjustmentUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationStockAdjustmentUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationStockAdjustmentUpdateCompleted(Me, New AccountIntegrationStockAdjustmentUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationSupplierReturnDetailLis"& _ 
            "t", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationSupplierReturnDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AccountIntegrationSupplierReturnDetailList", New Object() {strDealerCode})
            ' The DataSet comes back exactly as deserialized, with no schema check on the client,
            ' so column names and types depend on the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationSupplierReturnDetailListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationSupplierReturnDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationSupplierReturnDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccountIntegrationSupplierReturnDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationSupplierReturnDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationSupplierReturnDetailListOperationCompleted
            End If
            Me.InvokeAsync("AccountIntegrationSupplierReturnDetailList", New Object() {strDealerCode}, Me.AccountIntegrationSupplierReturnDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationSupplierReturnDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationSupplierReturnDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationSupplierReturnDetailListCompleted(Me, New AccountIntegrationSupplierReturnDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationPostPostSupplierReturnU"& _ 
            "pdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationPostPostSupplierReturnUpdate(ByVal strDealerCode As String, ByVal dsPostSupplierReturnDataSet As System.Data.DataSet) As Object
            ' This operation declares its return as Object, so the proxy performs no cast and no
            ' conversion on the reply.
            Dim results() As Object = Me.Invoke("AccountIntegrationPostPostSupplierReturnUpdate", New Object() {strDealerCode, dsPostSupplierReturnDataSet})
            ' Element 0 is returned as deserialized, which may be Nothing or a value whose type
            ' depends on the response. Unlike the Boolean functions, a missing value is not turned
            ' into False, so callers must test and cast it themselves.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationPostPostSupplierReturnUpdateAsync(ByVal strDealerCode As String, ByVal dsPostSupplierReturnDataSet As System.Data.DataSet)
            Me.AccountIntegrationPostPostSupplierReturnUpdateAsync(strDealerCode, dsPostSupplierReturnDataSet, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationPostPostSupplierReturnUpdateAsync(ByVal strDealerCode As String, ByVal dsPostSupplierReturnDataSet As System.Data.DataSet, ByVal userState As Object)
            If (Me.AccountIntegrationPostPostSupplierReturnUpdateOperationCompleted Is Nothing) Then
                Me.AccountIntegrationPostPostSupplierReturnUpdateOperationCompleted = AddressOf Me.OnAccountIntegrationPostPostSupplierReturnUpdateOperationCompleted
            End If
            ' The completion event carries the same untyped result as the blocking function, so
            ' handlers also cast it themselves.
            Me.InvokeAsync("AccountIntegrationPostPostSupplierReturnUpdate", New Object() {strDealerCode, dsPostSupplierReturnDataSet}, Me.AccountIntegrationPostPostSupplierReturnUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationPostPostSupplierReturnUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationPostPostSupplierReturnUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationPostPostSupplierReturnUpdateCompleted(Me, New AccountIntegrationPostPostSupplierReturnUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationSelfBillDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationSelfBillDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AccountIntegrationSelfBillDetailList", New Object() {strDealerCode})
            ' Nothing stays Nothing here as well. A caller that then saves through the update
            ' operation below should not pass a Nothing DataSet on without checking.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationSelfBillDetailListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationSelfBillDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationSelfBillDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccountIntegrationSelfBillDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationSelfBillDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationSelfBillDetailListOperationCompleted
            End If
            ' Each list operation has its own delegate field and completion event, so several
            ' different list calls can be outstanding at once without their replies being mixed
            ' up.
            Me.InvokeAsync("AccountIntegrationSelfBillDetailList", New Object() {strDealerCode}, Me.AccountIntegrationSelfBillDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationSelfBillDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationSelfBillDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationSelfBillDetailListCompleted(Me, New AccountIntegrationSelfBillDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationSelfBillUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationSelfBillUpdate(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.Invoke("AccountIntegrationSelfBillUpdate", New Object() {strDealerCode, dsdsAccountIntegration})
            ' Same conversion as the other Boolean saves: True only when the service returns a
            ' true value, and False for false or Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationSelfBillUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            ' Callers that need to tell several self-bill updates apart should use the
            ' three-argument overload and give each call a distinct userState.
            Me.AccountIntegrationSelfBillUpdateAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationSelfBillUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' This field is Nothing until the first asynchronous self-bill update, after which it
            ' keeps pointing at the completion handler for the life of the proxy.
            If (Me.AccountIntegrationSelfBillUpdateOperationCompleted Is Nothing) Then
                Me.AccountIntegrationSelfBillUpdateOperationCompleted = AddressOf Me.OnAccountIntegrationSelfBillUpdateOperationCompleted
            End If
            ' The request goes out with the stored delegate as its callback. Its completion
            ' reaches callers only through that delegate and the event it raises.
            Me.InvokeAsync("AccountIntegrationSelfBillUpdate", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationSelfBillUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
