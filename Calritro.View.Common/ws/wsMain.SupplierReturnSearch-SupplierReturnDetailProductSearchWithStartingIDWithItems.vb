' Calls the supplier-return operations of a SOAP web service from the client side, with one group
' of members for each remote operation. Each blocking function packs its arguments into an object
' array in signature order, sends it with Invoke, and casts element 0 of the reply to the result
' type. Any later elements are written back into ByRef arguments. The Async overloads send the
' same array through InvokeAsync and return at once, and the short overload forwards Nothing as
' the user state. When a reply arrives, a private handler, stored lazily in a SendOrPostCallback
' field, unpacks the InvokeCompletedEventArgs and raises the matching Completed event only when a
' handler is attached.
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
        ''' Holds the completion delegate handed to InvokeAsync for reason-list calls. It stays
        ''' Nothing until the first asynchronous call fills it, and every later call reuses that
        ''' delegate instead of building a new one. Each field below plays the same role for its own
        ''' operation and is paired with exactly one On...OperationCompleted handler.
        ''' </summary>
        Private SupplierReturnReasonListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnAdvancedSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnUpdateWithTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnUpdateWithTransactionByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SupplierReturnDetailProductSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the starting-ID detail search; like the fields above it, only
        ''' its own Async overload reads or writes it.
        ''' </summary>
        Private SupplierReturnDetailProductSearchWithStartingIDOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnReasonListAsync(ByVal SupplierReturnReasonID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state, so the completion event gets no token to
            ' tell this call apart from other reason-list calls started the same way and still
            ' pending.
            Me.SupplierReturnReasonListAsync(SupplierReturnReasonID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnReasonListAsync(ByVal SupplierReturnReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion handler only on the first asynchronous call; later calls find
            ' the field already set and skip the assignment.
            If (Me.SupplierReturnReasonListOperationCompleted Is Nothing) Then
                Me.SupplierReturnReasonListOperationCompleted = AddressOf Me.OnSupplierReturnReasonListOperationCompleted
            End If
            ' InvokeAsync returns without waiting. The reply, a fault or a cancellation then
            ' reaches OnSupplierReturnReasonListOperationCompleted through the stored callback,
            ' posted to the synchronization context captured when the call began, so a caller on a
            ' UI thread receives its event back on that thread.
            Me.InvokeAsync("SupplierReturnReasonList", New Object() {SupplierReturnReasonID, strDealerCode}, Me.SupplierReturnReasonListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished call's InvokeCompletedEventArgs typed as Object, because that is
        ''' the only parameter shape a SendOrPostCallback allows.
        ''' </summary>
        Private Sub OnSupplierReturnReasonListOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody subscribed to the event, since the result would be
            ' dropped anyway.
            If (Not (Me.SupplierReturnReasonListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState unchanged into the typed event
                ' args; when Error is set, the args carry the fault instead of a usable result.
                RaiseEvent SupplierReturnReasonListCompleted(Me, New SupplierReturnReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnSearch(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SupAuthorizationCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives, and it throws, typically a
            ' SoapException or WebException, if the service faults or cannot be reached. The
            ' thirteen values must follow this function's parameter order, because Invoke
            ' serializes them against this method's signature and its attribute, wrapped in one
            ' element named after the operation. DateFrom and DateTo are value types, so a caller
            ' cannot omit them; passing Nothing sends Date.MinValue.
            Dim results() As Object = Me.Invoke("SupplierReturnSearch", New Object() {SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, DateFrom, DateTo, SupAuthorizationCode, strDealerCode})
            ' Element 0 holds the operation's return value. If the reply carries no data set, it
            ' is Nothing and CType passes Nothing through, so callers must check before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnSearchAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SupAuthorizationCode As String, ByVal strDealerCode As String)
            ' Same search started without a user state; the handler later sees Nothing in
            ' UserState.
            Me.SupplierReturnSearchAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, DateFrom, DateTo, SupAuthorizationCode, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnSearchAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal RALevelID As Short, ByVal RANumber As String, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal SupAuthorizationCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the search completion handler; the first call assigns it and later
            ' calls reuse it.
            If (Me.SupplierReturnSearchOperationCompleted Is Nothing) Then
                Me.SupplierReturnSearchOperationCompleted = AddressOf Me.OnSupplierReturnSearchOperationCompleted
            End If
            ' userState travels beside the request rather than inside it and comes back unchanged
            ' in the event args. This lets a caller with several searches in flight match each
            ' result to the search that produced it.
            Me.InvokeAsync("SupplierReturnSearch", New Object() {SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, DateFrom, DateTo, SupAuthorizationCode, strDealerCode}, Me.SupplierReturnSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous search finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnSupplierReturnSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierReturnSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap invokeArgs.Results, whose element 0 is the DataSet the
                ' blocking SupplierReturnSearch would have returned.
                RaiseEvent SupplierReturnSearchCompleted(Me, New SupplierReturnSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnAdvancedSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnAdvancedSearch(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends nine values. Compared with SupplierReturnSearch, the RA, trackable and
            ' authorization filters are gone and a Product text takes their place, but the array
            ' must still follow the declared parameter order exactly.
            Dim results() As Object = Me.Invoke("SupplierReturnAdvancedSearch", New Object() {SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, Product, Fromdate, ToDate, strDealerCode})
            ' As with the plain search, a reply without a data set yields Nothing here rather than
            ' an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnAdvancedSearchAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            ' Forwards to the overload below with Nothing as userState.
            Me.SupplierReturnAdvancedSearchAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, Product, Fromdate, ToDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnAdvancedSearchAsync(ByVal SupplierReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal SupplierReturnStatusID As Integer, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the advanced-search completion delegate once per proxy instance.
            If (Me.SupplierReturnAdvancedSearchOperationCompleted Is Nothing) Then
                Me.SupplierReturnAdvancedSearchOperationCompleted = AddressOf Me.OnSupplierReturnAdvancedSearchOperationCompleted
            End If
            ' Returns right away; the result arrives later through
            ' OnSupplierReturnAdvancedSearchOperationCompleted.
            Me.InvokeAsync("SupplierReturnAdvancedSearch", New Object() {SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, Product, Fromdate, ToDate, strDealerCode}, Me.SupplierReturnAdvancedSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnAdvancedSearchOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to SupplierReturnAdvancedSearchCompleted, the finished result
            ' is discarded.
            If (Not (Me.SupplierReturnAdvancedSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnAdvancedSearchCompleted(Me, New SupplierReturnAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnSelect(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the ID and dealer code are sent, so the reply's contents depend entirely on
            ' what the service returns for that ID.
            Dim results() As Object = Me.Invoke("SupplierReturnSelect", New Object() {SupplierReturnID, strDealerCode})
            ' Element 0 is the returned DataSet, or Nothing if the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnSelectAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String)
            ' Starts the select without a user state.
            Me.SupplierReturnSelectAsync(SupplierReturnID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnSelectAsync(ByVal SupplierReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the select completion delegate.
            If (Me.SupplierReturnSelectOperationCompleted Is Nothing) Then
                Me.SupplierReturnSelectOperationCompleted = AddressOf Me.OnSupplierReturnSelectOperationCompleted
            End If
            ' Uses the same two-value array as the blocking SupplierReturnSelect, in the same
            ' order.
            Me.InvokeAsync("SupplierReturnSelect", New Object() {SupplierReturnID, strDealerCode}, Me.SupplierReturnSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnSelectOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler listens for SupplierReturnSelectCompleted.
            If (Not (Me.SupplierReturnSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnSelectCompleted(Me, New SupplierReturnSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is passed ByVal and goes over the wire as serialized XML, so the service
            ' works on a copy. Rows the service changes are not reflected in the caller's
            ' dsChanges, and the caller has to use the DataSet returned here instead.
            Dim results() As Object = Me.Invoke("SupplierReturnUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a new object built from the reply, separate from dsChanges.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts the update with Nothing as the user state.
            Me.SupplierReturnUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the update completion handler on first use only.
            If (Me.SupplierReturnUpdateOperationCompleted Is Nothing) Then
                Me.SupplierReturnUpdateOperationCompleted = AddressOf Me.OnSupplierReturnUpdateOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent, not here, so changing dsChanges
            ' before the send completes can affect what the service receives.
            Me.InvokeAsync("SupplierReturnUpdate", New Object() {dsChanges, strDealerCode}, Me.SupplierReturnUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnUpdateOperationCompleted(ByVal arg As Object)
            ' Skips raising SupplierReturnUpdateCompleted when nothing is subscribed.
            If (Not (Me.SupplierReturnUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnUpdateCompleted(Me, New SupplierReturnUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnUpdateWithTransaction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnUpdateWithTransaction(ByRef dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByRef bItemError As Boolean) As System.Data.DataSet
            ' Both ByRef arguments travel in both directions: dsChanges and the current bItemError
            ' are sent, and their new values come back in the same wrapped reply.
            Dim results() As Object = Me.Invoke("SupplierReturnUpdateWithTransaction", New Object() {dsChanges, strDealerCode, bItemError})
            ' Invoke returns the out values after the return value, in parameter order: results(0)
            ' is the returned DataSet, results(1) the new dsChanges and results(2) the new
            ' bItemError. This line replaces the caller's DataSet reference with the one the
            ' service sent back.
            dsChanges = CType(results(1),System.Data.DataSet)
            ' If results(2) is Nothing, CType yields False, so a missing flag reads as no item
            ' error.
            bItemError = CType(results(2),Boolean)
            ' Returned last, after both ByRef arguments have already been overwritten.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnUpdateWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal bItemError As Boolean)
            ' In the async form dsChanges and bItemError are ByVal, so it can never update the
            ' caller's variables. The updated values arrive only in the completion event args
            ' built from Results.
            Me.SupplierReturnUpdateWithTransactionAsync(dsChanges, strDealerCode, bItemError, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnUpdateWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal bItemError As Boolean, ByVal userState As Object)
            ' Lazily binds the transactional-update completion handler.
            If (Me.SupplierReturnUpdateWithTransactionOperationCompleted Is Nothing) Then
                Me.SupplierReturnUpdateWithTransactionOperationCompleted = AddressOf Me.OnSupplierReturnUpdateWithTransactionOperationCompleted
            End If
            ' Sends the same three values as the blocking version; the reply's three elements
            ' reach the handler unchanged through invokeArgs.Results.
            Me.InvokeAsync("SupplierReturnUpdateWithTransaction", New Object() {dsChanges, strDealerCode, bItemError}, Me.SupplierReturnUpdateWithTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnUpdateWithTransactionOperationCompleted(ByVal arg As Object)
            ' Only raises SupplierReturnUpdateWithTransactionCompleted when a handler is attached.
            If (Not (Me.SupplierReturnUpdateWithTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnUpdateWithTransactionCompleted(Me, New SupplierReturnUpdateWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnUpdateWithTransactionByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnUpdateWithTransactionByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef dsByteChanges() As Byte, ByVal strDealerCode As String, ByRef bItemError As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Follows the same three-part exchange as the DataSet version but with byte arrays,
            ' which the base64Binary attribute makes the serializer send as base64 text. For
            ' example, the three bytes 1, 2, 3 travel as the four characters AQID, about a third
            ' larger than the raw bytes.
            Dim results() As Object = Me.Invoke("SupplierReturnUpdateWithTransactionByte", New Object() {dsByteChanges, strDealerCode, bItemError})
            ' results(1) is the decoded byte array the service sent back for dsByteChanges; it
            ' replaces the caller's array reference rather than filling the old array.
            dsByteChanges = CType(results(1),Byte())
            ' A missing flag element casts to False here as well.
            bItemError = CType(results(2),Boolean)
            ' Element 0 is the returned byte array, decoded from base64; Nothing passes through
            ' unchanged.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnUpdateWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String, ByVal bItemError As Boolean)
            ' Starts the byte-array update without a user state.
            Me.SupplierReturnUpdateWithTransactionByteAsync(dsByteChanges, strDealerCode, bItemError, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnUpdateWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String, ByVal bItemError As Boolean, ByVal userState As Object)
            ' Lazily creates the byte-array update completion delegate.
            If (Me.SupplierReturnUpdateWithTransactionByteOperationCompleted Is Nothing) Then
                Me.SupplierReturnUpdateWithTransactionByteOperationCompleted = AddressOf Me.OnSupplierReturnUpdateWithTransactionByteOperationCompleted
            End If
            ' As with the DataSet form, the ByVal parameters mean results come back only through
            ' the completion event.
            Me.InvokeAsync("SupplierReturnUpdateWithTransactionByte", New Object() {dsByteChanges, strDealerCode, bItemError}, Me.SupplierReturnUpdateWithTransactionByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnUpdateWithTransactionByteOperationCompleted(ByVal arg As Object)
            ' Skips raising SupplierReturnUpdateWithTransactionByteCompleted when no handler is
            ' attached.
            If (Not (Me.SupplierReturnUpdateWithTransactionByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnUpdateWithTransactionByteCompleted(Me, New SupplierReturnUpdateWithTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnDetailProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnDetailProductSearch(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer) As System.Data.DataSet
            ' Twelve values in declared order; LocationID is sent last, after strDealerCode.
            ' Integer filters always go out with a value, while string filters left as Nothing are
            ' omitted from the request element.
            Dim results() As Object = Me.Invoke("SupplierReturnDetailProductSearch", New Object() {SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID})
            ' Element 0 is the result DataSet, or Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnDetailProductSearchAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer)
            ' Starts the detail product search with Nothing as the user state.
            Me.SupplierReturnDetailProductSearchAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnDetailProductSearchAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal userState As Object)
            ' Binds the detail-search completion handler once and then reuses it.
            If (Me.SupplierReturnDetailProductSearchOperationCompleted Is Nothing) Then
                Me.SupplierReturnDetailProductSearchOperationCompleted = AddressOf Me.OnSupplierReturnDetailProductSearchOperationCompleted
            End If
            ' Sends the same twelve values as the blocking detail search, in the same order.
            Me.InvokeAsync("SupplierReturnDetailProductSearch", New Object() {SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID}, Me.SupplierReturnDetailProductSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnDetailProductSearchOperationCompleted(ByVal arg As Object)
            ' Raises SupplierReturnDetailProductSearchCompleted only when someone subscribed.
            If (Not (Me.SupplierReturnDetailProductSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnDetailProductSearchCompleted(Me, New SupplierReturnDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnDetailProductSearchWithStartingID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnDetailProductSearchWithStartingID(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer) As System.Data.DataSet
            ' Sends the same twelve values as SupplierReturnDetailProductSearch, with
            ' intStartingDetailID appended as the thirteenth, so the two arrays differ only in
            ' that last element.
            Dim results() As Object = Me.Invoke("SupplierReturnDetailProductSearchWithStartingID", New Object() {SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID})
            ' Returns element 0 cast to DataSet, just as the plain detail search does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnDetailProductSearchWithStartingIDAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer)
            ' Forwards with Nothing as userState.
            Me.SupplierReturnDetailProductSearchWithStartingIDAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnDetailProductSearchWithStartingIDAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer, ByVal userState As Object)
            ' Lazily creates the completion delegate for the starting-ID search.
            If (Me.SupplierReturnDetailProductSearchWithStartingIDOperationCompleted Is Nothing) Then
                Me.SupplierReturnDetailProductSearchWithStartingIDOperationCompleted = AddressOf Me.OnSupplierReturnDetailProductSearchWithStartingIDOperationCompleted
            End If
            ' The thirteen-value array must stay in step with the blocking
            ' SupplierReturnDetailProductSearchWithStartingID, because both go out under the same
            ' operation name.
            Me.InvokeAsync("SupplierReturnDetailProductSearchWithStartingID", New Object() {SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID}, Me.SupplierReturnDetailProductSearchWithStartingIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnDetailProductSearchWithStartingIDOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.SupplierReturnDetailProductSearchWithStartingIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierReturnDetailProductSearchWithStartingIDCompleted(Me, New SupplierReturnDetailProductSearchWithStartingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnDetailProductSearchWithSta"& _ 
            "rtingIDWithItems", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnDetailProductSearchWithStartingIDWithItems(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The attribute's operation name is split over two source lines and joined with &,
            ' producing the full name used here. This operation takes the same thirteen values as
            ' the starting-ID search, but its return arrives as base64 text decoded to a Byte
            ' array, not a DataSet.
            Dim results() As Object = Me.Invoke("SupplierReturnDetailProductSearchWithStartingIDWithItems", New Object() {SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID})
            ' Element 0 is cast to Byte(), so callers receive raw bytes and a missing value comes
            ' back as Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer)
            ' Forwards to the overload that takes a user state, passing Nothing for it.
            Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID, Nothing)
        End Sub
        
    End Class
    
End Namespace
