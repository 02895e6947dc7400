' Calls a remote SOAP service for discrepancy resolution and blind stock takes, giving each
' operation the same three-part shape on a partial wsMain that derives from
' SoapHttpClientProtocol. A blocking function packs its arguments into an object array in
' parameter order, hands the array to Invoke under an operation name, and casts the first result
' to a DataSet. An Async pair sends the same array through InvokeAsync with a SendOrPostCallback
' field created on first use. A private completion method then unwraps the
' InvokeCompletedEventArgs and raises the matching Completed event. Every operation sends
' strDealerCode and every one returns a DataSet. Option Strict Off relaxes narrowing and
' late-binding checks for the whole file, though each result cast here is already an explicit
' CType.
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
        ''' Completion callback for the SaveTrackableItemsForDiscrepancy operation. It runs when the
        ''' SOAP exchange finishes, whether it succeeded, failed or was cancelled, and turns the
        ''' library's general arguments into the operation's own event arguments.
        ''' </summary>
        Private Sub OnSaveTrackableItemsForDiscrepancyOperationCompleted(ByVal arg As Object)
            ' SaveTrackableItemsForDiscrepancyCompletedEvent is the hidden backing delegate that
            ' VB creates for the SaveTrackableItemsForDiscrepancyCompleted event. Testing it first
            ' means no event arguments are built when no handler is attached.
            If (Not (Me.SaveTrackableItemsForDiscrepancyCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the Object state of its
                ' callback, so this cast holds for callbacks wired through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. When the
                ' call failed, Error carries the exception instead of a result, so handlers should
                ' check Error before reading any DataSet.
                RaiseEvent SaveTrackableItemsForDiscrepancyCompleted(Me, New SaveTrackableItemsForDiscrepancyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service contract exactly. Literal use
        ''' with Wrapped style sends the three arguments as child elements of one request element,
        ''' each named after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolve", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolve(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. It matches array slots
            ' to this method's parameters by position, so the array must follow the signature. A
            ' SOAP fault or transport error comes out of this line as an exception rather than as
            ' a result.
            Dim results() As Object = Me.Invoke("DiscrepancyResolve", New Object() {dsDiscrepancy, dsInventory, strDealerCode})
            ' The operation's return value is the first element of results. With no ByRef
            ' parameters, results holds nothing else to read.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call with a Nothing user state. Concurrent DiscrepancyResolve calls made this
        ''' way cannot be told apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DiscrepancyResolveAsync(dsDiscrepancy, dsInventory, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the request is queued. The outcome arrives only through
        ''' DiscrepancyResolveCompleted, and userState comes back in that event's arguments so a
        ''' response can be matched to its request.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and reused for every later
            ' DiscrepancyResolve call on this proxy instance.
            If (Me.DiscrepancyResolveOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolveOperationCompleted = AddressOf Me.OnDiscrepancyResolveOperationCompleted
            End If
            ' InvokeAsync posts the completion through the synchronization context captured when
            ' the call starts. When started on a UI thread, the handler therefore runs back on
            ' that thread.
            Me.InvokeAsync("DiscrepancyResolve", New Object() {dsDiscrepancy, dsInventory, strDealerCode}, Me.DiscrepancyResolveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Performs the same translation as the save callback above, for DiscrepancyResolve
        ''' results.
        ''' </summary>
        Private Sub OnDiscrepancyResolveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancyResolveCompleted(Me, New DiscrepancyResolveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends DiscrepancyResolve with detail rows and trackable items. All four DataSets
        ''' travel in one request, so the request grows with the size of each of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveWithTrackableItem", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolveWithTrackableItem(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem,
            ' strDealerCode. Adding or reordering a parameter means changing the signature, this
            ' array and the asynchronous starter below together.
            Dim results() As Object = Me.Invoke("DiscrepancyResolveWithTrackableItem", New Object() {dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes a Nothing user state on to the six-argument overload.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveWithTrackableItemAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DiscrepancyResolveWithTrackableItemAsync(dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own completion delegate and event, separate from plain DiscrepancyResolve, so
        ''' handlers for one operation never receive the other operation's results.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveWithTrackableItemAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolveWithTrackableItemOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolveWithTrackableItemOperationCompleted = AddressOf Me.OnDiscrepancyResolveWithTrackableItemOperationCompleted
            End If
            Me.InvokeAsync("DiscrepancyResolveWithTrackableItem", New Object() {dsDiscrepancy, dsInventory, dsDiscrepancyDtl, dsTrackableItem, strDealerCode}, Me.DiscrepancyResolveWithTrackableItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DiscrepancyResolveWithTrackableItemCompleted with the results of the
        ''' five-argument trackable-item call.
        ''' </summary>
        Private Sub OnDiscrepancyResolveWithTrackableItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolveWithTrackableItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancyResolveWithTrackableItemCompleted(Me, New DiscrepancyResolveWithTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with the &amp; continuation. Joined, it must
        ''' still read as one unbroken name that matches the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveWithTrackableItemComp"& _ 
            "ressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolveWithTrackableItemCompressed(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytTrackableItem() As Byte, ByVal strDealerCode As String) As System.Data.DataSet
            ' bytTrackableItem takes the place of the trackable-item DataSet. The
            ' XmlElementAttribute on its parameter sends it as base64Binary text, so 300 bytes go
            ' out as 400 characters. How the bytes are produced and read back is left to the
            ' caller and the service.
            Dim results() As Object = Me.Invoke("DiscrepancyResolveWithTrackableItemCompressed", New Object() {dsDiscrepancy, dsInventory, dsDiscrepancyDtl, bytTrackableItem, strDealerCode})
            ' The result still comes back as a DataSet, not as bytes.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the compressed variant with no user state.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveWithTrackableItemCompressedAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal bytTrackableItem() As Byte, ByVal strDealerCode As String)
            Me.DiscrepancyResolveWithTrackableItemCompressedAsync(dsDiscrepancy, dsInventory, dsDiscrepancyDtl, bytTrackableItem, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other starters, this returns once the request is queued. The DataSet reaches
        ''' callers only through DiscrepancyResolveWithTrackableItemCompressedCompleted.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveWithTrackableItemCompressedAsync(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal bytTrackableItem() As Byte, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolveWithTrackableItemCompressedOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolveWithTrackableItemCompressedOperationCompleted = AddressOf Me.OnDiscrepancyResolveWithTrackableItemCompressedOperationCompleted
            End If
            Me.InvokeAsync("DiscrepancyResolveWithTrackableItemCompressed", New Object() {dsDiscrepancy, dsInventory, dsDiscrepancyDtl, bytTrackableItem, strDealerCode}, Me.DiscrepancyResolveWithTrackableItemCompressedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the compressed variant, following the same steps as the uncompressed
        ''' one.
        ''' </summary>
        Private Sub OnDiscrepancyResolveWithTrackableItemCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolveWithTrackableItemCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancyResolveWithTrackableItemCompressedCompleted(Me, New DiscrepancyResolveWithTrackableItemCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload shares its VB name with the five-argument
        ''' DiscrepancyResolveWithTrackableItem, so MessageName gives it the separate name
        ''' DiscrepancyResolveWithTrackableItem1. RequestElementName, ResponseElementName and the
        ''' SOAP action put DiscrepancyResolveWithInventoryAudit on the wire, and the return value
        ''' is read from a DiscrepancyResolveWithInventoryAuditResult element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveWithInventoryAudit", RequestElementName:="DiscrepancyResolveWithInventoryAudit", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DiscrepancyResolveWithInventoryAuditResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="DiscrepancyResolveWithTrackableItem1")>  _
        Public Function DiscrepancyResolveWithTrackableItem(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DiscrepancyResolveWithInventoryAuditResult")> System.Data.DataSet
            ' Invoke finds the method by its message name, so this call must pass
            ' DiscrepancyResolveWithTrackableItem1. Passing the VB name would resolve to the
            ' five-argument operation, whose parameter list does not fit these six values. The
            ' extra dsInventoryAudit sits third, between dsInventory and dsDiscrepancyDtl.
            Dim results() As Object = Me.Invoke("DiscrepancyResolveWithTrackableItem1", New Object() {dsDiscrepancy, dsInventory, dsInventoryAudit, dsDiscrepancyDtl, dsTrackableItem, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async members follow the message name, hence the 1 suffix, and have their own
        ''' delegate and event.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveWithTrackableItem1Async(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DiscrepancyResolveWithTrackableItem1Async(dsDiscrepancy, dsInventory, dsInventoryAudit, dsDiscrepancyDtl, dsTrackableItem, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DiscrepancyResolveWithTrackableItem1Async(ByVal dsDiscrepancy As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal dsDiscrepancyDtl As System.Data.DataSet, ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolveWithTrackableItem1OperationCompleted Is Nothing) Then
                Me.DiscrepancyResolveWithTrackableItem1OperationCompleted = AddressOf Me.OnDiscrepancyResolveWithTrackableItem1OperationCompleted
            End If
            ' The operation name passed here is again the message name, matching the blocking
            ' call.
            Me.InvokeAsync("DiscrepancyResolveWithTrackableItem1", New Object() {dsDiscrepancy, dsInventory, dsInventoryAudit, dsDiscrepancyDtl, dsTrackableItem, strDealerCode}, Me.DiscrepancyResolveWithTrackableItem1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DiscrepancyResolveWithTrackableItem1Completed for the inventory-audit variant.
        ''' </summary>
        Private Sub OnDiscrepancyResolveWithTrackableItem1OperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolveWithTrackableItem1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancyResolveWithTrackableItem1Completed(Me, New DiscrepancyResolveWithTrackableItem1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a stock take's list by iStockTakeID for the dealer. Value types such as
        ''' iStockTakeID are always sent, because an Integer cannot be Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeListForBindStockTake", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTakeListForBindStockTake(ByVal iStockTakeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both arguments go in signature order. Because the array is typed Object, swapping
            ' them still compiles, and the mistake would show only at run time.
            Dim results() As Object = Me.Invoke("StockTakeListForBindStockTake", New Object() {iStockTakeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call with a Nothing user state.
        ''' </summary>
        Public Overloads Sub StockTakeListForBindStockTakeAsync(ByVal iStockTakeID As Integer, ByVal strDealerCode As String)
            Me.StockTakeListForBindStockTakeAsync(iStockTakeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates its own completion delegate on first use, apart from the other operations'
        ''' delegates.
        ''' </summary>
        Public Overloads Sub StockTakeListForBindStockTakeAsync(ByVal iStockTakeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTakeListForBindStockTakeOperationCompleted Is Nothing) Then
                Me.StockTakeListForBindStockTakeOperationCompleted = AddressOf Me.OnStockTakeListForBindStockTakeOperationCompleted
            End If
            Me.InvokeAsync("StockTakeListForBindStockTake", New Object() {iStockTakeID, strDealerCode}, Me.StockTakeListForBindStockTakeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises StockTakeListForBindStockTakeCompleted with the fetched list or the error.
        ''' </summary>
        Private Sub OnStockTakeListForBindStockTakeOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTakeListForBindStockTakeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTakeListForBindStockTakeCompleted(Me, New StockTakeListForBindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet serialization writes a diffgram, so the row states and original values in
        ''' dsChanges travel with the rows. The service's reply is a separate DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveBlindStockTake", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveBlindStockTake(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The returned DataSet is a new object read from the response. dsChanges is not
            ' updated in place, so callers must work from the result to see what the service
            ' saved.
            Dim results() As Object = Me.Invoke("SaveBlindStockTake", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the save with no user state.
        ''' </summary>
        Public Overloads Sub SaveBlindStockTakeAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveBlindStockTakeAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The save outcome, including any error, reaches callers only through
        ''' SaveBlindStockTakeCompleted.
        ''' </summary>
        Public Overloads Sub SaveBlindStockTakeAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveBlindStockTakeOperationCompleted Is Nothing) Then
                Me.SaveBlindStockTakeOperationCompleted = AddressOf Me.OnSaveBlindStockTakeOperationCompleted
            End If
            Me.InvokeAsync("SaveBlindStockTake", New Object() {dsChanges, strDealerCode}, Me.SaveBlindStockTakeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaveBlindStockTakeCompleted once the save request finishes.
        ''' </summary>
        Private Sub OnSaveBlindStockTakeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveBlindStockTakeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveBlindStockTakeCompleted(Me, New SaveBlindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches by site, date range, status and a pending flag. EndSate is sent under that
        ''' exact parameter name, so renaming the parameter would change the XML element name the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BlindStockTakeSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BlindStockTakeSearch(ByVal iSiteID As Integer, ByVal StartDate As Date, ByVal EndSate As Date, ByVal iStockTakeStatusID As Integer, ByVal pendingTag As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Dates are serialized as XML dateTime values. The two dates fill the second and third
            ' slots, and swapping them in the array would send the start as the end with no
            ' compile-time error.
            Dim results() As Object = Me.Invoke("BlindStockTakeSearch", New Object() {iSiteID, StartDate, EndSate, iStockTakeStatusID, pendingTag, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the search with a Nothing user state.
        ''' </summary>
        Public Overloads Sub BlindStockTakeSearchAsync(ByVal iSiteID As Integer, ByVal StartDate As Date, ByVal EndSate As Date, ByVal iStockTakeStatusID As Integer, ByVal pendingTag As Boolean, ByVal strDealerCode As String)
            Me.BlindStockTakeSearchAsync(iSiteID, StartDate, EndSate, iStockTakeStatusID, pendingTag, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the search with a caller-supplied user state that comes back in the completion
        ''' arguments, so overlapping searches can be told apart.
        ''' </summary>
        Public Overloads Sub BlindStockTakeSearchAsync(ByVal iSiteID As Integer, ByVal StartDate As Date, ByVal EndSate As Date, ByVal iStockTakeStatusID As Integer, ByVal pendingTag As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BlindStockTakeSearchOperationCompleted Is Nothing) Then
                Me.BlindStockTakeSearchOperationCompleted = AddressOf Me.OnBlindStockTakeSearchOperationCompleted
            End If
            Me.InvokeAsync("BlindStockTakeSearch", New Object() {iSiteID, StartDate, EndSate, iStockTakeStatusID, pendingTag, strDealerCode}, Me.BlindStockTakeSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises BlindStockTakeSearchCompleted with the search results.
        ''' </summary>
        Private Sub OnBlindStockTakeSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.BlindStockTakeSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BlindStockTakeSearchCompleted(Me, New BlindStockTakeSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Marks a stock take complete for iLogedInEployeeID. Both IDs are Integers, so keeping the
        ''' stock take ID first and the employee ID second depends only on the array order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompleteBlindStockTake", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompleteBlindStockTake(ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A SOAP fault raised by the service comes out of Invoke as a SoapException rather
            ' than as a returned DataSet.
            Dim results() As Object = Me.Invoke("CompleteBlindStockTake", New Object() {iStockTakeID, iLogedInEployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the completion call with no user state.
        ''' </summary>
        Public Overloads Sub CompleteBlindStockTakeAsync(ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String)
            Me.CompleteBlindStockTakeAsync(iStockTakeID, iLogedInEployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion results reach callers only through CompleteBlindStockTakeCompleted.
        ''' </summary>
        Public Overloads Sub CompleteBlindStockTakeAsync(ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompleteBlindStockTakeOperationCompleted Is Nothing) Then
                Me.CompleteBlindStockTakeOperationCompleted = AddressOf Me.OnCompleteBlindStockTakeOperationCompleted
            End If
            Me.InvokeAsync("CompleteBlindStockTake", New Object() {iStockTakeID, iLogedInEployeeID, strDealerCode}, Me.CompleteBlindStockTakeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CompleteBlindStockTakeCompleted when the request finishes.
        ''' </summary>
        Private Sub OnCompleteBlindStockTakeOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompleteBlindStockTakeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompleteBlindStockTakeCompleted(Me, New CompleteBlindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sNontackableDetailIDs and sTrackableItemIDs are plain strings passed on unchanged. Their
        ''' list format is whatever the caller and the service agree on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GenerateDiscrepancies", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateDiscrepancies(ByVal sNontackableDetailIDs As String, ByVal sTrackableItemIDs As String, ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five values in signature order: the two strings first, then the stock take ID, the
            ' employee ID and the dealer code.
            Dim results() As Object = Me.Invoke("GenerateDiscrepancies", New Object() {sNontackableDetailIDs, sTrackableItemIDs, iStockTakeID, iLogedInEployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts discrepancy generation with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GenerateDiscrepanciesAsync(ByVal sNontackableDetailIDs As String, ByVal sTrackableItemIDs As String, ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String)
            Me.GenerateDiscrepanciesAsync(sNontackableDetailIDs, sTrackableItemIDs, iStockTakeID, iLogedInEployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the generated discrepancies arrive through
        ''' GenerateDiscrepanciesCompleted.
        ''' </summary>
        Public Overloads Sub GenerateDiscrepanciesAsync(ByVal sNontackableDetailIDs As String, ByVal sTrackableItemIDs As String, ByVal iStockTakeID As Integer, ByVal iLogedInEployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GenerateDiscrepanciesOperationCompleted Is Nothing) Then
                Me.GenerateDiscrepanciesOperationCompleted = AddressOf Me.OnGenerateDiscrepanciesOperationCompleted
            End If
            Me.InvokeAsync("GenerateDiscrepancies", New Object() {sNontackableDetailIDs, sTrackableItemIDs, iStockTakeID, iLogedInEployeeID, strDealerCode}, Me.GenerateDiscrepanciesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GenerateDiscrepanciesCompleted with the generated discrepancies or the error.
        ''' </summary>
        Private Sub OnGenerateDiscrepanciesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateDiscrepanciesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateDiscrepanciesCompleted(Me, New GenerateDiscrepanciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one scanned code, given as a single string in sProductCodeBarCodeTrackableNo,
        ''' against the chosen departments, item status, site, location and container. Seven values
        ''' are sent in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetScanedItemForBlindStockTake", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScanedItemForBlindStockTake(ByVal sProductCodeBarCodeTrackableNo As String, ByVal sSelectedDepartments As String, ByVal iItemStatus As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iSiteID, iLocationID and iContainerID sit next to each other as Integers.
            ' Transposing two of them still compiles and sends, so their order here has to be
            ' checked against the signature by eye.
            Dim results() As Object = Me.Invoke("GetScanedItemForBlindStockTake", New Object() {sProductCodeBarCodeTrackableNo, sSelectedDepartments, iItemStatus, iSiteID, iLocationID, iContainerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the lookup with no user state.
        ''' </summary>
        Public Overloads Sub GetScanedItemForBlindStockTakeAsync(ByVal sProductCodeBarCodeTrackableNo As String, ByVal sSelectedDepartments As String, ByVal iItemStatus As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String)
            Me.GetScanedItemForBlindStockTakeAsync(sProductCodeBarCodeTrackableNo, sSelectedDepartments, iItemStatus, iSiteID, iLocationID, iContainerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each scan lookup can carry its own userState, so a handler can match overlapping scans
        ''' to the right result.
        ''' </summary>
        Public Overloads Sub GetScanedItemForBlindStockTakeAsync(ByVal sProductCodeBarCodeTrackableNo As String, ByVal sSelectedDepartments As String, ByVal iItemStatus As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetScanedItemForBlindStockTakeOperationCompleted Is Nothing) Then
                Me.GetScanedItemForBlindStockTakeOperationCompleted = AddressOf Me.OnGetScanedItemForBlindStockTakeOperationCompleted
            End If
            Me.InvokeAsync("GetScanedItemForBlindStockTake", New Object() {sProductCodeBarCodeTrackableNo, sSelectedDepartments, iItemStatus, iSiteID, iLocationID, iContainerID, strDealerCode}, Me.GetScanedItemForBlindStockTakeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetScanedItemForBlindStockTakeCompleted with the scanned-item DataSet or the
        ''' error.
        ''' </summary>
        Private Sub OnGetScanedItemForBlindStockTakeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetScanedItemForBlindStockTakeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetScanedItemForBlindStockTakeCompleted(Me, New GetScanedItemForBlindStockTakeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
