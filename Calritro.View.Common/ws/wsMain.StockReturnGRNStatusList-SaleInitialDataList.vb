' Client-side calls to a remote SOAP service that return DataSets for stock-return goods-received
' records, their status and reason lookups, outstanding-return and product searches, a login
' lookup and initial sale data. Every operation here follows one pattern: a blocking function
' passes its arguments, in order, to the base class Invoke and casts the first result to DataSet,
' while a pair of Async overloads starts the same call without blocking. The Async path creates a
' completion callback once per operation, keeps it in an instance field and hands it to
' InvokeAsync with the caller's userState; that callback then raises a typed Completed event. A
' Completed handler has to be attached before the call finishes, because the callback raises
' nothing when no handler is present. Every call carries a dealer code string.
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
        ''' Convenience overload that forwards every argument unchanged and supplies Nothing as
        ''' userState, so the Completed event later reports a UserState of Nothing and this call
        ''' cannot be told apart from other pending calls of the same operation by its state object.
        ''' </summary>
        Public Overloads Sub HeadOfficeReturnDetailProductSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String)
            Me.HeadOfficeReturnDetailProductSearchAsync(HeadOfficeReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the head-office return detail product search without blocking; the eleven search
        ''' arguments keep the operation's parameter order and the result arrives through
        ''' HeadOfficeReturnDetailProductSearchCompleted.
        ''' </summary>
        Public Overloads Sub HeadOfficeReturnDetailProductSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion callback is built on the first asynchronous call and kept in an
            ' instance field, so later calls reuse the same delegate instead of allocating a new
            ' one each time.
            If (Me.HeadOfficeReturnDetailProductSearchOperationCompleted Is Nothing) Then
                Me.HeadOfficeReturnDetailProductSearchOperationCompleted = AddressOf Me.OnHeadOfficeReturnDetailProductSearchOperationCompleted
            End If
            ' InvokeAsync finds the operation by this name string, which must match a method of
            ' this class carrying the SOAP attribute, and maps the object array to that method's
            ' parameters by position, so reordering the array would send values under the wrong
            ' element names. A non-Nothing userState still held by another pending call on this
            ' proxy makes the base class reject the new call.
            Me.InvokeAsync("HeadOfficeReturnDetailProductSearch", New Object() {HeadOfficeReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode}, Me.HeadOfficeReturnDetailProductSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the call, posted through the synchronization context
        ''' captured when InvokeAsync started, so a UI caller receives the event on the thread that
        ''' started the call.
        ''' </summary>
        Private Sub OnHeadOfficeReturnDetailProductSearchOperationCompleted(ByVal arg As Object)
            ' HeadOfficeReturnDetailProductSearchCompletedEvent is the backing field Visual Basic
            ' creates for the event and stays Nothing while no handler is attached; in that case
            ' the result, including any error, is dropped silently.
            If (Not (Me.HeadOfficeReturnDetailProductSearchCompletedEvent Is Nothing)) Then
                ' The base class passes an InvokeCompletedEventArgs as the callback argument; the
                ' cast exposes its Results, Error, Cancelled and UserState values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are handed on to the operation-specific arguments, so a handler
                ' sees any error or cancellation alongside the raw result array instead of
                ' catching an exception.
                RaiseEvent HeadOfficeReturnDetailProductSearchCompleted(Me, New HeadOfficeReturnDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal binding with wrapped parameters: the request body is one element named
        ''' after the operation in the request namespace, holding one child per parameter, and the
        ''' first string is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNStatusList(ByVal StockReturnGRNStatusID As Short, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives; a server fault surfaces as
            ' a SoapException and a transport failure as a WebException. StockReturnGRNStatusID is
            ' a Short, so with Option Strict Off an Integer argument above 32767 compiles but
            ' throws an OverflowException at run time when narrowed.
            Dim results() As Object = Me.Invoke("StockReturnGRNStatusList", New Object() {StockReturnGRNStatusID, strDealerCode})
            ' The first element of the result array is the operation's return value; CType yields
            ' Nothing if the reply carried no DataSet and throws InvalidCastException if it
            ' carried another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, as every parameter-only Async overload
        ''' here does.
        ''' </summary>
        Public Overloads Sub StockReturnGRNStatusListAsync(ByVal StockReturnGRNStatusID As Short, ByVal strDealerCode As String)
            Me.StockReturnGRNStatusListAsync(StockReturnGRNStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub StockReturnGRNStatusListAsync(ByVal StockReturnGRNStatusID As Short, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own callback field, so completions of one operation never
            ' reach another operation's event.
            If (Me.StockReturnGRNStatusListOperationCompleted Is Nothing) Then
                Me.StockReturnGRNStatusListOperationCompleted = AddressOf Me.OnStockReturnGRNStatusListOperationCompleted
            End If
            ' Name and argument order match the blocking StockReturnGRNStatusList call, so both
            ' paths produce the same request.
            Me.InvokeAsync("StockReturnGRNStatusList", New Object() {StockReturnGRNStatusID, strDealerCode}, Me.StockReturnGRNStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNStatusListOperationCompleted(ByVal arg As Object)
            ' With no handler on StockReturnGRNStatusListCompleted the response is discarded.
            If (Not (Me.StockReturnGRNStatusListCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNStatusListCompleted(Me, New StockReturnGRNStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the status lookup, the reason identifier is an Integer, so no narrowing applies
        ''' to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNReasonList(ByVal StockReturnGRNReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the reason identifier followed by the dealer code and blocks until the DataSet
            ' comes back.
            Dim results() As Object = Me.Invoke("StockReturnGRNReasonList", New Object() {StockReturnGRNReasonID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnGRNReasonListAsync(ByVal StockReturnGRNReasonID As Integer, ByVal strDealerCode As String)
            Me.StockReturnGRNReasonListAsync(StockReturnGRNReasonID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the reason lookup; userState is returned untouched in
        ''' StockReturnGRNReasonListCompleted so the caller can match replies to requests.
        ''' </summary>
        Public Overloads Sub StockReturnGRNReasonListAsync(ByVal StockReturnGRNReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockReturnGRNReasonListOperationCompleted Is Nothing) Then
                Me.StockReturnGRNReasonListOperationCompleted = AddressOf Me.OnStockReturnGRNReasonListOperationCompleted
            End If
            ' The shared callback field is passed on every call, so concurrent reason lookups all
            ' complete through the same handler and are told apart only by userState.
            Me.InvokeAsync("StockReturnGRNReasonList", New Object() {StockReturnGRNReasonID, strDealerCode}, Me.StockReturnGRNReasonListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNReasonListOperationCompleted(ByVal arg As Object)
            ' Same guard as the other operations: nothing is raised unless
            ' StockReturnGRNReasonListCompleted has a subscriber.
            If (Not (Me.StockReturnGRNReasonListCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNReasonListCompleted(Me, New StockReturnGRNReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnOutstandingSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnOutstandingSearch(ByVal StockReturnID As Integer, ByVal Reference As String, ByVal ReturnRegionID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal StockReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight arguments in signature order, with trackable item and dealer code last;
            ' changing this array without changing the signature would put values under the wrong
            ' parameter names in the request.
            Dim results() As Object = Me.Invoke("StockReturnOutstandingSearch", New Object() {StockReturnID, Reference, ReturnRegionID, ReturnSiteID, ReceivingSiteID, StockReturnStatusID, iTrackableItemID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnOutstandingSearchAsync(ByVal StockReturnID As Integer, ByVal Reference As String, ByVal ReturnRegionID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal StockReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String)
            Me.StockReturnOutstandingSearchAsync(StockReturnID, Reference, ReturnRegionID, ReturnSiteID, ReceivingSiteID, StockReturnStatusID, iTrackableItemID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous outstanding-return search; it takes the same eight filters as the blocking
        ''' version plus userState.
        ''' </summary>
        Public Overloads Sub StockReturnOutstandingSearchAsync(ByVal StockReturnID As Integer, ByVal Reference As String, ByVal ReturnRegionID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal StockReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockReturnOutstandingSearchOperationCompleted Is Nothing) Then
                Me.StockReturnOutstandingSearchOperationCompleted = AddressOf Me.OnStockReturnOutstandingSearchOperationCompleted
            End If
            ' The array repeats the blocking call's order exactly, so both paths build identical
            ' requests.
            Me.InvokeAsync("StockReturnOutstandingSearch", New Object() {StockReturnID, Reference, ReturnRegionID, ReturnSiteID, ReceivingSiteID, StockReturnStatusID, iTrackableItemID, strDealerCode}, Me.StockReturnOutstandingSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnOutstandingSearchOperationCompleted(ByVal arg As Object)
            ' Results reach callers only through StockReturnOutstandingSearchCompleted; with no
            ' subscriber the search result is lost.
            If (Not (Me.StockReturnOutstandingSearchCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnOutstandingSearchCompleted(Me, New StockReturnOutstandingSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNSearch(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as the outstanding-return search minus the region filter, with GRNID and
            ' GRNStatusID in place of the stock-return identifiers.
            Dim results() As Object = Me.Invoke("StockReturnGRNSearch", New Object() {GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, iTrackableItemID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnGRNSearchAsync(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String)
            Me.StockReturnGRNSearchAsync(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, iTrackableItemID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous goods-received search; the result is delivered through
        ''' StockReturnGRNSearchCompleted.
        ''' </summary>
        Public Overloads Sub StockReturnGRNSearchAsync(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockReturnGRNSearchOperationCompleted Is Nothing) Then
                Me.StockReturnGRNSearchOperationCompleted = AddressOf Me.OnStockReturnGRNSearchOperationCompleted
            End If
            ' Seven values in the blocking call's order, dealer code last.
            Me.InvokeAsync("StockReturnGRNSearch", New Object() {GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, iTrackableItemID, strDealerCode}, Me.StockReturnGRNSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockReturnGRNSearchCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNSearchCompleted(Me, New StockReturnGRNSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNAdvancedSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNAdvancedSearch(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date) As System.Data.DataSet
            ' Here strDealerCode is not last: it sits sixth, before Product and the two dates, and
            ' the array follows the signature exactly. Fromdate and ToDate are Date value types,
            ' so passing Nothing sends Date.MinValue rather than omitting the bound.
            Dim results() As Object = Me.Invoke("StockReturnGRNAdvancedSearch", New Object() {GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, strDealerCode, Product, Fromdate, ToDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnGRNAdvancedSearchAsync(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date)
            Me.StockReturnGRNAdvancedSearchAsync(GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, strDealerCode, Product, Fromdate, ToDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking advanced search; the date range and product text are passed as given, with
        ''' no check that Fromdate precedes ToDate.
        ''' </summary>
        Public Overloads Sub StockReturnGRNAdvancedSearchAsync(ByVal GRNID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal GRNStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal userState As Object)
            If (Me.StockReturnGRNAdvancedSearchOperationCompleted Is Nothing) Then
                Me.StockReturnGRNAdvancedSearchOperationCompleted = AddressOf Me.OnStockReturnGRNAdvancedSearchOperationCompleted
            End If
            ' Dealer code stays in sixth position here as well, matching the blocking call.
            Me.InvokeAsync("StockReturnGRNAdvancedSearch", New Object() {GRNID, Reference, ReturnSiteID, ReceivingSiteID, GRNStatusID, strDealerCode, Product, Fromdate, ToDate}, Me.StockReturnGRNAdvancedSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNAdvancedSearchOperationCompleted(ByVal arg As Object)
            ' The advanced search result is surfaced only when
            ' StockReturnGRNAdvancedSearchCompleted has a handler.
            If (Not (Me.StockReturnGRNAdvancedSearchCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNAdvancedSearchCompleted(Me, New StockReturnGRNAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNSelect(ByVal GRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Fetches one goods-received record set by GRNID, with the dealer code second.
            Dim results() As Object = Me.Invoke("StockReturnGRNSelect", New Object() {GRNID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnGRNSelectAsync(ByVal GRNID As Integer, ByVal strDealerCode As String)
            Me.StockReturnGRNSelectAsync(GRNID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous single-record fetch; the caller's userState comes back in
        ''' StockReturnGRNSelectCompleted.
        ''' </summary>
        Public Overloads Sub StockReturnGRNSelectAsync(ByVal GRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockReturnGRNSelectOperationCompleted Is Nothing) Then
                Me.StockReturnGRNSelectOperationCompleted = AddressOf Me.OnStockReturnGRNSelectOperationCompleted
            End If
            ' GRNID and dealer code are sent in the same order as the blocking select.
            Me.InvokeAsync("StockReturnGRNSelect", New Object() {GRNID, strDealerCode}, Me.StockReturnGRNSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockReturnGRNSelectCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNSelectCompleted(Me, New StockReturnGRNSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges goes through DataSet's own XML serialization, which writes its schema
            ' together with the rows, and the reply is deserialized as a separate DataSet.
            Dim results() As Object = Me.Invoke("StockReturnGRNUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a new object built from the response, not dsChanges itself,
            ' so a caller who wants the server's values must read or merge the returned set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnGRNUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.StockReturnGRNUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous update; the DataSet is placed in the argument array when the call starts,
        ''' and the base class may serialize it after this method returns, so the caller should
        ''' leave it unchanged until StockReturnGRNUpdateCompleted fires.
        ''' </summary>
        Public Overloads Sub StockReturnGRNUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockReturnGRNUpdateOperationCompleted Is Nothing) Then
                Me.StockReturnGRNUpdateOperationCompleted = AddressOf Me.OnStockReturnGRNUpdateOperationCompleted
            End If
            ' Same argument order as the blocking update, changes first and dealer code second.
            Me.InvokeAsync("StockReturnGRNUpdate", New Object() {dsChanges, strDealerCode}, Me.StockReturnGRNUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNUpdateOperationCompleted(ByVal arg As Object)
            ' An update with no handler on StockReturnGRNUpdateCompleted still runs on the server,
            ' but its returned DataSet and any error go unseen.
            If (Not (Me.StockReturnGRNUpdateCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNUpdateCompleted(Me, New StockReturnGRNUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockReturnGRNDetailProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockReturnGRNDetailProductSearch(ByVal GRNID As Integer, ByVal StockReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' GRNID and StockReturnID lead, followed by the same site, product and trackable
            ' filters as the head-office detail search, with the returned-only flag and dealer
            ' code last.
            Dim results() As Object = Me.Invoke("StockReturnGRNDetailProductSearch", New Object() {GRNID, StockReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StockReturnGRNDetailProductSearchAsync(ByVal GRNID As Integer, ByVal StockReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String)
            Me.StockReturnGRNDetailProductSearchAsync(GRNID, StockReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking detail product search taking the twelve filters plus userState.
        ''' </summary>
        Public Overloads Sub StockReturnGRNDetailProductSearchAsync(ByVal GRNID As Integer, ByVal StockReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockReturnGRNDetailProductSearchOperationCompleted Is Nothing) Then
                Me.StockReturnGRNDetailProductSearchOperationCompleted = AddressOf Me.OnStockReturnGRNDetailProductSearchOperationCompleted
            End If
            ' Twelve values in the blocking call's order; the Boolean flag sits just before the
            ' dealer code.
            Me.InvokeAsync("StockReturnGRNDetailProductSearch", New Object() {GRNID, StockReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode}, Me.StockReturnGRNDetailProductSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockReturnGRNDetailProductSearchOperationCompleted(ByVal arg As Object)
            ' Raises StockReturnGRNDetailProductSearchCompleted only when a handler is attached.
            If (Not (Me.StockReturnGRNDetailProductSearchCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockReturnGRNDetailProductSearchCompleted(Me, New StockReturnGRNDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoginLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginLookupList(ByVal strMacAddress As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the address string and dealer code unchanged; nothing here checks their format
            ' or emptiness.
            Dim results() As Object = Me.Invoke("LoginLookupList", New Object() {strMacAddress, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LoginLookupListAsync(ByVal strMacAddress As String, ByVal strDealerCode As String)
            Me.LoginLookupListAsync(strMacAddress, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous login lookup; the result arrives through LoginLookupListCompleted together
        ''' with the caller's userState.
        ''' </summary>
        Public Overloads Sub LoginLookupListAsync(ByVal strMacAddress As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LoginLookupListOperationCompleted Is Nothing) Then
                Me.LoginLookupListOperationCompleted = AddressOf Me.OnLoginLookupListOperationCompleted
            End If
            ' Address string first, dealer code second, as in the blocking call.
            Me.InvokeAsync("LoginLookupList", New Object() {strMacAddress, strDealerCode}, Me.LoginLookupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginLookupListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the login lookup result is discarded.
            If (Not (Me.LoginLookupListCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginLookupListCompleted(Me, New LoginLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleInitialDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleInitialDataList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Country, site and product identifiers and the ActiveOnly flag go out in signature
            ' order ahead of the dealer code.
            Dim results() As Object = Me.Invoke("SaleInitialDataList", New Object() {CountryID, SiteID, ProductID, ActiveOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleInitialDataListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String)
            Me.SaleInitialDataListAsync(CountryID, SiteID, ProductID, ActiveOnly, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the initial sale data request; the five values plus userState
        ''' follow the blocking signature.
        ''' </summary>
        Public Overloads Sub SaleInitialDataListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleInitialDataListOperationCompleted Is Nothing) Then
                Me.SaleInitialDataListOperationCompleted = AddressOf Me.OnSaleInitialDataListOperationCompleted
            End If
            ' The array order matches SaleInitialDataList so both paths send the same request.
            Me.InvokeAsync("SaleInitialDataList", New Object() {CountryID, SiteID, ProductID, ActiveOnly, strDealerCode}, Me.SaleInitialDataListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleInitialDataListOperationCompleted(ByVal arg As Object)
            ' Raises SaleInitialDataListCompleted only if a handler exists; otherwise the result
            ' array and any error are dropped.
            If (Not (Me.SaleInitialDataListCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleInitialDataListCompleted(Me, New SaleInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
