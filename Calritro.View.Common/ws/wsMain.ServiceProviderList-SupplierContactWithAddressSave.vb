' Wraps a remote SOAP service so callers can fetch service-provider and supplier data, or send
' supplier changes, as DataSet objects. Most operations come in three parts. A blocking function
' hands its arguments to the base SoapHttpClientProtocol.Invoke and casts the first reply value. A
' pair of Async overloads starts the same call without blocking. A private completion handler
' turns the finished call into a typed Completed event. Each async operation keeps its own
' delegate field, built on first use, and its own event. Events are raised only when a handler is
' attached before the call completes.
Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action string goes into the SOAPAction header. Literal use with Wrapped style means
        ''' the arguments are written as plain schema-typed XML, nested in one element named after
        ''' the operation under the given request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ServiceProviderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceProviderList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by the name passed in and reads its attributes and
            ' parameter list. The array must list the arguments in the same order as the
            ' signature. For example, ServiceProviderList(5, "A") sends {5, "A"} as iID then
            ' strDealerCode. The thread blocks until the reply arrives, and a SOAP fault surfaces
            ' here as an exception.
            Dim results() As Object = Me.Invoke("ServiceProviderList", New Object() {iID, strDealerCode})
            ' The reply's return value is always the first element of the results array. A Nothing
            ' reply passes through the cast as Nothing, while any other non-DataSet value makes
            ' the cast throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the caller has no token to tell this call apart from
        ''' others when the completed event arrives or when cancelling.
        ''' </summary>
        Public Overloads Sub ServiceProviderListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.ServiceProviderListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts the call and returns at once. Completion is reported later through
        ''' OnServiceProviderListOperationCompleted and the ServiceProviderListCompleted event.
        ''' </summary>
        Public Overloads Sub ServiceProviderListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call and then reused. Every
            ' later call of this operation shares the same completion handler.
            If (Me.ServiceProviderListOperationCompleted Is Nothing) Then
                Me.ServiceProviderListOperationCompleted = AddressOf Me.OnServiceProviderListOperationCompleted
            End If
            ' InvokeAsync runs the request in the background. It posts the callback through the
            ' synchronization context captured when the call began, so a UI caller's handler runs
            ' on its own thread. userState is handed back untouched and is the key CancelAsync
            ' uses to find this call.
            Me.InvokeAsync("ServiceProviderList", New Object() {iID, strDealerCode}, Me.ServiceProviderListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class passes its completion data as a plain Object, so the handler must cast it
        ''' back before use.
        ''' </summary>
        Private Sub OnServiceProviderListOperationCompleted(ByVal arg As Object)
            ' This tests the hidden backing field of the ServiceProviderListCompleted event. If no
            ' handler is attached, the result, including any error, is dropped without notice.
            If (Not (Me.ServiceProviderListCompletedEvent) Is Nothing) Then
                ' The cast cannot fail in normal use, because this handler is only ever registered
                ' as the completion delegate of the InvokeAsync call above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server fault or transport failure is not thrown here. It travels in the Error
                ' property of the event args, next to Cancelled and the raw Results array.
                ' Handlers should check Error and Cancelled before reading the result.
                RaiseEvent ServiceProviderListCompleted(Me, New ServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same shape as ServiceProviderList, but the dealer code is the only
        ''' argument, so the request body holds a single element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveServiceProviderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActiveServiceProviderList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A one-element argument array is still required, because Invoke always takes the
            ' arguments as an array, even for a single value.
            Dim results() As Object = Me.Invoke("ActiveServiceProviderList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ActiveServiceProviderListAsync(ByVal strDealerCode As String)
            Me.ActiveServiceProviderListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazy delegate set-up works as above but uses a separate field. Calls to different
        ''' operations therefore never share completion handlers.
        ''' </summary>
        Public Overloads Sub ActiveServiceProviderListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ActiveServiceProviderListOperationCompleted Is Nothing) Then
                Me.ActiveServiceProviderListOperationCompleted = AddressOf Me.OnActiveServiceProviderListOperationCompleted
            End If
            Me.InvokeAsync("ActiveServiceProviderList", New Object() {strDealerCode}, Me.ActiveServiceProviderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnActiveServiceProviderListOperationCompleted(ByVal arg As Object)
            ' With no subscriber to ActiveServiceProviderListCompleted, the async call still hits
            ' the server, but its result is never seen by the caller.
            If (Not (Me.ActiveServiceProviderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActiveServiceProviderListCompleted(Me, New ActiveServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with the &amp; operator. It still forms one
        ''' constant attribute value, and the halves must stay joined exactly, or the SOAPAction
        ''' header will change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveServiceProviderList_AllowDirect" & _ 
            "AccessisFalse", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActiveServiceProviderList_AllowDirectAccessisFalse(ByVal strDealerCode As String) As System.Data.DataSet
            ' The name passed to Invoke must match this method's own name, including the
            ' underscore and exact letter case, or the base class cannot find the method's
            ' attributes.
            Dim results() As Object = Me.Invoke("ActiveServiceProviderList_AllowDirectAccessisFalse", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ActiveServiceProviderList_AllowDirectAccessisFalseAsync(ByVal strDealerCode As String)
            Me.ActiveServiceProviderList_AllowDirectAccessisFalseAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other operations, the Async overloads share one delegate field per
        ''' operation. Swapping that field after the first call would reroute completion for all
        ''' later calls.
        ''' </summary>
        Public Overloads Sub ActiveServiceProviderList_AllowDirectAccessisFalseAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted Is Nothing) Then
                Me.ActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted = AddressOf Me.OnActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted
            End If
            Me.InvokeAsync("ActiveServiceProviderList_AllowDirectAccessisFalse", New Object() {strDealerCode}, Me.ActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted, userState)
        End Sub
        
        Private Sub OnActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActiveServiceProviderList_AllowDirectAccessisFalseCompleted(Me, New ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four values are sent in signature order. The Boolean and Integer are boxed into the
        ''' Object array and written as schema-typed XML elements. SearchingDealerCode and
        ''' strDealerCode are both strings, so swapping them compiles without complaint but sends
        ''' the wrong values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierForSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierForSynchronizing(ByVal Active As Boolean, ByVal SupplierTypeID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order matters most here. The Object array is matched to the parameters by
            ' position, not by name, so this array must change in step with the signature.
            Dim results() As Object = Me.Invoke("SupplierForSynchronizing", New Object() {Active, SupplierTypeID, SearchingDealerCode, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierForSynchronizingAsync(ByVal Active As Boolean, ByVal SupplierTypeID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
            Me.SupplierForSynchronizingAsync(Active, SupplierTypeID, SearchingDealerCode, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is added as the last argument. It is not sent to the server; it only comes
        ''' back in the event args to identify the call.
        ''' </summary>
        Public Overloads Sub SupplierForSynchronizingAsync(ByVal Active As Boolean, ByVal SupplierTypeID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierForSynchronizingOperationCompleted Is Nothing) Then
                Me.SupplierForSynchronizingOperationCompleted = AddressOf Me.OnSupplierForSynchronizingOperationCompleted
            End If
            Me.InvokeAsync("SupplierForSynchronizing", New Object() {Active, SupplierTypeID, SearchingDealerCode, strDealerCode}, Me.SupplierForSynchronizingOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierForSynchronizingOperationCompleted(ByVal arg As Object)
            ' The Completed event args are built from the same four pieces as every other handler
            ' here: results, error, cancelled flag and user state.
            If (Not (Me.SupplierForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierForSynchronizingCompleted(Me, New SupplierForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request looks like ServiceProviderList, with an integer and a dealer code, but it
        ''' names a different server operation, so the two replies need not match in shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Like every blocking call here, a slow or unreachable server holds the calling thread
            ' until the client's timeout runs out.
            Dim results() As Object = Me.Invoke("SupplierList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SupplierListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starting a second SupplierListAsync before the first finishes is possible. Each call
        ''' then raises its own SupplierListCompleted event, and userState is how a handler tells
        ''' them apart.
        ''' </summary>
        Public Overloads Sub SupplierListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierListOperationCompleted Is Nothing) Then
                Me.SupplierListOperationCompleted = AddressOf Me.OnSupplierListOperationCompleted
            End If
            Me.InvokeAsync("SupplierList", New Object() {iID, strDealerCode}, Me.SupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierListOperationCompleted(ByVal arg As Object)
            ' The event is raised on whatever context InvokeAsync captured when the call began,
            ' not on a worker thread, when that context is a UI one.
            If (Not (Me.SupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierListCompleted(Me, New SupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes iSupplierID where the list calls above take iID. The server receives the
        ''' element under the parameter name, so renaming the parameter changes the XML sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierListForSetUp", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierListForSetUp(ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array repeats the parameter order of SupplierListForSetUp: the supplier
            ' id first, then the dealer code.
            Dim results() As Object = Me.Invoke("SupplierListForSetUp", New Object() {iSupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierListForSetUpAsync(ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            Me.SupplierListForSetUpAsync(iSupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SupplierListForSetUpAsync(ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierListForSetUpOperationCompleted Is Nothing) Then
                Me.SupplierListForSetUpOperationCompleted = AddressOf Me.OnSupplierListForSetUpOperationCompleted
            End If
            Me.InvokeAsync("SupplierListForSetUp", New Object() {iSupplierID, strDealerCode}, Me.SupplierListForSetUpOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierListForSetUpOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierListForSetUpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierListForSetUpCompleted(Me, New SupplierListForSetUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends only the dealer code and returns the server's DataSet unchanged. Any
        ''' filtering happens on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveSupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActiveSupplierList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ActiveSupplierList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ActiveSupplierListAsync(ByVal strDealerCode As String)
            Me.ActiveSupplierListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' A caller that needs to cancel must pass a non-Nothing userState here and give the same
        ''' object to CancelAsync.
        ''' </summary>
        Public Overloads Sub ActiveSupplierListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ActiveSupplierListOperationCompleted Is Nothing) Then
                Me.ActiveSupplierListOperationCompleted = AddressOf Me.OnActiveSupplierListOperationCompleted
            End If
            Me.InvokeAsync("ActiveSupplierList", New Object() {strDealerCode}, Me.ActiveSupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnActiveSupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActiveSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActiveSupplierListCompleted(Me, New ActiveSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same single-string request pattern as ActiveSupplierList, but it has its
        ''' own action and its own completed event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffSupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffSupplierList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("HandsetTariffSupplierList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HandsetTariffSupplierListAsync(ByVal strDealerCode As String)
            Me.HandsetTariffSupplierListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffSupplierListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffSupplierListOperationCompleted Is Nothing) Then
                Me.HandsetTariffSupplierListOperationCompleted = AddressOf Me.OnHandsetTariffSupplierListOperationCompleted
            End If
            Me.InvokeAsync("HandsetTariffSupplierList", New Object() {strDealerCode}, Me.HandsetTariffSupplierListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This follows the same pattern as the other handlers: a cast, then a raise only when a
        ''' subscriber exists.
        ''' </summary>
        Private Sub OnHandsetTariffSupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandsetTariffSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffSupplierListCompleted(Me, New HandsetTariffSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is spelled SupplierForSyncronisingID, unlike SupplierForSynchronizing
        ''' above. Each spelling must stay as it is, because it is part of the action and request
        ''' element name the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierForSyncronisingID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierForSyncronisingID(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The string given to Invoke must match the method name exactly, spelling included, so
            ' the attribute lookup succeeds.
            Dim results() As Object = Me.Invoke("SupplierForSyncronisingID", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierForSyncronisingIDAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SupplierForSyncronisingIDAsync(iID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SupplierForSyncronisingIDAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierForSyncronisingIDOperationCompleted Is Nothing) Then
                Me.SupplierForSyncronisingIDOperationCompleted = AddressOf Me.OnSupplierForSyncronisingIDOperationCompleted
            End If
            Me.InvokeAsync("SupplierForSyncronisingID", New Object() {iID, strDealerCode}, Me.SupplierForSyncronisingIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierForSyncronisingIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierForSyncronisingIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierForSyncronisingIDCompleted(Me, New SupplierForSyncronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends an integer id and a dealer code and returns the reply DataSet as is. A
        ''' missing result comes back as Nothing rather than as an empty DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierForGlobalID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierForGlobalID(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SupplierForGlobalID", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierForGlobalIDAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SupplierForGlobalIDAsync(iID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SupplierForGlobalIDAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierForGlobalIDOperationCompleted Is Nothing) Then
                Me.SupplierForGlobalIDOperationCompleted = AddressOf Me.OnSupplierForGlobalIDOperationCompleted
            End If
            ' The completion delegate field used here is set once per proxy instance. Creating a
            ' new proxy starts again with no delegate and no event handlers.
            Me.InvokeAsync("SupplierForGlobalID", New Object() {iID, strDealerCode}, Me.SupplierForGlobalIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierForGlobalIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierForGlobalIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierForGlobalIDCompleted(Me, New SupplierForGlobalIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet parameter is written as XML together with its schema and row changes. Rows
        ''' marked added, modified or deleted keep those states on the wire, so the server can tell
        ''' what changed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized when the request is written. Changes made to it after Invoke
            ' returns are not sent, and the reply comes back as a new DataSet that the caller must
            ' merge or use in its place.
            Dim results() As Object = Me.Invoke("SupplierSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SupplierSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet is captured in the argument array when the call starts, but it is serialized
        ''' on a background thread. Changing it before the completed event fires can race with
        ''' sending.
        ''' </summary>
        Public Overloads Sub SupplierSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierSaveOperationCompleted Is Nothing) Then
                Me.SupplierSaveOperationCompleted = AddressOf Me.OnSupplierSaveOperationCompleted
            End If
            Me.InvokeAsync("SupplierSave", New Object() {dsChanges, strDealerCode}, Me.SupplierSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierSaveOperationCompleted(ByVal arg As Object)
            ' A save that fails on the server reaches the caller only through the Error property
            ' of SupplierSaveCompletedEventArgs, never as an exception in this handler.
            If (Not (Me.SupplierSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierSaveCompleted(Me, New SupplierSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This carries the same two arguments and the same DataSet reply as SupplierSave, but it
        ''' names a different server operation, so the two calls are not interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSaveWithTransection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSaveWithTransection(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SupplierSaveWithTransection", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierSaveWithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SupplierSaveWithTransectionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form of SupplierSaveWithTransection follows the same lazy-delegate,
        ''' background-invoke pattern as SupplierSaveAsync.
        ''' </summary>
        Public Overloads Sub SupplierSaveWithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierSaveWithTransectionOperationCompleted Is Nothing) Then
                Me.SupplierSaveWithTransectionOperationCompleted = AddressOf Me.OnSupplierSaveWithTransectionOperationCompleted
            End If
            Me.InvokeAsync("SupplierSaveWithTransection", New Object() {dsChanges, strDealerCode}, Me.SupplierSaveWithTransectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierSaveWithTransectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierSaveWithTransectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierSaveWithTransectionCompleted(Me, New SupplierSaveWithTransectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three DataSets and a dealer code are sent in one request. Any transaction spanning them
        ''' is the server's work, since this proxy only serializes them in order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSetupSaveWithTransection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSetupSaveWithTransection(ByVal dsChanges As System.Data.DataSet, ByVal dsOtherContacts As System.Data.DataSet, ByVal dsProductSupplier As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The three DataSets must stay in the order dsChanges, dsOtherContacts,
            ' dsProductSupplier. All three share one type, so a wrong order compiles but sends
            ' each set under the wrong element.
            Dim results() As Object = Me.Invoke("SupplierSetupSaveWithTransection", New Object() {dsChanges, dsOtherContacts, dsProductSupplier, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierSetupSaveWithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsOtherContacts As System.Data.DataSet, ByVal dsProductSupplier As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SupplierSetupSaveWithTransectionAsync(dsChanges, dsOtherContacts, dsProductSupplier, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Five arguments reach this overload. Only the first four are sent, and userState is
        ''' returned in the completed event args.
        ''' </summary>
        Public Overloads Sub SupplierSetupSaveWithTransectionAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsOtherContacts As System.Data.DataSet, ByVal dsProductSupplier As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierSetupSaveWithTransectionOperationCompleted Is Nothing) Then
                Me.SupplierSetupSaveWithTransectionOperationCompleted = AddressOf Me.OnSupplierSetupSaveWithTransectionOperationCompleted
            End If
            Me.InvokeAsync("SupplierSetupSaveWithTransection", New Object() {dsChanges, dsOtherContacts, dsProductSupplier, strDealerCode}, Me.SupplierSetupSaveWithTransectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierSetupSaveWithTransectionOperationCompleted(ByVal arg As Object)
            ' The results array is passed whole to the event args, whose Result property is where
            ' handlers read the returned DataSet.
            If (Not (Me.SupplierSetupSaveWithTransectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierSetupSaveWithTransectionCompleted(Me, New SupplierSetupSaveWithTransectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends a DataSet, a supplier id and a dealer code in that order. Only a blocking
        ''' form is declared, so callers wait on the current thread for the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierContactWithAddressSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierContactWithAddressSave(ByVal dsChanges As System.Data.DataSet, ByVal SupplierId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke matches this array to the signature by position. SupplierId sits between the
            ' DataSet and the dealer code and must stay there.
            Dim results() As Object = Me.Invoke("SupplierContactWithAddressSave", New Object() {dsChanges, SupplierId, strDealerCode})
            ' As with every blocking call here, only the first reply value is read and cast to
            ' DataSet, and a Nothing reply comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
