' Sends sale-order search requests to the wsMain SOAP service and hands back either raw bytes (the
' ByteWithNote operations, sent as base64 in the response) or a DataSet (the ForChannel
' operations). Most operations come in three forms: a blocking function that calls Invoke, an
' Async overload without user state that forwards Nothing, and an Async overload that lazily
' builds a SendOrPostCallback field and calls InvokeAsync. When the asynchronous call finishes,
' the matching private On...OperationCompleted method unwraps InvokeCompletedEventArgs into a
' typed event-args object and raises the matching Completed event. The only state these methods
' share is the per-instance callback fields, which are created once and reused by every later
' asynchronous call on the same proxy.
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
        ''' Completion callback for SaleOrderSearchChannelByteWithNotes. It stays Nothing until the
        ''' first asynchronous call, then holds a delegate to
        ''' OnSaleOrderSearchChannelByteWithNotesOperationCompleted for the life of this proxy
        ''' instance.
        ''' </summary>
        Private SaleOrderSearchChannelByteWithNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for the 20-argument SaleOrderSearchChannelByteWithNoteforAllTypes
        ''' operation. It is filled on first use by its Async overload that takes userState.
        ''' </summary>
        Private SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for the 25-argument SaleOrderSearchChannelByteWithNoteforAllType
        ''' operation, which differs from the AllTypes field above only by the final letter of its
        ''' name. Keep the two apart when editing.
        ''' </summary>
        Private SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for SaleOrderSearchForChannelWithNote, the DataSet-returning
        ''' operation that takes bStartWith but not bShowAll or bSaleSearchCall.
        ''' </summary>
        Private SaleOrderSearchForChannelWithNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for SaleOrderSearchForChannelWithNotes, the DataSet-returning
        ''' operation that takes bShowAll and bSaleSearchCall.
        ''' </summary>
        Private SaleOrderSearchForChannelWithNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNotes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds this method by the name string and maps each array position to the
            ' parameter in the same position, so the string must equal the .NET method name and
            ' the array order must match the signature exactly. Reordering either one silently
            ' sends values under the wrong element names. A SOAP fault surfaces here as a
            ' SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode})
            ' The first element of the results array holds the operation's return value. The
            ' base64Binary attribute on the return type tells the serializer to decode the base64
            ' text of the response element into this Byte array before the cast.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String)
            ' Convenience overload: it passes Nothing as userState, so a handler of the Completed
            ' event cannot tell overlapping calls apart by their state object.
            Me.SaleOrderSearchChannelByteWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built only once per proxy. Later calls reuse the same
            ' SendOrPostCallback instead of allocating a new one each time.
            If (Me.SaleOrderSearchChannelByteWithNotesOperationCompleted Is Nothing) Then
                ' Points the callback at the private method below, which turns the raw completion
                ' argument into the typed Completed event.
                Me.SaleOrderSearchChannelByteWithNotesOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteWithNotesOperationCompleted
            End If
            ' InvokeAsync returns immediately and later runs the callback, posting it through the
            ' synchronization context that was current when the call started. On a UI thread the
            ' event therefore fires back on that thread. userState travels unchanged to the event
            ' args.
            Me.InvokeAsync("SaleOrderSearchChannelByteWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode}, Me.SaleOrderSearchChannelByteWithNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of the asynchronous SaleOrderSearchChannelByteWithNotes call and
        ''' translates it into the public SaleOrderSearchChannelByteWithNotesCompleted event.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteWithNotesOperationCompleted(ByVal arg As Object)
            ' SaleOrderSearchChannelByteWithNotesCompletedEvent is the implicit backing field
            ' Visual Basic creates for the event. If no handler is attached, the result, including
            ' any error, is dropped without notice.
            If (Not (Me.SaleOrderSearchChannelByteWithNotesCompletedEvent) Is Nothing) Then
                ' The framework always passes an InvokeCompletedEventArgs here, so this cast holds
                ' for callbacks that come from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. On
                ' failure the exception sits in Error instead of being thrown, so handlers must
                ' check it before reading the result.
                RaiseEvent SaleOrderSearchChannelByteWithNotesCompleted(Me, New SaleOrderSearchChannelByteWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNoteforAllTyp"& _ 
            "es", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteWithNoteforAllTypes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The arguments are the same as for SaleOrderSearchChannelByteWithNotes up to
            ' LoginUser; after that come AllTypes, bWithInvoiceDetails and bStartWith in place of
            ' bShowAll and bSaleSearchCall. The array order must track the signature, because
            ' Invoke matches values by position.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteWithNoteforAllTypes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode})
            ' Returns the base64-decoded response bytes from the first result slot. The bytes are
            ' not interpreted further here.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNoteforAllTypesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            ' Forwards to the overload that takes userState, passing Nothing as the state object.
            Me.SaleOrderSearchChannelByteWithNoteforAllTypesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNoteforAllTypesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The SaleOrderSearchChannelByteWithNoteforAllTypes callback is created on the first
            ' asynchronous call of this operation and reused afterwards.
            If (Me.SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted Is Nothing) Then
                ' Ties completion of this operation to
                ' OnSaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted. Binding it to
                ' another operation's handler would raise the wrong Completed event.
                Me.SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted
            End If
            ' The operation name given to InvokeAsync and the callback field must belong to the
            ' same operation. Otherwise results arrive through the wrong event args type and the
            ' cast in the handler can fail.
            Me.InvokeAsync("SaleOrderSearchChannelByteWithNoteforAllTypes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode}, Me.SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the AllTypes (plural) byte search. It raises
        ''' SaleOrderSearchChannelByteWithNoteforAllTypesCompleted.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted(ByVal arg As Object)
            ' Skips the work when nobody is listening, so an unobserved failure is lost.
            If (Not (Me.SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEvent) Is Nothing) Then
                ' Unwraps the framework's completion argument to reach the results array, the
                ' error, the cancellation flag and the user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args read the result from the Results array. Check Error and Cancelled
                ' before using that result.
                RaiseEvent SaleOrderSearchChannelByteWithNoteforAllTypesCompleted(Me, New SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNoteforAllType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteWithNoteforAllType(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This is the widest search, with 25 values. It adds bSaleSearchCall, bShowAll,
            ' SupplierResponseStatus, SaleOrderType and sPORef to the AllTypes argument set, and
            ' moves bStartWith after SaleOrderType. Because Invoke binds by position, each value
            ' here must stay in the same slot as its parameter.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteWithNoteforAllType", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode})
            ' Casts the first result to Byte, which the serializer has already decoded from
            ' base64.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNoteforAllTypeAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String)
            ' Passes all 25 search values through unchanged and adds Nothing as userState.
            Me.SaleOrderSearchChannelByteWithNoteforAllTypeAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNoteforAllTypeAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' A separate callback field exists for AllType (singular). Sharing the AllTypes field
            ' would route completions to the wrong event.
            If (Me.SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted Is Nothing) Then
                ' Binds this operation's completion to
                ' OnSaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted, once per proxy
                ' instance.
                Me.SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted
            End If
            ' Starts the 25-argument call without blocking. The result comes back only through
            ' SaleOrderSearchChannelByteWithNoteforAllTypeCompleted.
            Me.InvokeAsync("SaleOrderSearchChannelByteWithNoteforAllType", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode}, Me.SaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderSearchChannelByteWithNoteforAllTypeCompleted when the singular AllType
        ''' call finishes, succeeds or fails.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteWithNoteforAllTypeOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, the completion is ignored.
            If (Not (Me.SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEvent) Is Nothing) Then
                ' The argument is typed Object only because SendOrPostCallback requires that
                ' signature. It is always the framework's InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in
                ' SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventArgs, keeping the
                ' caller's userState so overlapping calls can be matched to their requests.
                RaiseEvent SaleOrderSearchChannelByteWithNoteforAllTypeCompleted(Me, New SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' This DataSet-returning search takes 18 values: the common filter set up to
            ' LoginUser, then bStartWith and strDealerCode. The array must mirror the parameter
            ' list in the same order.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode})
            ' The response is deserialized into a DataSet before the cast, so the caller receives
            ' tables rather than raw bytes.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            ' Forwards to the userState overload with Nothing as the state object.
            Me.SaleOrderSearchForChannelWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the SaleOrderSearchForChannelWithNote callback on the first asynchronous
            ' call only.
            If (Me.SaleOrderSearchForChannelWithNoteOperationCompleted Is Nothing) Then
                ' Routes completion to OnSaleOrderSearchForChannelWithNoteOperationCompleted.
                Me.SaleOrderSearchForChannelWithNoteOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelWithNoteOperationCompleted
            End If
            ' Returns at once. The DataSet is delivered later through
            ' SaleOrderSearchForChannelWithNoteCompleted on the context that was captured when
            ' this call started.
            Me.InvokeAsync("SaleOrderSearchForChannelWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode}, Me.SaleOrderSearchForChannelWithNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion of SaleOrderSearchForChannelWithNote into its typed
        ''' Completed event.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelWithNoteOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the result is discarded, when no handler is attached to
            ' SaleOrderSearchForChannelWithNoteCompleted.
            If (Not (Me.SaleOrderSearchForChannelWithNoteCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to reach the results array and the error details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any failure travels in invokeArgs.Error and is not thrown on this thread.
                RaiseEvent SaleOrderSearchForChannelWithNoteCompleted(Me, New SaleOrderSearchForChannelWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNotes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' This mirrors SaleOrderSearchChannelByteWithNotes argument for argument, with the
            ' same 19 values in the same order, but calls the operation that returns a DataSet
            ' instead of bytes.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode})
            ' The first result slot carries the deserialized DataSet. If the cast fails, it throws
            ' an InvalidCastException rather than returning Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String)
            ' Adds Nothing as userState and delegates to the full asynchronous overload.
            Me.SaleOrderSearchForChannelWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The SaleOrderSearchForChannelWithNotes callback is allocated once and reused by
            ' later calls.
            If (Me.SaleOrderSearchForChannelWithNotesOperationCompleted Is Nothing) Then
                ' Links completion of this operation to
                ' OnSaleOrderSearchForChannelWithNotesOperationCompleted.
                Me.SaleOrderSearchForChannelWithNotesOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelWithNotesOperationCompleted
            End If
            ' Queues the 19-value request without blocking. The caller learns the outcome only
            ' through SaleOrderSearchForChannelWithNotesCompleted.
            Me.InvokeAsync("SaleOrderSearchForChannelWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode}, Me.SaleOrderSearchForChannelWithNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderSearchForChannelWithNotesCompleted with the DataSet result, or with the
        ''' error or cancellation, once the call finishes.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelWithNotesOperationCompleted(ByVal arg As Object)
            ' Only raises the event when at least one handler is attached.
            If (Not (Me.SaleOrderSearchForChannelWithNotesCompletedEvent) Is Nothing) Then
                ' Extracts the framework's completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds SaleOrderSearchForChannelWithNotesCompletedEventArgs from the results,
                ' error, cancellation flag and the caller's userState.
                RaiseEvent SaleOrderSearchForChannelWithNotesCompleted(Me, New SaleOrderSearchForChannelWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNoteforAllTy"& _ 
            "pes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelWithNoteforAllTypes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same 20 values in the same order as
            ' SaleOrderSearchChannelByteWithNoteforAllTypes, but the response is read as a
            ' DataSet. Invoke binds these values by array position.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelWithNoteforAllTypes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode})
            ' Returns the DataSet from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelWithNoteforAllTypesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            ' Calls the SaleOrderSearchForChannelWithNoteforAllTypesAsync overload that takes
            ' userState, passing Nothing. The result arrives through that overload's completion
            ' path, not from this Sub.
            Me.SaleOrderSearchForChannelWithNoteforAllTypesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
