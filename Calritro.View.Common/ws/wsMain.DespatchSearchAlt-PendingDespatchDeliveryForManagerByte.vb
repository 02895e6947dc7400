' Client-side SOAP proxy members that call remote despatch search and pending-despatch operations
' over HTTP. Each operation is offered as a blocking call plus two event-based asynchronous
' overloads. A blocking call packs its arguments into an object array in declaration order, sends
' them through the inherited Invoke, and casts the first returned element to a DataSet or a Byte
' array. The asynchronous overloads funnel into a full overload that creates one completion
' delegate per operation on first use and starts InvokeAsync; that delegate later wraps the
' InvokeCompletedEventArgs in an operation-specific argument object and raises the matching event.
' The operation name string must match a method of this class that carries the SOAP attribute,
' because the base class finds serialization metadata by that name.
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
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchForAPIAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String, ByVal PageIndex As System.Nullable(Of Integer), ByVal PageSize As System.Nullable(Of Integer))
            ' Short overload: it forwards a Nothing userState, so the completed event reports
            ' UserState as Nothing and the handler cannot tell overlapping DespatchSearchForAPI
            ' calls apart by state.
            Me.DespatchSearchForAPIAsync(DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode, PageIndex, PageSize, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchForAPIAsync(ByVal DespatchReference As String, ByVal StockTransfer_Sale_Reference As String, ByVal DespatchStatusID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal DespatchTypeFilter As Integer, ByVal TypeOfDespatch As Integer, ByVal PostalDeliveryRef As String, ByVal DespatchID As Integer, ByVal strDealerCode As String, ByVal PageIndex As System.Nullable(Of Integer), ByVal PageSize As System.Nullable(Of Integer), ByVal userState As Object)
            ' The delegate field is filled on the first async call and reused afterwards, so every
            ' later DespatchSearchForAPI call on this proxy instance shares one completion handler
            ' instead of allocating a new delegate.
            If (Me.DespatchSearchForAPIOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so completion state and the raised
                ' event both belong to the proxy that started the call.
                Me.DespatchSearchForAPIOperationCompleted = AddressOf Me.OnDespatchSearchForAPIOperationCompleted
            End If
            ' The name DespatchSearchForAPI makes the base class serialize these 16 values against
            ' a DespatchSearchForAPI method on this class. The array must keep that method's
            ' parameter count and order, or values land in the wrong request elements. userState
            ' travels with the call and comes back unchanged in the event arguments.
            Me.InvokeAsync("DespatchSearchForAPI", New Object() {DespatchReference, StockTransfer_Sale_Reference, DespatchStatusID, DateFrom, DateTo, SendingSiteID, ReceivingSiteID, CourierTrackingNumber, ChannelID, DespatchTypeFilter, TypeOfDespatch, PostalDeliveryRef, DespatchID, strDealerCode, PageIndex, PageSize}, Me.DespatchSearchForAPIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback passed to InvokeAsync; arg is the InvokeCompletedEventArgs the base
        ''' class builds, carrying Results, Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnDespatchSearchForAPIOperationCompleted(ByVal arg As Object)
            ' DespatchSearchForAPICompletedEvent is the backing delegate that VB generates for the
            ' event; testing it skips building the argument object when nobody has subscribed.
            If (Not (Me.DespatchSearchForAPICompletedEvent) Is Nothing) Then
                ' The cast cannot fail for calls started by the overload above, since InvokeAsync
                ' always hands its callback an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received, so no cast of
                ' the payload happens here; a subscriber should check Error and Cancelled before
                ' reading the result.
                RaiseEvent DespatchSearchForAPICompleted(Me, New DespatchSearchForAPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchAlt", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchSearchAlt(ByVal DespatchReference As String, ByVal SaleOrderRef As String, ByVal SaleOrderID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the HTTP response arrives. A SOAP fault from the
            ' server surfaces as an exception thrown by Invoke, so the return line never runs on
            ' failure.
            Dim results() As Object = Me.Invoke("DespatchSearchAlt", New Object() {DespatchReference, SaleOrderRef, SaleOrderID, CourierTrackingNumber, ChannelID, TypeOfDespatch, strDealerCode})
            ' Index 0 holds the return value, because this operation has no ByRef parameters. If
            ' the response carries no DataSet, results(0) is Nothing and CType yields Nothing
            ' rather than throwing, so callers must check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchAltAsync(ByVal DespatchReference As String, ByVal SaleOrderRef As String, ByVal SaleOrderID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState; the full overload below does the work.
            Me.DespatchSearchAltAsync(DespatchReference, SaleOrderRef, SaleOrderID, CourierTrackingNumber, ChannelID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchAltAsync(ByVal DespatchReference As String, ByVal SaleOrderRef As String, ByVal SaleOrderID As Integer, ByVal CourierTrackingNumber As String, ByVal ChannelID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy rule as the other operations: one callback per operation, created once per
            ' proxy instance and never replaced.
            If (Me.DespatchSearchAltOperationCompleted Is Nothing) Then
                ' After this assignment the If above is false for every later DespatchSearchAlt
                ' call on this instance.
                Me.DespatchSearchAltOperationCompleted = AddressOf Me.OnDespatchSearchAltOperationCompleted
            End If
            ' Seven values in the exact order of DespatchSearchAlt's parameters. SaleOrderID,
            ' ChannelID and TypeOfDespatch are Integers and so always carry a value, unlike the
            ' String arguments.
            Me.InvokeAsync("DespatchSearchAlt", New Object() {DespatchReference, SaleOrderRef, SaleOrderID, CourierTrackingNumber, ChannelID, TypeOfDespatch, strDealerCode}, Me.DespatchSearchAltOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a DespatchSearchAlt request started by InvokeAsync finishes, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnDespatchSearchAltOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is dropped silently, including any Error the call
            ' produced.
            If (Not (Me.DespatchSearchAltCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies this argument type, so the cast matches what the base class
                ' passes in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy; handlers that run several searches at once can use
                ' UserState to match the event to its request.
                RaiseEvent DespatchSearchAltCompleted(Me, New DespatchSearchAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByWarehouseStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchSearchByWarehouseStatus(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Wrapped literal style names the request elements after the parameters, so
            ' LogedInEmployeeID goes out with exactly that spelling. Renaming a parameter here
            ' changes the wire format the server receives.
            Dim results() As Object = Me.Invoke("DespatchSearchByWarehouseStatus", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode})
            ' The first element of results is the returned DataSet; it is Nothing when the
            ' response holds no data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Convenience overload with no user state; overlapping calls made through it cannot be
            ' told apart in the completed handler.
            Me.DespatchSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One completion delegate per operation, so this field is separate from the one used
            ' by the Byte variant of the same search.
            If (Me.DespatchSearchByWarehouseStatusOperationCompleted Is Nothing) Then
                ' Bound once; later calls reuse this handler.
                Me.DespatchSearchByWarehouseStatusOperationCompleted = AddressOf Me.OnDespatchSearchByWarehouseStatusOperationCompleted
            End If
            ' Same five values and order as the blocking DespatchSearchByWarehouseStatus, which
            ' lets the base class reuse that method's serialization metadata.
            Me.InvokeAsync("DespatchSearchByWarehouseStatus", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode}, Me.DespatchSearchByWarehouseStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the DataSet form of the warehouse-status search.
        ''' </summary>
        Private Sub OnDespatchSearchByWarehouseStatusOperationCompleted(ByVal arg As Object)
            ' Skips all work when the DespatchSearchByWarehouseStatusCompleted event has no
            ' handlers.
            If (Not (Me.DespatchSearchByWarehouseStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class result fields in the operation's own argument type before
                ' raising the event.
                RaiseEvent DespatchSearchByWarehouseStatusCompleted(Me, New DespatchSearchByWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSearchByWarehouseStatusByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same five inputs as DespatchSearchByWarehouseStatus, but the return is declared
            ' base64Binary, so the payload travels as base64 text and the serializer decodes it
            ' into a Byte array.
            Dim results() As Object = Me.Invoke("DespatchSearchByWarehouseStatusByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode})
            ' The bytes are returned as received; nothing here turns them back into a DataSet. A
            ' missing element gives Nothing, not an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards to the full overload with a Nothing userState.
            Me.DespatchSearchByWarehouseStatusByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on first use and kept for the life of the proxy.
            If (Me.DespatchSearchByWarehouseStatusByteOperationCompleted Is Nothing) Then
                ' The handler is specific to the Byte operation, so its event is distinct from the
                ' DataSet variant's.
                Me.DespatchSearchByWarehouseStatusByteOperationCompleted = AddressOf Me.OnDespatchSearchByWarehouseStatusByteOperationCompleted
            End If
            ' The operation name string must stay identical to the blocking method's name, or the
            ' base class cannot find the SOAP metadata for the call.
            Me.InvokeAsync("DespatchSearchByWarehouseStatusByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode}, Me.DespatchSearchByWarehouseStatusByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished Byte-array call and relays it as
        ''' DespatchSearchByWarehouseStatusByteCompleted.
        ''' </summary>
        Private Sub OnDespatchSearchByWarehouseStatusByteOperationCompleted(ByVal arg As Object)
            ' Checks the generated backing field so an argument object is built only when a
            ' handler exists.
            If (Not (Me.DespatchSearchByWarehouseStatusByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever object the caller passed to the async overload, or Nothing
                ' from the short overload.
                RaiseEvent DespatchSearchByWarehouseStatusByteCompleted(Me, New DespatchSearchByWarehouseStatusByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespatchCollectionForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingDespatchCollectionForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Nine arguments: the five warehouse-status filters followed by despatch reference,
            ' delivery method, channel and dealer category. The count and order must match this
            ' method's own parameter list.
            Dim results() As Object = Me.Invoke("PendingDespatchCollectionForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID})
            ' Cast of the decoded base64 payload; Nothing when the server returns no element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingDespatchCollectionForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            ' Short form: same nine inputs with no user state attached.
            Me.PendingDespatchCollectionForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingDespatchCollectionForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            ' Lazily assigns this operation's completion delegate; concurrent first calls may both
            ' assign it, but they store the same handler.
            If (Me.PendingDespatchCollectionForManagerByteOperationCompleted Is Nothing) Then
                ' Points the delegate at the relay method below.
                Me.PendingDespatchCollectionForManagerByteOperationCompleted = AddressOf Me.OnPendingDespatchCollectionForManagerByteOperationCompleted
            End If
            ' Nine values in declaration order, sent under the operation name
            ' PendingDespatchCollectionForManagerByte.
            Me.InvokeAsync("PendingDespatchCollectionForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID}, Me.PendingDespatchCollectionForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the completed Byte-array collection query to subscribers.
        ''' </summary>
        Private Sub OnPendingDespatchCollectionForManagerByteOperationCompleted(ByVal arg As Object)
            ' No subscribers means no argument object and no event.
            If (Not (Me.PendingDespatchCollectionForManagerByteCompletedEvent) Is Nothing) Then
                ' arg comes from InvokeAsync and is always this type for calls started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across so a handler can tell a failure
                ' or cancellation from a real result.
                RaiseEvent PendingDespatchCollectionForManagerByteCompleted(Me, New PendingDespatchCollectionForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespatchCollectionForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingDespatchCollectionForManager(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As System.Data.DataSet
            ' DataSet counterpart of PendingDespatchCollectionForManagerByte with identical
            ' inputs, differing only in operation name and return type.
            Dim results() As Object = Me.Invoke("PendingDespatchCollectionForManager", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID})
            ' The first result element is returned as a DataSet, or Nothing when absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingDespatchCollectionForManagerAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            ' Forwards with a Nothing userState.
            Me.PendingDespatchCollectionForManagerAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingDespatchCollectionForManagerAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            ' Separate delegate field from the Byte variant, so each event stays bound to its own
            ' operation.
            If (Me.PendingDespatchCollectionForManagerOperationCompleted Is Nothing) Then
                ' Set once, then reused by every later call on this proxy.
                Me.PendingDespatchCollectionForManagerOperationCompleted = AddressOf Me.OnPendingDespatchCollectionForManagerOperationCompleted
            End If
            ' The argument order must match PendingDespatchCollectionForManager, including
            ' iDealerCategoryID in ninth place.
            Me.InvokeAsync("PendingDespatchCollectionForManager", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, iDealerCategoryID}, Me.PendingDespatchCollectionForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for the DataSet collection query.
        ''' </summary>
        Private Sub OnPendingDespatchCollectionForManagerOperationCompleted(ByVal arg As Object)
            ' Guards against raising with no handlers, and avoids allocation in that case.
            If (Not (Me.PendingDespatchCollectionForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the raw Results array inside its argument object; the typed
                ' result is read from there by subscribers.
                RaiseEvent PendingDespatchCollectionForManagerCompleted(Me, New PendingDespatchCollectionForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingCustomerReceiveForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingCustomerReceiveForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight arguments: the same as the collection query without iDealerCategoryID. The
            ' server sees exactly these element names and order.
            Dim results() As Object = Me.Invoke("PendingCustomerReceiveForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID})
            ' Returns the decoded bytes unchanged, or Nothing if the response has no return
            ' element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingCustomerReceiveForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer)
            ' Short overload with no user state.
            Me.PendingCustomerReceiveForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingCustomerReceiveForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal userState As Object)
            ' One callback per operation, created on the first asynchronous call.
            If (Me.PendingCustomerReceiveForManagerByteOperationCompleted Is Nothing) Then
                ' Binds the relay that raises PendingCustomerReceiveForManagerByteCompleted.
                Me.PendingCustomerReceiveForManagerByteOperationCompleted = AddressOf Me.OnPendingCustomerReceiveForManagerByteOperationCompleted
            End If
            ' Eight values matching the blocking method's parameter list, sent under the same
            ' operation name.
            Me.InvokeAsync("PendingCustomerReceiveForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID}, Me.PendingCustomerReceiveForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the customer-receive query.
        ''' </summary>
        Private Sub OnPendingCustomerReceiveForManagerByteOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result and any error are discarded.
            If (Not (Me.PendingCustomerReceiveForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState passed at the start is returned here so the handler can correlate
                ' concurrent requests.
                RaiseEvent PendingCustomerReceiveForManagerByteCompleted(Me, New PendingCustomerReceiveForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDocumentPrintForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingDocumentPrintForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same parameter list as PendingCustomerReceiveForManagerByte but a different
            ' operation name. Because the shapes match, swapping the two name strings would still
            ' serialize cleanly and silently call the other server method.
            Dim results() As Object = Me.Invoke("PendingDocumentPrintForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID})
            ' Decoded base64 payload, returned as is; Nothing when absent.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingDocumentPrintForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer)
            ' Forwards with Nothing as the user state.
            Me.PendingDocumentPrintForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingDocumentPrintForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal iChannelID As Integer, ByVal userState As Object)
            ' Lazy single assignment, as for every other operation here.
            If (Me.PendingDocumentPrintForManagerByteOperationCompleted Is Nothing) Then
                ' Points completion at the document-print relay below.
                Me.PendingDocumentPrintForManagerByteOperationCompleted = AddressOf Me.OnPendingDocumentPrintForManagerByteOperationCompleted
            End If
            ' The name string must stay in step with the blocking method
            ' PendingDocumentPrintForManagerByte.
            Me.InvokeAsync("PendingDocumentPrintForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, iChannelID}, Me.PendingDocumentPrintForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the finished document-print query as an event.
        ''' </summary>
        Private Sub OnPendingDocumentPrintForManagerByteOperationCompleted(ByVal arg As Object)
            ' Only builds the argument object when someone has subscribed.
            If (Not (Me.PendingDocumentPrintForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each field of the base-class arguments is copied into the operation-specific
                ' type unchanged.
                RaiseEvent PendingDocumentPrintForManagerByteCompleted(Me, New PendingDocumentPrintForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespatchDeliveryForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingDespatchDeliveryForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal sTrackaningNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The eighth position holds sTrackaningNo, a String, where the sibling operations pass
            ' iChannelID. The request element is named from that parameter with its spelling, so
            ' renaming it alters the request.
            Dim results() As Object = Me.Invoke("PendingDespatchDeliveryForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, sTrackaningNo})
            ' Returns the first result element cast to a Byte array; a missing element gives
            ' Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingDespatchDeliveryForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal sTrackaningNo As String)
            ' Short overload: same eight inputs with a Nothing userState.
            Me.PendingDespatchDeliveryForManagerByteAsync(iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, sTrackaningNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingDespatchDeliveryForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal TypeOfDespatch As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sDespatchReference As String, ByVal iDeliveryMethodID As Integer, ByVal sTrackaningNo As String, ByVal userState As Object)
            ' Lazily creates this operation's completion delegate on first use.
            If (Me.PendingDespatchDeliveryForManagerByteOperationCompleted Is Nothing) Then
                ' Binds the relay for the delivery query.
                Me.PendingDespatchDeliveryForManagerByteOperationCompleted = AddressOf Me.OnPendingDespatchDeliveryForManagerByteOperationCompleted
            End If
            ' Values are sent in declaration order, with the tracking string last, matching the
            ' blocking method.
            Me.InvokeAsync("PendingDespatchDeliveryForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, TypeOfDespatch, LogedInEmployeeID, strDealerCode, sDespatchReference, iDeliveryMethodID, sTrackaningNo}, Me.PendingDespatchDeliveryForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for PendingDespatchDeliveryForManagerByte.
        ''' </summary>
        Private Sub OnPendingDespatchDeliveryForManagerByteOperationCompleted(ByVal arg As Object)
            ' Skips work when the event has no subscribers.
            If (Not (Me.PendingDespatchDeliveryForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender; handlers should test Error and
                ' Cancelled before reading the Byte result.
                RaiseEvent PendingDespatchDeliveryForManagerByteCompleted(Me, New PendingDespatchDeliveryForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
