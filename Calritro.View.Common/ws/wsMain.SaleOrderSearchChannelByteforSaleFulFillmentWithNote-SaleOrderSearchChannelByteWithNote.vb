' Adds five sale-order search operations to the wsMain SOAP client proxy, each offered as a
' blocking call and as an event-based asynchronous call. The blocking form passes its arguments,
' in declared order, to the base class Invoke and casts the first returned element to either a
' base64-decoded byte array or a DataSet. The asynchronous form creates a SendOrPostCallback in a
' per-operation field on first use and hands it to InvokeAsync with an optional userState. When
' the reply arrives, the matching On...OperationCompleted method wraps the results, error,
' cancellation flag and userState in a typed args object and raises the completed event. The
' callback fields are shared by all calls on one proxy instance, and a handler must be attached
' before the reply arrives to see the outcome.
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
        ''' Cached completion callback for the async form of
        ''' SaleOrderSearchChannelByteforSaleFulFillmentWithNote; it stays Nothing until the first
        ''' async call creates it, then the same delegate is reused for every later call on this
        ''' proxy instance.
        ''' </summary>
        Private SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same role for the WithNotes variant; kept separate so each operation's replies are
        ''' routed to its own completion method and event rather than to a sibling's.
        ''' </summary>
        Private SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback cache for the returnable-only search that takes twenty arguments and
        ''' yields a DataSet.
        ''' </summary>
        Private SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback cache for the twenty-six-argument returnable-only search; like the
        ''' others it is filled lazily by its async starter.
        ''' </summary>
        Private SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback cache for SaleOrderSearchChannelByteWithNote, the byte-array search
        ''' with a bStartWith flag but no fulfilment flag.
        ''' </summary>
        Private SaleOrderSearchChannelByteWithNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Turns a finished SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1 call into its
        ''' completed event, following the same steps as the other completion methods here: check
        ''' for subscribers, unpack the base-class args, raise the typed event.
        ''' </summary>
        Private Sub OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted(ByVal arg As Object)
            ' Reads the compiler-generated backing field of the event; when no handler is attached
            ' the result is dropped silently and no args object is built, so an async call started
            ' without a subscriber has no visible outcome.
            If (Not (Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1CompletedEvent) Is Nothing) Then
                ' The base class passes the completion data as Object through SendOrPostCallback,
                ' so it is cast back here; any other type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, Error the exception (for example a
                ' SOAP fault or network failure) if the call failed, Cancelled whether CancelAsync
                ' stopped it, and UserState the token given when the call was started; handlers
                ' should check Error and Cancelled before reading the results.
                RaiseEvent SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Completed(Me, New SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteforSaleFu"& _ 
            "lFillmentWithNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks the calling thread until the HTTP round trip finishes. The array is
            ' serialized by position into the wrapped request element named after the operation,
            ' so its order must match the server method's parameter order exactly; Date values go
            ' out as xs:dateTime. A SOAP fault from the server surfaces as a SoapException thrown
            ' from Invoke.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteforSaleFulFillmentWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser})
            ' The return value is the first element of results; the base64 text in the response is
            ' decoded into bytes by the serializer, and if the response carries no value the cast
            ' yields Nothing, so callers must allow for a Nothing array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer)
            ' Convenience overload that starts the call with a Nothing userState; because the base
            ' class tracks pending calls by their state object, starting a second Nothing-state
            ' call on the same proxy, for any operation, while one is still outstanding is
            ' rejected with an exception.
            Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal userState As Object)
            ' The delegate is created only on first use and then kept in the field, so repeated
            ' async calls reuse one callback instead of allocating a new one each time.
            If (Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted Is Nothing) Then
                ' Points the callback at this operation's own completion method, which is what
                ' links the reply back to
                ' SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompleted.
                Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted
            End If
            ' Returns immediately; the base class sends the same positional argument array as the
            ' blocking call and, when the reply or an error arrives, posts the callback through
            ' the synchronization context captured at this point, so in a UI app the completion
            ' method runs on the thread that started the call. A non-Nothing userState must be
            ' unique among calls still pending on this proxy.
            Me.InvokeAsync("SaleOrderSearchChannelByteforSaleFulFillmentWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser}, Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion data for the fulfilment search and re-raises it as
        ''' the typed completed event; the byte-array result stays inside the args object for the
        ''' handler to extract.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted(ByVal arg As Object)
            ' As with the other completion methods, nothing happens when no handler is subscribed,
            ' including when the call failed, so errors are only observable through an attached
            ' handler.
            If (Not (Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object is constructed only after confirming a subscriber exists;
                ' the sender is this proxy, so one handler can serve several proxy instances.
                RaiseEvent SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompleted(Me, New SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteforSaleFu"& _ 
            "lFillmentWithNotes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteforSaleFulFillmentWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal SupplierRespondStatus As Integer, ByVal bStartWith As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Extends the eighteen arguments of the single-note fulfilment search with bShowAll,
            ' bSaleSearchCall, SupplierRespondStatus and bStartWith, appended in that order after
            ' LoginUser; the server sees a different operation name, so adding or reordering these
            ' needs the matching change to the server's method signature.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteforSaleFulFillmentWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser, bShowAll, bSaleSearchCall, SupplierRespondStatus, bStartWith})
            ' Same extraction as the shorter variant: element zero is the decoded base64 payload,
            ' or Nothing when the response carried none.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal SupplierRespondStatus As Integer, ByVal bStartWith As Boolean)
            ' Forwards to the userState overload with Nothing, passing all twenty-two arguments
            ' through unchanged.
            Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser, bShowAll, bSaleSearchCall, SupplierRespondStatus, bStartWith, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal SupplierRespondStatus As Integer, ByVal bStartWith As Boolean, ByVal userState As Object)
            ' Lazily creates this operation's callback once per proxy instance, as the other async
            ' starters do.
            If (Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted
            End If
            ' Queues the twenty-two-argument request on the base class and returns at once;
            ' completion is delivered to
            ' OnSaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted through
            ' the stored callback.
            Me.InvokeAsync("SaleOrderSearchChannelByteforSaleFulFillmentWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser, bShowAll, bSaleSearchCall, SupplierRespondStatus, bStartWith}, Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Re-raises the finished WithNotes fulfilment search as its typed completed event,
        ''' carrying results, error, cancellation flag and userState.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompleted(Me, New SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelReturnableOn"& _ 
            "lyWithNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelReturnableOnlyWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike the fulfilment searches, this one takes ReturnableSalesOnly, bAllTypes and
            ' bSaleRePrint after CustomerOrderReferenece and places strDealerCode last instead of
            ' before the fulfilment flag, so argument lists cannot be copied between these
            ' operations without reordering.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelReturnableOnlyWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, strDealerCode})
            ' The response element is deserialized into a DataSet rebuilt from the XML the server
            ' sends; a missing element yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String)
            ' Starts the twenty-argument returnable-only search with a Nothing userState, subject
            ' to the same one-outstanding-call limit as the other Nothing-state starters.
            Me.SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per proxy, created on first async use of this operation.
            If (Me.SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted
            End If
            ' Sends the same twenty positional values as the blocking form; the DataSet result
            ' reaches handlers through
            ' SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEventArgs rather than as a
            ' return value.
            Me.InvokeAsync("SaleOrderSearchForChannelReturnableOnlyWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, strDealerCode}, Me.SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion method for the twenty-argument returnable-only search; it builds the typed
        ''' args only when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchForChannelReturnableOnlyWithNoteCompleted(Me, New SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelReturnableOn"& _ 
            "lyWithNotes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelReturnableOnlyWithNotes(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal iChannelID As Integer, ByVal bRetailReturn As Boolean, ByVal bStartWith As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Adds bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith and
            ' sProductBarCode after LoginUser, with strDealerCode still last. ChannelID (twelfth)
            ' and iChannelID (twenty-second) are separate positions and both are sent as given, so
            ' each must be supplied deliberately.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelReturnableOnlyWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith, sProductBarCode, strDealerCode})
            ' Same DataSet extraction as the shorter returnable-only search.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal iChannelID As Integer, ByVal bRetailReturn As Boolean, ByVal bStartWith As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String)
            ' Nothing-userState overload; all twenty-six values are forwarded in the same order.
            Me.SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith, sProductBarCode, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal bShowAll As Boolean, ByVal bSaleSearchCall As Boolean, ByVal iChannelID As Integer, ByVal bRetailReturn As Boolean, ByVal bStartWith As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Callback field filled once, then reused for every async call of this operation.
            If (Me.SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted
            End If
            ' Asynchronous counterpart of the twenty-six-argument search; completion runs
            ' OnSaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted on the starting
            ' thread's synchronization context.
            Me.InvokeAsync("SaleOrderSearchForChannelReturnableOnlyWithNotes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith, sProductBarCode, strDealerCode}, Me.SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished twenty-six-argument search into its typed event args and raises the
        ''' event for subscribers.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchForChannelReturnableOnlyWithNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchForChannelReturnableOnlyWithNotesCompleted(Me, New SaleOrderSearchForChannelReturnableOnlyWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteWithNote(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Shortest channel byte search here: it has no fulfilment flag, sends Note and
            ' LoginUser right after CustomerOrderReferenece, then bStartWith, with strDealerCode
            ' last.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode})
            ' Element zero cast to a byte array; Nothing when the server returned no payload.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            ' Starts SaleOrderSearchChannelByteWithNote with a Nothing userState, under the same
            ' one-outstanding-call limit as the other Nothing-state starters.
            Me.SaleOrderSearchChannelByteWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchChannelByteWithNoteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback the first time this operation runs asynchronously on this
            ' proxy.
            If (Me.SaleOrderSearchChannelByteWithNoteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchChannelByteWithNoteOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteWithNoteOperationCompleted
            End If
            ' Hands the eighteen values to InvokeAsync and returns; the result arrives later
            ' through SaleOrderSearchChannelByteWithNoteCompleted.
            Me.InvokeAsync("SaleOrderSearchChannelByteWithNote", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode}, Me.SaleOrderSearchChannelByteWithNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class through the stored SendOrPostCallback; like the others it does
        ''' nothing without a subscriber.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteWithNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchChannelByteWithNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should test Error and Cancelled on the args before using the byte-array
                ' result.
                RaiseEvent SaleOrderSearchChannelByteWithNoteCompleted(Me, New SaleOrderSearchChannelByteWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
