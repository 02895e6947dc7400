' Client-side SOAP calls on the wsMain service for sale order searches, and customer list lookups
' that return either a DataSet or a byte array decoded from base64. Each operation follows one
' pattern: a blocking function passes its arguments to Invoke and casts the first result, and two
' Async overloads start the same call without blocking. The first time an Async overload runs, it
' stores a callback delegate in a per-operation field and reuses it afterwards. A private handler
' turns the finished call into a typed Completed event. Callers must subscribe to that event
' before calling Async, because a result that arrives with no handlers attached is dropped. The
' three customer list calls also send the authentication header member with each request.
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
        ''' Convenience overload that starts the call with no userState, so a caller cannot tell two
        ''' pending calls apart by the UserState they get back.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForManagerImprovedByte1Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String)
            ' Forwards every argument unchanged and adds Nothing as the final userState.
            Me.SaleOrderSearchForManagerImprovedByte1Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation named SaleOrderSearchForManagerImprovedByte1 and returns at once;
        ''' the outcome arrives later through SaleOrderSearchForManagerImprovedByte1Completed.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForManagerImprovedByte1Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal userState As Object)
            ' The delegate is created only when the field is still empty, so later calls reuse the
            ' same callback instead of allocating a new one.
            If (Me.SaleOrderSearchForManagerImprovedByte1OperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerImprovedByte1OperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerImprovedByte1OperationCompleted
            End If
            ' The ten values must stay in the same order as the service's parameters, because
            ' InvokeAsync maps the array to them by position: index 0 is iSiteID and index 9 is
            ' sCustomerDealer. userState is handed back unchanged in the event arguments.
            Me.InvokeAsync("SaleOrderSearchForManagerImprovedByte1", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer}, Me.SaleOrderSearchForManagerImprovedByte1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the request, posted through the synchronization
        ''' context that was current when InvokeAsync was called, so a UI caller gets the event on
        ''' its own thread.
        ''' </summary>
        Private Sub OnSaleOrderSearchForManagerImprovedByte1OperationCompleted(ByVal arg As Object)
            ' SaleOrderSearchForManagerImprovedByte1CompletedEvent is the hidden field behind the
            ' event; when nobody has subscribed, the cast and the event arguments are skipped
            ' entirely.
            If (Not (Me.SaleOrderSearchForManagerImprovedByte1CompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so this cast
                ' relies on that contract and not on any check.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received. A failed
                ' or cancelled call therefore still raises the event, and the handler must check
                ' Error and Cancelled before reading the result.
                RaiseEvent SaleOrderSearchForManagerImprovedByte1Completed(Me, New SaleOrderSearchForManagerImprovedByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The MessageName differs from the VB method name, and the SOAP action and element names
        ''' use a third spelling ending in AddPara2. Invoke finds this method by the MessageName
        ''' string, so renaming either side breaks the call. The return element is declared
        ''' base64Binary, so XmlSerializer decodes the text into a Byte array.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForManagerImprovedByte2"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForManagerImprove"& _ 
            "dByteAddPara2", RequestElementName:="SaleOrderSearchForManagerImprovedByteAddPara2", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForManagerImprovedByteAddPara2Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForManagerImprovedByte(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForManagerImprovedByteAddPara2Result", DataType:="base64Binary")> Byte()
            ' The string passed to Invoke is the MessageName, not the function name. The eleven
            ' values follow the signature in order, with iDealerCategoryID last at index 10.
            ' Invoke blocks until the response arrives and throws when the service returns a SOAP
            ' fault.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForManagerImprovedByte2", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID})
            ' The return value is always at index 0 of the results array. If the response carries
            ' no content, the cast yields Nothing instead of an empty array, so callers should
            ' check for Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same call as the blocking function, started without waiting and without a userState.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForManagerImprovedByte2Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
            Me.SaleOrderSearchForManagerImprovedByte2Async(iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form; completion is reported through
        ''' SaleOrderSearchForManagerImprovedByte2Completed, not through a return value.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForManagerImprovedByte2Async(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            If (Me.SaleOrderSearchForManagerImprovedByte2OperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForManagerImprovedByte2OperationCompleted = AddressOf Me.OnSaleOrderSearchForManagerImprovedByte2OperationCompleted
            End If
            ' Uses the same MessageName string as the blocking call, so both paths reach the same
            ' SOAP operation with the same eleven values in the same order.
            Me.InvokeAsync("SaleOrderSearchForManagerImprovedByte2", New Object() {iSiteID, iOrderStatusID, ChannelID, EmployeeID, iSaleOrderTypeID, DealerCode, iWithSaleOrderValue, sProductCode, sSaleOrderRef, sCustomerDealer, iDealerCategoryID}, Me.SaleOrderSearchForManagerImprovedByte2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Byte2 search; it is reached only through the delegate stored
        ''' in the Async overload above.
        ''' </summary>
        Private Sub OnSaleOrderSearchForManagerImprovedByte2OperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchForManagerImprovedByte2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Byte array result is not read here; the typed event arguments receive the
                ' whole Results array and expose the first element to the handler.
                RaiseEvent SaleOrderSearchForManagerImprovedByte2Completed(Me, New SaleOrderSearchForManagerImprovedByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No MessageName or element overrides are given, so the VB name, the SOAP action suffix
        ''' and the request element all share one name; this search returns a DataSet, not bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SingleInvoiceSaleOrderSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SingleInvoiceSaleOrderSearch(ByVal iSiteID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String) As System.Data.DataSet
            ' The seven values go in declaration order: site, channel, employee, dealer code, the
            ' value flag, order reference and customer name.
            Dim results() As Object = Me.Invoke("SingleInvoiceSaleOrderSearch", New Object() {iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName})
            ' XmlSerializer rebuilds the DataSet from the schema and rows embedded in the
            ' response; the cast only reuses that object.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState to the full overload below.
        ''' </summary>
        Public Overloads Sub SingleInvoiceSaleOrderSearchAsync(ByVal iSiteID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String)
            Me.SingleInvoiceSaleOrderSearchAsync(iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of SingleInvoiceSaleOrderSearch; the DataSet arrives in
        ''' SingleInvoiceSaleOrderSearchCompleted.
        ''' </summary>
        Public Overloads Sub SingleInvoiceSaleOrderSearchAsync(ByVal iSiteID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal userState As Object)
            If (Me.SingleInvoiceSaleOrderSearchOperationCompleted Is Nothing) Then
                Me.SingleInvoiceSaleOrderSearchOperationCompleted = AddressOf Me.OnSingleInvoiceSaleOrderSearchOperationCompleted
            End If
            ' Sends the same seven-element array as the blocking call; any parameter added to one
            ' path must be added to the other in the same position.
            Me.InvokeAsync("SingleInvoiceSaleOrderSearch", New Object() {iSiteID, ChannelID, EmployeeID, DealerCode, iWithSaleOrderValue, sSaleOrderRef, sCustomerName}, Me.SingleInvoiceSaleOrderSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data in SingleInvoiceSaleOrderSearchCompletedEventArgs before
        ''' raising the event.
        ''' </summary>
        Private Sub OnSingleInvoiceSaleOrderSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.SingleInvoiceSaleOrderSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SingleInvoiceSaleOrderSearchCompleted(Me, New SingleInvoiceSaleOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date search over a site and status that returns bytes; the two Date parameters are
        ''' written as xs:dateTime values, so their time parts travel with the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Twelve values in signature order, with dtStartDate at index 4, dtEndDate at index 5
            ' and strDealerCode last at index 11.
            Dim results() As Object = Me.Invoke("SaleOrderSearchByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode})
            ' The decoded byte array is returned as received; this proxy does not interpret its
            ' contents.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts SaleOrderSearchByte without a userState, so CancelAsync cannot target this call
        ''' on its own.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String)
            Me.SaleOrderSearchByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a distinct userState lets a caller match each completion event to its request
        ''' and cancel a single pending call with CancelAsync.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchByteOperationCompleted = AddressOf Me.OnSaleOrderSearchByteOperationCompleted
            End If
            ' The same twelve values reach the service in the same order as in the blocking call
            ' above.
            Me.InvokeAsync("SaleOrderSearchByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode}, Me.SaleOrderSearchByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderSearchByteCompleted only when the event has subscribers, and forwards
        ''' any error or cancellation unchanged.
        ''' </summary>
        Private Sub OnSaleOrderSearchByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchByteCompleted(Me, New SaleOrderSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retail variant of the byte search: it takes the same parameters plus iChannelID, which
        ''' is placed before strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByteRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchByteRetail(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Thirteen values go to the service: iChannelID sits at index 11 and strDealerCode at
            ' index 12, so swapping the two would send a channel number where a dealer code is
            ' expected.
            Dim results() As Object = Me.Invoke("SaleOrderSearchByteRetail", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Shorthand form; it supplies Nothing as the userState.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchByteRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderSearchByteRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous retail search whose result comes through
        ''' SaleOrderSearchByteRetailCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchByteRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchByteRetailOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchByteRetailOperationCompleted = AddressOf Me.OnSaleOrderSearchByteRetailOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderSearchByteRetail", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode}, Me.SaleOrderSearchByteRetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the retail byte search, reached through the delegate cached in
        ''' SaleOrderSearchByteRetailOperationCompleted.
        ''' </summary>
        Private Sub OnSaleOrderSearchByteRetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchByteRetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchByteRetailCompleted(Me, New SaleOrderSearchByteRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Return-oriented retail search that extends the retail parameters with three Boolean
        ''' filters and a product barcode before the dealer code. The service defines how the three
        ''' Booleans combine; this proxy only serializes them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnSaleOrderSearchByteRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnSaleOrderSearchByteRetail(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seventeen values in order: bOnlyReturnable at index 12, bReturnsOnly at 13,
            ' bAllTypes at 14, sProductBarCode at 15 and strDealerCode at 16. The three adjacent
            ' Booleans are easy to transpose without a compile error.
            Dim results() As Object = Me.Invoke("ReturnSaleOrderSearchByteRetail", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, bOnlyReturnable, bReturnsOnly, bAllTypes, sProductBarCode, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Shorthand form; it passes Nothing as userState after all seventeen arguments.
        ''' </summary>
        Public Overloads Sub ReturnSaleOrderSearchByteRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String)
            Me.ReturnSaleOrderSearchByteRetailAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, bOnlyReturnable, bReturnsOnly, bAllTypes, sProductBarCode, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the return search; it keeps the same argument order as the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub ReturnSaleOrderSearchByteRetailAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReturnSaleOrderSearchByteRetailOperationCompleted Is Nothing) Then
                Me.ReturnSaleOrderSearchByteRetailOperationCompleted = AddressOf Me.OnReturnSaleOrderSearchByteRetailOperationCompleted
            End If
            ' Reuses the cached delegate and sends the same seventeen-element array that the
            ' blocking version builds.
            Me.InvokeAsync("ReturnSaleOrderSearchByteRetail", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, bOnlyReturnable, bReturnsOnly, bAllTypes, sProductBarCode, strDealerCode}, Me.ReturnSaleOrderSearchByteRetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReturnSaleOrderSearchByteRetailCompleted with the byte result, error and
        ''' cancellation flag taken from the base-class arguments.
        ''' </summary>
        Private Sub OnReturnSaleOrderSearchByteRetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReturnSaleOrderSearchByteRetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnSaleOrderSearchByteRetailCompleted(Me, New ReturnSaleOrderSearchByteRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP header is filled from the proxy member named cCalritroAuthenticationValue at
        ''' the moment of each call, so that member has to be set before calling. None of the sale
        ''' order searches above carry this header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAll", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerListAll(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two values are sent, CustomerID then strDealerCode. The header is read during this
            ' Invoke, so changing it afterwards does not affect a request already sent.
            Dim results() As Object = Me.Invoke("CustomerListAll", New Object() {CustomerID, strDealerCode})
            ' The DataSet is returned as deserialized, and its tables depend on what the service
            ' sends.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that starts CustomerListAll with no userState.
        ''' </summary>
        Public Overloads Sub CustomerListAllAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            Me.CustomerListAllAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous path also carries the authentication header, because the header
        ''' attribute on the blocking method applies to the operation as a whole.
        ''' </summary>
        Public Overloads Sub CustomerListAllAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerListAllOperationCompleted Is Nothing) Then
                Me.CustomerListAllOperationCompleted = AddressOf Me.OnCustomerListAllOperationCompleted
            End If
            ' Uses the operation name CustomerListAll, which selects the two-parameter overload;
            ' the credit-check overload is reached only through the name CustomerListAll1.
            Me.InvokeAsync("CustomerListAll", New Object() {CustomerID, strDealerCode}, Me.CustomerListAllOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CustomerListAllCompleted with the DataSet result, or with the error if the call
        ''' failed.
        ''' </summary>
        Private Sub OnCustomerListAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerListAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerListAllCompleted(Me, New CustomerListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' VB overload of CustomerListAll whose MessageName CustomerListAll1 tells the two apart
        ''' for Invoke. On the wire it is sent as CustomerListAllWithCreditCheck, and its result
        ''' element is CustomerListAllWithCreditCheckResult.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="CustomerListAll1"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAllWithCreditCheck", RequestElementName:="CustomerListAllWithCreditCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerListAllWithCreditCheckResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerListAll(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerListAllWithCreditCheckResult")> System.Data.DataSet
            ' Invoke is given CustomerListAll1 and not the VB name, because both overloads share
            ' that name. The three values are CustomerID, bCheckCreditTerms and strDealerCode.
            Dim results() As Object = Me.Invoke("CustomerListAll1", New Object() {CustomerID, bCheckCreditTerms, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Async method takes the MessageName rather than the VB name, so it does not clash
        ''' with CustomerListAllAsync.
        ''' </summary>
        Public Overloads Sub CustomerListAll1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            Me.CustomerListAll1Async(CustomerID, bCheckCreditTerms, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form of the credit-check overload; completion arrives in
        ''' CustomerListAll1Completed.
        ''' </summary>
        Public Overloads Sub CustomerListAll1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerListAll1OperationCompleted Is Nothing) Then
                Me.CustomerListAll1OperationCompleted = AddressOf Me.OnCustomerListAll1OperationCompleted
            End If
            ' The array order must match the blocking overload, with the Boolean at index 1
            ' between the ID and the dealer code.
            Me.InvokeAsync("CustomerListAll1", New Object() {CustomerID, bCheckCreditTerms, strDealerCode}, Me.CustomerListAll1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the credit-check listing. It uses its own delegate field and
        ''' event, so it never fires for CustomerListAll calls.
        ''' </summary>
        Private Sub OnCustomerListAll1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerListAll1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerListAll1Completed(Me, New CustomerListAll1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two inputs as CustomerListAll but a separate SOAP operation. The header attribute
        ''' is listed after the document attribute here, and attribute order has no effect on the
        ''' header being sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAllWithoutAddresses", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerListAllWithoutAddresses(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends CustomerID and strDealerCode in that order, with the authentication header
            ' attached during the call.
            Dim results() As Object = Me.Invoke("CustomerListAllWithoutAddresses", New Object() {CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand form; it passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub CustomerListAllWithoutAddressesAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            Me.CustomerListAllWithoutAddressesAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the listing without addresses; the result is reported through
        ''' CustomerListAllWithoutAddressesCompleted.
        ''' </summary>
        Public Overloads Sub CustomerListAllWithoutAddressesAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerListAllWithoutAddressesOperationCompleted Is Nothing) Then
                Me.CustomerListAllWithoutAddressesOperationCompleted = AddressOf Me.OnCustomerListAllWithoutAddressesOperationCompleted
            End If
            ' The operation name matches the VB method name because this method has no MessageName
            ' override.
            Me.InvokeAsync("CustomerListAllWithoutAddresses", New Object() {CustomerID, strDealerCode}, Me.CustomerListAllWithoutAddressesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler in this group; it follows the same subscriber check and argument
        ''' wrapping as every handler above.
        ''' </summary>
        Private Sub OnCustomerListAllWithoutAddressesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerListAllWithoutAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerListAllWithoutAddressesCompleted(Me, New CustomerListAllWithoutAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
