' Client-side calls to a family of SOAP sale-order search operations on one remote service: each
' is a blocking call that returns a DataSet or a byte array, and most also come as a pair of
' asynchronous overloads with a private completion handler. A blocking call packs its arguments
' into an object array in declaration order, sends them through the base class Invoke and casts
' the first reply slot to the return type. An asynchronous call creates its operation's callback
' delegate on first use, stores it in a field of the class, and hands it to InvokeAsync along with
' the caller's state object. That callback later turns the base class's completion arguments into
' a typed event. Results, errors, cancellation and the state object reach callers only through
' those events, so a handler attached after a call completes sees nothing of it.
Option Strict On
Option Explicit On


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as the state leaves the completion event with no caller object to
            ' tell concurrent retail searches apart; use the overload below with a distinct state
            ' when several may be in flight.
            Me.SaleOrderSearchRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous retail search and then reused, so
            ' every later call on this instance shares the same field value and the same handler.
            If (Me.SaleOrderSearchRetailOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchRetailOperationCompleted = AddressOf Me.OnSaleOrderSearchRetailOperationCompleted
            End If
            ' The thirteen values go in the order the operation's parameters are declared, and the
            ' serializer maps them by position: sSaleOrderRef is slot 0 and strDealerCode slot 12.
            ' Swapping two strings such as sPostCode and sCustomerName would send each in the
            ' other's place with no error. The base class rejects a state object already held by
            ' another pending call.
            Me.InvokeAsync("SaleOrderSearchRetail", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode}, Me.SaleOrderSearchRetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the request; arg is the InvokeCompletedEventArgs the
        ''' base class built for this call, which is why the cast below is not checked.
        ''' </summary>
        Private Sub OnSaleOrderSearchRetailOperationCompleted(ByVal arg As Object)
            ' SaleOrderSearchRetailCompletedEvent is the backing delegate Visual Basic keeps for
            ' the event, so it is Nothing until a handler is attached; without one, the reply,
            ' error and cancel flag are dropped here.
            If (Not (Me.SaleOrderSearchRetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the reply array, with the return value in slot 0; it is forwarded
                ' unopened with Error, Cancelled and UserState, so a failed call still raises the
                ' event, with Error set.
                RaiseEvent SaleOrderSearchRetailCompleted(Me, New SaleOrderSearchRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManager(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Blocks until the reply arrives; a SOAP fault or transport failure surfaces as an
            ' exception from Invoke, not as a return value. The name string must match this method
            ' so the base class finds the attribute above that fixes the wire format.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManager", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode})
            ' Slot 0 is the unwrapped response value; if the service sends no DataSet, CType of
            ' Nothing yields Nothing, so callers should test the result before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String)
            ' Forwards all five filters plus a Nothing state to the overload below, which does the
            ' work.
            Me.SaleOrderSearchForManagerAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Each operation has its own completion field, so a ForManager call never runs the
            ' retail or byte handlers, and their subscribers never see this reply.
            If (Me.SaleOrderSearchForManagerOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerOperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerOperationCompleted
            End If
            ' Slots 0 to 4 hold iSiteID, iOrderStatusID, ChannelID, EmployeeID and DealerCode, the
            ' same order as the blocking SaleOrderSearchForManager; both paths send the same
            ' operation, so they must keep that order.
            Me.InvokeAsync("SaleOrderSearchForManager", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode}, Me.SaleOrderSearchForManagerOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerOperationCompleted(ByVal arg As Object)
            ' The base class raises this callback on the context it captured when the call began,
            ' so a handler started from a UI thread can touch controls directly.
            If (Not (Me.SaleOrderSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object wraps the raw reply; the DataSet sits in Results slot 0, next to
                ' the error and cancel state of this call.
                RaiseEvent SaleOrderSearchForManagerCompleted(Me, New SaleOrderSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnRejectItemsForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnRejectItemsForManager(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends ChannelID, EmployeeID, DealerCode, SaleOrderRef and CustomerDealerName as
            ' slots 0 to 4; unlike the sale-order searches it takes no site or status filter.
            Dim results() As Object = Me.Invoke("ReturnRejectItemsForManager", New Object() {ChannelID, EmployeeID, DealerCode, SaleOrderRef, CustomerDealerName})
            ' The base64Binary marking on the return type makes the serializer decode the reply
            ' text into raw bytes, so the array holds decoded content and not base64 characters; a
            ' missing element gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnRejectItemsForManagerAsync(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String)
            ' A Nothing state means the completion event carries no marker to match it to this
            ' request.
            Me.ReturnRejectItemsForManagerAsync(ChannelID, EmployeeID, DealerCode, SaleOrderRef, CustomerDealerName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnRejectItemsForManagerAsync(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String, ByVal userState As Object)
            ' Lazily wiring the handler means no delegate exists for this operation until the
            ' first asynchronous call.
            If (Me.ReturnRejectItemsForManagerOperationCompleted Is Nothing) Then
                Me.ReturnRejectItemsForManagerOperationCompleted = AddressOf Me.OnReturnRejectItemsForManagerOperationCompleted
            End If
            ' Keep this array in step with the blocking call above; the two send the same
            ' five-slot request.
            Me.InvokeAsync("ReturnRejectItemsForManager", New Object() {ChannelID, EmployeeID, DealerCode, SaleOrderRef, CustomerDealerName}, Me.ReturnRejectItemsForManagerOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnRejectItemsForManagerOperationCompleted(ByVal arg As Object)
            ' No subscriber means the downloaded bytes are discarded once this returns.
            If (Not (Me.ReturnRejectItemsForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays inside Results slot 0; this class never decodes or stores
                ' it.
                RaiseEvent ReturnRejectItemsForManagerCompleted(Me, New ReturnRejectItemsForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerByte(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same five inputs as SaleOrderSearchForManager but a separate operation name, so the
            ' service answers with a base64 element instead of a DataSet, and the two cannot share
            ' a handler or cast.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerByte", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode})
            ' Casting to Byte() instead of DataSet is the only step that differs from the DataSet
            ' variant; Option Strict makes the cast explicit.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerByteAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String)
            ' Delegates with a Nothing state, as the other short overloads do.
            Me.SaleOrderSearchForManagerByteAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerByteAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The field tested here belongs only to the byte search; the DataSet search keeps its
            ' own.
            If (Me.SaleOrderSearchForManagerByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerByteOperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerByteOperationCompleted
            End If
            ' Five slots in the same order as the blocking byte call.
            Me.InvokeAsync("SaleOrderSearchForManagerByte", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, DealerCode}, Me.SaleOrderSearchForManagerByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerByteOperationCompleted(ByVal arg As Object)
            ' Backing-field test: with no handler attached, the completed byte reply goes nowhere.
            If (Not (Me.SaleOrderSearchForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper receives the reply array unchanged, so its first element is the
                ' decoded byte array.
                RaiseEvent SaleOrderSearchForManagerByteCompleted(Me, New SaleOrderSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerWithType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerWithType(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' iSaleOrderTypeID sits in slot 4, between EmployeeID and DealerCode, matching the
            ' declaration; for arguments (1, 2, 3, 4, 5, "D") the array is {1, 2, 3, 4, 5, "D"}
            ' and the type value is 5.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerWithType", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode})
            ' A missing DataSet in the reply comes back as Nothing rather than an empty set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerWithTypeAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String)
            ' Forwards the six filters and a Nothing state.
            Me.SaleOrderSearchForManagerWithTypeAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerWithTypeAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The typed search gets its own delegate field, so its completions never reach the
            ' untyped search's handlers.
            If (Me.SaleOrderSearchForManagerWithTypeOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerWithTypeOperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerWithTypeOperationCompleted
            End If
            ' Six slots, in the same order as the blocking typed call.
            Me.InvokeAsync("SaleOrderSearchForManagerWithType", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode}, Me.SaleOrderSearchForManagerWithTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerWithTypeOperationCompleted(ByVal arg As Object)
            ' The event check happens when the reply arrives, not when the call starts, so a
            ' handler added while the call is pending still fires.
            If (Not (Me.SaleOrderSearchForManagerWithTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results slot 0 carries the typed search's DataSet.
                RaiseEvent SaleOrderSearchForManagerWithTypeCompleted(Me, New SaleOrderSearchForManagerWithTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerByteWithType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerByteWithType(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six inputs in the WithType order, but the reply is a base64 element decoded to
            ' bytes.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerByteWithType", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode})
            ' Same explicit Byte() cast as the other byte searches.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerByteWithTypeAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String)
            ' Nothing as state, forwarded with the six filters.
            Me.SaleOrderSearchForManagerByteWithTypeAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerByteWithTypeAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' One shared delegate per instance for this byte operation.
            If (Me.SaleOrderSearchForManagerByteWithTypeOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerByteWithTypeOperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerByteWithTypeOperationCompleted
            End If
            ' The request array must match the blocking call's six-slot order.
            Me.InvokeAsync("SaleOrderSearchForManagerByteWithType", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode}, Me.SaleOrderSearchForManagerByteWithTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerByteWithTypeOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the bytes are dropped.
            If (Not (Me.SaleOrderSearchForManagerByteWithTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays in Results slot 0 for the args class to expose.
                RaiseEvent SaleOrderSearchForManagerByteWithTypeCompleted(Me, New SaleOrderSearchForManagerByteWithTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImproved", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerImproved(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String) As System.Data.DataSet
            ' Eight slots: the six WithType inputs, then iWithSaleOrderValue at slot 6 and
            ' sProductCode at slot 7; the integer flag goes before the string.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerImproved", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode})
            ' Result handling is the same as the other DataSet searches: slot 0, cast, Nothing if
            ' absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerImprovedAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String)
            ' The eight-argument Async name without a suffix belongs to this overload; the
            ' eleven-argument search below uses Improved1Async instead.
            Me.SaleOrderSearchForManagerImprovedAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerImprovedAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal userState As Object)
            ' Field specific to the eight-argument search.
            If (Me.SaleOrderSearchForManagerImprovedOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerImprovedOperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerImprovedOperationCompleted
            End If
            ' Keep the operation name and eight slots identical to the blocking call above.
            Me.InvokeAsync("SaleOrderSearchForManagerImproved", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode}, Me.SaleOrderSearchForManagerImprovedOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerImprovedOperationCompleted(ByVal arg As Object)
            ' Checked at completion time, as for the other searches.
            If (Not (Me.SaleOrderSearchForManagerImprovedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Slot 0 holds this search's DataSet.
                RaiseEvent SaleOrderSearchForManagerImprovedCompleted(Me, New SaleOrderSearchForManagerImprovedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerImprovedByte(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight slots in the Improved order, with the reply decoded from base64 into bytes.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerImprovedByte", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode})
            ' The explicit cast is needed under Option Strict; a missing element gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerImprovedByteAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String)
            ' Forwards the eight filters with a Nothing state.
            Me.SaleOrderSearchForManagerImprovedByteAsync(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerImprovedByteAsync(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal userState As Object)
            ' Delegate field kept for the eight-argument byte search only; the ten-argument byte
            ' search below has no asynchronous path here.
            If (Me.SaleOrderSearchForManagerImprovedByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerImprovedByteOperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerImprovedByteOperationCompleted
            End If
            ' The name sent must stay SaleOrderSearchForManagerImprovedByte, not the Byte1 message
            ' name, so that it matches this eight-slot array.
            Me.InvokeAsync("SaleOrderSearchForManagerImprovedByte", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode}, Me.SaleOrderSearchForManagerImprovedByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerImprovedByteOperationCompleted(ByVal arg As Object)
            ' No handler means the byte reply is lost.
            If (Not (Me.SaleOrderSearchForManagerImprovedByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array is passed on inside Results slot 0.
                RaiseEvent SaleOrderSearchForManagerImprovedByteCompleted(Me, New SaleOrderSearchForManagerImprovedByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForManagerImproved1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedWithAddPara", RequestElementName:="SaleOrderSearchForManagerImprovedWithAddPara", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForManagerImprovedWithAddParaResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerImproved(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedWithAddParaResult")> System.Data.DataSet
            ' The name passed is the MessageName, not the method name. This overload shares the
            ' name SaleOrderSearchForManagerImproved with the eight-argument version, so the base
            ' class needs the unique message name to pick this method's attribute. That attribute
            ' sends the request element SaleOrderSearchForManagerImprovedWithAddPara and reads the
            ' result from SaleOrderSearchForManagerImprovedWithAddParaResult; slots 8 to 10 add
            ' sSaleOrderRef, sCustomerDealer and iDealerCategoryID.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerImproved1", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID})
            ' Slot 0 is the DataSet read from the renamed result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerImproved1Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
            ' The 1 suffix keeps these Async names apart from the eight-argument search's
            ' overloads; they send the same eleven-slot request.
            Me.SaleOrderSearchForManagerImproved1Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForManagerImproved1Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            ' Separate field, so completions of the eleven-argument search never reach the
            ' eight-argument handlers.
            If (Me.SaleOrderSearchForManagerImproved1OperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerImproved1OperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerImproved1OperationCompleted
            End If
            ' Must use the same message name as the blocking call; passing
            ' SaleOrderSearchForManagerImproved would select the eight-argument operation's
            ' metadata, which does not fit these eleven values.
            Me.InvokeAsync("SaleOrderSearchForManagerImproved1", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID}, Me.SaleOrderSearchForManagerImproved1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchForManagerImproved1OperationCompleted(ByVal arg As Object)
            ' Backing-field check for the Improved1 event; nothing is raised without a subscriber.
            If (Not (Me.SaleOrderSearchForManagerImproved1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results slot 0 holds the DataSet from the WithAddPara result element.
                RaiseEvent SaleOrderSearchForManagerImproved1Completed(Me, New SaleOrderSearchForManagerImproved1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprovedByteAddPara", RequestElementName:="SaleOrderSearchForManagerImprovedByteAddPara", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForManagerImprovedByteAddParaResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForManagerImprovedByte1")>  _
        Public Function SaleOrderSearchForManagerImprovedByte(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedByteAddParaResult", DataType:="base64Binary")> Byte()
            ' Ten slots, one fewer than the DataSet counterpart, since no iDealerCategoryID is
            ' sent. The message name SaleOrderSearchForManagerImprovedByte1 tells this overload
            ' apart from the eight-argument byte search and selects the AddPara request and result
            ' element names.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerImprovedByte1", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer})
            ' The AddPara result element is decoded from base64 into this array, or Nothing if the
            ' reply lacks it.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
