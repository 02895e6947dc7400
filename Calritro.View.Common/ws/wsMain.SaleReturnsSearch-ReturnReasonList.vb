' Calls a remote SOAP service for sale-return searches, trackable and non-trackable return checks,
' a sale analysis report, sale note updates and the return reason list. Each operation has a
' blocking function that passes its arguments to Invoke and casts the first result. Each also has
' a pair of Async overloads that pass the same argument array to InvokeAsync. The Async path uses
' one lazily created callback field per operation, and that callback unpacks the
' InvokeCompletedEventArgs and raises a typed Completed event only when a handler is attached.
' Option Strict Off lets the Object-to-result casts and implicit conversions compile without
' explicit narrowing.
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
        ''' Holds the completion callback for SaleReturnsSearchAsync. It stays Nothing until the
        ''' first async call creates it, and that one delegate is then reused for every later
        ''' SaleReturnsSearch async request on this instance.
        ''' </summary>
        Private SaleReturnsSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for IncompleteReturnOrderSearchforManagerAsync, filled on first use with
        ''' OnIncompleteReturnOrderSearchforManagerOperationCompleted.
        ''' </summary>
        Private IncompleteReturnOrderSearchforManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the singular SaleReturnSearchByte operation. It is separate from the
        ''' plural SaleReturnsSearchByte slot below despite the near-identical name, and swapping
        ''' the two would route results to the wrong Completed event.
        ''' </summary>
        Private SaleReturnSearchByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the plural SaleReturnsSearchByteAsync, whose operation takes the extra
        ''' show-all, sale-search, retail-return, channel and start-with arguments.
        ''' </summary>
        Private SaleReturnsSearchByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleExchangeTrackableItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleReturnSaleReturnNonTrackableCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleAnalysisReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateSaleNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callback slots. Each of these fields is written only by its
        ''' own Async overload and is then passed to InvokeAsync as the completion callback.
        ''' </summary>
        Private ReturnReasonListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnsSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnsSearch(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke locates this method by the name string and reads its SOAP attribute. It then
            ' serializes the array elements by position against the declared parameters, so the
            ' string must equal the method name and the array must keep the exact parameter order.
            ' A service fault surfaces here as a thrown SoapException rather than as a return
            ' value.
            Dim results() As Object = Me.Invoke("SaleReturnsSearch", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode})
            ' The return value is the first element of results. CType yields Nothing if the
            ' response carried no DataSet, so callers need to check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnsSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            ' Forwards every argument unchanged and passes Nothing as userState. The Completed
            ' handler therefore cannot tell concurrent calls made through this overload apart by
            ' their state object.
            Me.SaleReturnsSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnsSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback delegate on first use only. Later calls skip this step and
            ' reuse the stored delegate, so every SaleReturnsSearch completion goes through
            ' OnSaleReturnsSearchOperationCompleted.
            If (Me.SaleReturnsSearchOperationCompleted Is Nothing) Then
                Me.SaleReturnsSearchOperationCompleted = AddressOf Me.OnSaleReturnsSearchOperationCompleted
            End If
            ' InvokeAsync returns at once while the request runs in the background. The stored
            ' callback is later posted back, through the synchronization context captured at this
            ' call, with an InvokeCompletedEventArgs. This array must match the one in
            ' SaleReturnsSearch element for element, because both map onto the same declared
            ' parameters.
            Me.InvokeAsync("SaleReturnsSearch", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode}, Me.SaleReturnsSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous SaleReturnsSearch finishes. It receives the completion data
        ''' as a plain Object that must be cast back to InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSaleReturnsSearchOperationCompleted(ByVal arg As Object)
            ' SaleReturnsSearchCompletedEvent is the backing delegate VB keeps for the
            ' SaleReturnsSearchCompleted event, and it is Nothing while no handler is attached. In
            ' that case the completion is dropped, including any error it carried.
            If (Not (Me.SaleReturnsSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed event args. A
                ' failed call still raises the event, with Error set, instead of throwing here.
                RaiseEvent SaleReturnsSearchCompleted(Me, New SaleReturnsSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IncompleteReturnOrderSearchforManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncompleteReturnOrderSearchforManager(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends eight arguments in declared order. Unlike the search calls above, the order
            ' opens with site, channel and restricted employee, and the sale reference comes
            ' fourth.
            Dim results() As Object = Me.Invoke("IncompleteReturnOrderSearchforManager", New Object() {iSiteID, iChannelID, RestrictedEmployeeID, sSaleOrderRef, sCustomerName, dtStartDate, dtEndDate, strDealerCode})
            ' The base64Binary data type on the return makes the serializer decode the response
            ' text into this byte array. The cast gives Nothing if no element came back.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub IncompleteReturnOrderSearchforManagerAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
            ' Must stay argument-for-argument in step with the full overload below. Adding a
            ' parameter means changing both overloads plus the array in the synchronous function.
            Me.IncompleteReturnOrderSearchforManagerAsync(iSiteID, iChannelID, RestrictedEmployeeID, sSaleOrderRef, sCustomerName, dtStartDate, dtEndDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IncompleteReturnOrderSearchforManagerAsync(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.IncompleteReturnOrderSearchforManagerOperationCompleted Is Nothing) Then
                Me.IncompleteReturnOrderSearchforManagerOperationCompleted = AddressOf Me.OnIncompleteReturnOrderSearchforManagerOperationCompleted
            End If
            ' The Byte() result of this operation arrives later inside the event args, not as a
            ' return value of this Sub.
            Me.InvokeAsync("IncompleteReturnOrderSearchforManager", New Object() {iSiteID, iChannelID, RestrictedEmployeeID, sSaleOrderRef, sCustomerName, dtStartDate, dtEndDate, strDealerCode}, Me.IncompleteReturnOrderSearchforManagerOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncompleteReturnOrderSearchforManagerOperationCompleted(ByVal arg As Object)
            ' Without an attached IncompleteReturnOrderSearchforManagerCompleted handler the cast
            ' and event are skipped, so the downloaded bytes are discarded.
            If (Not (Me.IncompleteReturnOrderSearchforManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncompleteReturnOrderSearchforManagerCompleted(Me, New IncompleteReturnOrderSearchforManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnSearchByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends thirteen arguments: the SaleReturnsSearch filters up to RestrictedEmployeeID,
            ' followed by the dealer code. It omits the show-all, sale-search, retail-return,
            ' channel and start-with flags.
            Dim results() As Object = Me.Invoke("SaleReturnSearchByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode})
            ' Decoded bytes from the base64Binary element, or Nothing when the response has no
            ' result element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, which leaves no state object to hand to CancelAsync for
            ' this request.
            Me.SaleReturnSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Uses its own slot, SaleReturnSearchByteOperationCompleted. The method-name string in
            ' the InvokeAsync call below selects the singular operation, not the plural
            ' SaleReturnsSearchByte.
            If (Me.SaleReturnSearchByteOperationCompleted Is Nothing) Then
                Me.SaleReturnSearchByteOperationCompleted = AddressOf Me.OnSaleReturnSearchByteOperationCompleted
            End If
            Me.InvokeAsync("SaleReturnSearchByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode}, Me.SaleReturnSearchByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnSearchByteOperationCompleted(ByVal arg As Object)
            ' Raises SaleReturnSearchByteCompleted only when a handler is attached; otherwise the
            ' completion is ignored.
            If (Not (Me.SaleReturnSearchByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleReturnSearchByteCompleted(Me, New SaleReturnSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnsSearchByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnsSearchByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes the same eighteen arguments, in the same order, as SaleReturnsSearch. Only the
            ' operation name and the return type differ, with the result coming back as decoded
            ' bytes instead of a DataSet.
            Dim results() As Object = Me.Invoke("SaleReturnsSearchByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode})
            ' A Nothing result is returned as Nothing rather than as an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnsSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            ' Forwards all eighteen arguments unchanged with Nothing as userState.
            Me.SaleReturnsSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnsSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleReturnsSearchByteOperationCompleted Is Nothing) Then
                Me.SaleReturnsSearchByteOperationCompleted = AddressOf Me.OnSaleReturnsSearchByteOperationCompleted
            End If
            ' The argument array here must mirror the one in SaleReturnsSearchByte exactly, since
            ' both are mapped onto the same parameter list by position.
            Me.InvokeAsync("SaleReturnsSearchByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, bShowAll, bSalesearchCall, bRetailReturn, iChannelID, bStartWith, strDealerCode}, Me.SaleReturnsSearchByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnsSearchByteOperationCompleted(ByVal arg As Object)
            ' The handler check means no SaleReturnsSearchByteCompletedEventArgs is built when
            ' nobody listens.
            If (Not (Me.SaleReturnsSearchByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleReturnsSearchByteCompleted(Me, New SaleReturnsSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleExchangeTrackableItemList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleExchangeTrackableItemList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The one-element array carries only the dealer code, matching the single declared
            ' parameter.
            Dim results() As Object = Me.Invoke("SaleExchangeTrackableItemList", New Object() {strDealerCode})
            ' The first result is cast to DataSet, giving Nothing when the response held no data
            ' set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleExchangeTrackableItemListAsync(ByVal strDealerCode As String)
            ' Delegates to the two-argument overload with Nothing as userState.
            Me.SaleExchangeTrackableItemListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleExchangeTrackableItemListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleExchangeTrackableItemListOperationCompleted Is Nothing) Then
                Me.SaleExchangeTrackableItemListOperationCompleted = AddressOf Me.OnSaleExchangeTrackableItemListOperationCompleted
            End If
            ' Starts the request and returns immediately; the DataSet reaches callers only through
            ' SaleExchangeTrackableItemListCompleted.
            Me.InvokeAsync("SaleExchangeTrackableItemList", New Object() {strDealerCode}, Me.SaleExchangeTrackableItemListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleExchangeTrackableItemListOperationCompleted(ByVal arg As Object)
            ' Raises the event only when SaleExchangeTrackableItemListCompleted has a handler; an
            ' unobserved failure is lost here.
            If (Not (Me.SaleExchangeTrackableItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleExchangeTrackableItemListCompleted(Me, New SaleExchangeTrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSaleReturnNonTrackableCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnSaleReturnNonTrackableCheck(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends one sale order detail ID followed by the dealer code. The Integer is sent by
            ' value, so 0 is transmitted as 0.
            Dim results() As Object = Me.Invoke("SaleReturnSaleReturnNonTrackableCheck", New Object() {iSaleOrderDetailID, strDealerCode})
            ' The first result is cast to DataSet, giving Nothing when nothing came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSaleReturnNonTrackableCheckAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String)
            ' Forwards both arguments and passes Nothing as userState.
            Me.SaleReturnSaleReturnNonTrackableCheckAsync(iSaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSaleReturnNonTrackableCheckAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleReturnSaleReturnNonTrackableCheckOperationCompleted Is Nothing) Then
                Me.SaleReturnSaleReturnNonTrackableCheckOperationCompleted = AddressOf Me.OnSaleReturnSaleReturnNonTrackableCheckOperationCompleted
            End If
            ' Runs in the background. Results, errors and cancellation are reported through
            ' SaleReturnSaleReturnNonTrackableCheckCompleted.
            Me.InvokeAsync("SaleReturnSaleReturnNonTrackableCheck", New Object() {iSaleOrderDetailID, strDealerCode}, Me.SaleReturnSaleReturnNonTrackableCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnSaleReturnNonTrackableCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleReturnSaleReturnNonTrackableCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleReturnSaleReturnNonTrackableCheckCompleted(Me, New SaleReturnSaleReturnNonTrackableCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleAnalysisReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleAnalysisReport(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal intChannel As Integer, ByVal intSite As Integer, ByVal intEmployee As Integer, ByVal intDepartment As Integer, ByVal intCategory As Integer, ByVal bConReturn As Boolean, ByVal ReturnsOnly As Integer, ByVal miLogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends eleven arguments in this order: date range, channel, site, employee,
            ' department, category, the Boolean bConReturn, the Integer ReturnsOnly, the logged-in
            ' employee ID and the dealer code. The array is typed Object, so a mistake in this
            ' order is not caught at compile time.
            Dim results() As Object = Me.Invoke("SaleAnalysisReport", New Object() {DateFrom, DateTo, intChannel, intSite, intEmployee, intDepartment, intCategory, bConReturn, ReturnsOnly, miLogedInEmployeeID, strDealerCode})
            ' The first result is cast to DataSet, giving Nothing when no report data came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleAnalysisReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal intChannel As Integer, ByVal intSite As Integer, ByVal intEmployee As Integer, ByVal intDepartment As Integer, ByVal intCategory As Integer, ByVal bConReturn As Boolean, ByVal ReturnsOnly As Integer, ByVal miLogedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards all eleven arguments unchanged, with Nothing as userState.
            Me.SaleAnalysisReportAsync(DateFrom, DateTo, intChannel, intSite, intEmployee, intDepartment, intCategory, bConReturn, ReturnsOnly, miLogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleAnalysisReportAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal intChannel As Integer, ByVal intSite As Integer, ByVal intEmployee As Integer, ByVal intDepartment As Integer, ByVal intCategory As Integer, ByVal bConReturn As Boolean, ByVal ReturnsOnly As Integer, ByVal miLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleAnalysisReportOperationCompleted Is Nothing) Then
                Me.SaleAnalysisReportOperationCompleted = AddressOf Me.OnSaleAnalysisReportOperationCompleted
            End If
            ' Uses the same eleven-element order as SaleAnalysisReport, so any change to one array
            ' must be copied to the other.
            Me.InvokeAsync("SaleAnalysisReport", New Object() {DateFrom, DateTo, intChannel, intSite, intEmployee, intDepartment, intCategory, bConReturn, ReturnsOnly, miLogedInEmployeeID, strDealerCode}, Me.SaleAnalysisReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleAnalysisReportOperationCompleted(ByVal arg As Object)
            ' Skips raising SaleAnalysisReportCompleted when no handler is attached.
            If (Not (Me.SaleAnalysisReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleAnalysisReportCompleted(Me, New SaleAnalysisReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateSaleNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateSaleNote(ByVal SaleOrderID As Integer, ByVal Note As String, ByVal InternalNote As String, ByVal DeliveryInstruction As String, ByVal OrderValidationNote As String, ByVal strDealerCode As String, ByVal WarrantyNotes As String) As Object
            ' Sends seven arguments. Here the dealer code comes before WarrantyNotes, whereas in
            ' every other operation in this file it is the last argument.
            Dim results() As Object = Me.Invoke("UpdateSaleNote", New Object() {SaleOrderID, Note, InternalNote, DeliveryInstruction, OrderValidationNote, strDealerCode, WarrantyNotes})
            ' The return type is Object, so this cast converts nothing. The caller receives
            ' whatever the deserializer produced for the response element, possibly Nothing.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateSaleNoteAsync(ByVal SaleOrderID As Integer, ByVal Note As String, ByVal InternalNote As String, ByVal DeliveryInstruction As String, ByVal OrderValidationNote As String, ByVal strDealerCode As String, ByVal WarrantyNotes As String)
            ' Forwards all seven arguments unchanged and supplies Nothing as userState.
            Me.UpdateSaleNoteAsync(SaleOrderID, Note, InternalNote, DeliveryInstruction, OrderValidationNote, strDealerCode, WarrantyNotes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateSaleNoteAsync(ByVal SaleOrderID As Integer, ByVal Note As String, ByVal InternalNote As String, ByVal DeliveryInstruction As String, ByVal OrderValidationNote As String, ByVal strDealerCode As String, ByVal WarrantyNotes As String, ByVal userState As Object)
            If (Me.UpdateSaleNoteOperationCompleted Is Nothing) Then
                Me.UpdateSaleNoteOperationCompleted = AddressOf Me.OnUpdateSaleNoteOperationCompleted
            End If
            ' Keeps the dealer code in sixth place, ahead of WarrantyNotes, matching the
            ' synchronous UpdateSaleNote.
            Me.InvokeAsync("UpdateSaleNote", New Object() {SaleOrderID, Note, InternalNote, DeliveryInstruction, OrderValidationNote, strDealerCode, WarrantyNotes}, Me.UpdateSaleNoteOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateSaleNoteOperationCompleted(ByVal arg As Object)
            ' Raises UpdateSaleNoteCompleted only when a handler is attached, so without one the
            ' outcome of the update is never seen.
            If (Not (Me.UpdateSaleNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateSaleNoteCompleted(Me, New UpdateSaleNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnReasonList(ByVal iReturnReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends an Integer ID followed by the dealer code, the same shape as the non-trackable
            ' check call.
            Dim results() As Object = Me.Invoke("ReturnReasonList", New Object() {iReturnReasonID, strDealerCode})
            ' The first result is cast to DataSet, giving Nothing when the service sent no data
            ' set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnReasonListAsync(ByVal iReturnReasonID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the full overload.
            Me.ReturnReasonListAsync(iReturnReasonID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnReasonListAsync(ByVal iReturnReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReturnReasonListOperationCompleted Is Nothing) Then
                Me.ReturnReasonListOperationCompleted = AddressOf Me.OnReturnReasonListOperationCompleted
            End If
            ' Queues the request with the lazily created ReturnReasonList callback; completion is
            ' posted back through that callback.
            Me.InvokeAsync("ReturnReasonList", New Object() {iReturnReasonID, strDealerCode}, Me.ReturnReasonListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnReasonListOperationCompleted(ByVal arg As Object)
            ' Raises ReturnReasonListCompleted, carrying results, error, cancel flag and user
            ' state, only when a handler is attached.
            If (Not (Me.ReturnReasonListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnReasonListCompleted(Me, New ReturnReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
