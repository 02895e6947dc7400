' Provides blocking and event-based asynchronous SOAP calls to a remote service, covering despatch
' printing, despatch, batch and connection lists, system settings and customer mandatory fields;
' each call passes a dealer code and returns a DataSet. Every operation follows one path. The
' blocking function packs its arguments into an object array in declared order, hands it to the
' base class Invoke, and casts slot zero of the reply. The asynchronous pair forwards to a
' userState overload, which stores a callback delegate once and calls InvokeAsync. A private
' completion handler then wraps the base-class result in typed event args and raises the matching
' event.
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
        ''' Invoke blocks the calling thread until the reply arrives, and it throws if the service
        ''' returns a SOAP fault or the transport fails. The base class finds this operation's SOAP
        ''' metadata by the name string passed to Invoke, so that string must stay identical to this
        ''' function's name. The object array must list the arguments in the same order as the
        ''' parameters, because they are paired with the parameter metadata by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPrintSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchPrintSelect(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("DespatchPrintSelect", New Object() {DespatchID, TypeOfDespatch, strDealerCode})
            ' Slot zero of the reply array holds the return value. CType gives Nothing when the
            ' service returns no DataSet, and it throws InvalidCastException if the slot holds
            ' some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The base class tracks outstanding asynchronous calls
        ''' by userState, so starting a second call through this overload before the first completes
        ''' is rejected.
        ''' </summary>
        Public Overloads Sub DespatchPrintSelectAsync(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchPrintSelectAsync(DespatchID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchPrintSelectAsync(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused by every later call on this
            ' instance. Each pending call therefore completes through the same handler, and no
            ' per-call delegate is allocated.
            If (Me.DespatchPrintSelectOperationCompleted Is Nothing) Then
                Me.DespatchPrintSelectOperationCompleted = AddressOf Me.OnDespatchPrintSelectOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted through the
            ' synchronization context that was current when this line ran, so a call started on a
            ' UI thread reports back on that thread.
            Me.InvokeAsync("DespatchPrintSelect", New Object() {DespatchID, TypeOfDespatch, strDealerCode}, Me.DespatchPrintSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchPrintSelectOperationCompleted(ByVal arg As Object)
            ' The event's implicit backing field is Nothing when no handler is attached. In that
            ' case the result, including any error or cancellation, is silently discarded.
            If (Not (Me.DespatchPrintSelectCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs to this callback, so the
                ' cast only fails if the callback is wired to some other source.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over unchanged, together with Error, Cancelled
                ' and the caller's userState. When Error is set, Results carries no usable
                ' DataSet, so handlers must check Error before reading the result.
                RaiseEvent DespatchPrintSelectCompleted(Me, New DespatchPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only a despatch ID and the dealer code. The reply is read from slot zero in the
        ''' same way as the other list operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchedTrackableNumbersList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchedTrackableNumbersList(ByVal DespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array holds two items in parameter order; adding a parameter to the signature
            ' without adding it here would shift the values the service receives.
            Dim results() As Object = Me.Invoke("DespatchedTrackableNumbersList", New Object() {DespatchID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Uses the same Nothing userState rule as the other short overloads: a second overlapping
        ''' call through this form is refused by the base class.
        ''' </summary>
        Public Overloads Sub DespatchedTrackableNumbersListAsync(ByVal DespatchID As Integer, ByVal strDealerCode As String)
            Me.DespatchedTrackableNumbersListAsync(DespatchID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchedTrackableNumbersListAsync(ByVal DespatchID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate set up lazily as in the other operations; each operation keeps its own
            ' field, so completions of different operations never cross handlers.
            If (Me.DespatchedTrackableNumbersListOperationCompleted Is Nothing) Then
                Me.DespatchedTrackableNumbersListOperationCompleted = AddressOf Me.OnDespatchedTrackableNumbersListOperationCompleted
            End If
            Me.InvokeAsync("DespatchedTrackableNumbersList", New Object() {DespatchID, strDealerCode}, Me.DespatchedTrackableNumbersListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync and raises nothing when no handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnDespatchedTrackableNumbersListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchedTrackableNumbersListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchedTrackableNumbersListCompleted(Me, New DespatchedTrackableNumbersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a product ID and a site ID rather than a despatch ID. Otherwise the request and
        ''' reply shape matches the other list calls: three arguments go out and one DataSet comes
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchedBatchList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchedBatchList(ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The product ID must come first and the site ID second; both are Integer, so swapping
            ' them compiles but sends the wrong values.
            Dim results() As Object = Me.Invoke("DespatchedBatchList", New Object() {ProductID, SiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DespatchedBatchListAsync(ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.DespatchedBatchListAsync(ProductID, SiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchedBatchListAsync(ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchedBatchListOperationCompleted Is Nothing) Then
                Me.DespatchedBatchListOperationCompleted = AddressOf Me.OnDespatchedBatchListOperationCompleted
            End If
            ' The arguments are sent in the same order as in the blocking call, so both paths
            ' reach the service identically.
            Me.InvokeAsync("DespatchedBatchList", New Object() {ProductID, SiteID, strDealerCode}, Me.DespatchedBatchListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchedBatchListOperationCompleted(ByVal arg As Object)
            ' Silently drops the reply when no one listens to the event.
            If (Not (Me.DespatchedBatchListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchedBatchListCompleted(Me, New DespatchedBatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only this operation carries a SOAP header. Its value is read at call time from the
        ''' member named cCalritroAuthenticationValue, so renaming that member breaks the attribute
        ''' without a compile error. The other operations in this class send no header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPrintLoadData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function DespatchPrintLoadData(ByVal bPrintInvoice As Boolean, ByVal bPrintDespatch As Boolean, ByVal bPrintCashBack As Boolean, ByVal bPrintTermsAndConditions As Boolean, ByVal bPrintLable As Boolean, ByVal bPrintConnectionList As Boolean, ByVal bPrintConnection As Boolean, ByVal InvoiceID As Integer, ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal DeliveryMethodID As Integer, ByVal CustomerID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal bExportSerials As Boolean) As System.Data.DataSet
            ' The fifteen values go out in declared order. Seven leading Booleans are followed by
            ' six Integers, the dealer code and a final Boolean, so reordering parameters of the
            ' same type compiles but sends wrong flags or IDs.
            Dim results() As Object = Me.Invoke("DespatchPrintLoadData", New Object() {bPrintInvoice, bPrintDespatch, bPrintCashBack, bPrintTermsAndConditions, bPrintLable, bPrintConnectionList, bPrintConnection, InvoiceID, DespatchID, SaleOrderID, DeliveryMethodID, CustomerID, WorkStationID, strDealerCode, bExportSerials})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all fifteen values plus Nothing as userState. Overlapping calls through this
        ''' form are refused, as with the other short overloads.
        ''' </summary>
        Public Overloads Sub DespatchPrintLoadDataAsync(ByVal bPrintInvoice As Boolean, ByVal bPrintDespatch As Boolean, ByVal bPrintCashBack As Boolean, ByVal bPrintTermsAndConditions As Boolean, ByVal bPrintLable As Boolean, ByVal bPrintConnectionList As Boolean, ByVal bPrintConnection As Boolean, ByVal InvoiceID As Integer, ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal DeliveryMethodID As Integer, ByVal CustomerID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal bExportSerials As Boolean)
            Me.DespatchPrintLoadDataAsync(bPrintInvoice, bPrintDespatch, bPrintCashBack, bPrintTermsAndConditions, bPrintLable, bPrintConnectionList, bPrintConnection, InvoiceID, DespatchID, SaleOrderID, DeliveryMethodID, CustomerID, WorkStationID, strDealerCode, bExportSerials, Nothing)
        End Sub
        
        ''' <summary>
        ''' The header attribute is attached to the blocking function, but InvokeAsync looks up the
        ''' metadata by the same name. The asynchronous call therefore sends the same header, read
        ''' from the header member at the moment InvokeAsync runs.
        ''' </summary>
        Public Overloads Sub DespatchPrintLoadDataAsync(ByVal bPrintInvoice As Boolean, ByVal bPrintDespatch As Boolean, ByVal bPrintCashBack As Boolean, ByVal bPrintTermsAndConditions As Boolean, ByVal bPrintLable As Boolean, ByVal bPrintConnectionList As Boolean, ByVal bPrintConnection As Boolean, ByVal InvoiceID As Integer, ByVal DespatchID As Integer, ByVal SaleOrderID As Integer, ByVal DeliveryMethodID As Integer, ByVal CustomerID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal bExportSerials As Boolean, ByVal userState As Object)
            If (Me.DespatchPrintLoadDataOperationCompleted Is Nothing) Then
                Me.DespatchPrintLoadDataOperationCompleted = AddressOf Me.OnDespatchPrintLoadDataOperationCompleted
            End If
            ' Any change to the header value after this line does not affect the request already
            ' started.
            Me.InvokeAsync("DespatchPrintLoadData", New Object() {bPrintInvoice, bPrintDespatch, bPrintCashBack, bPrintTermsAndConditions, bPrintLable, bPrintConnectionList, bPrintConnection, InvoiceID, DespatchID, SaleOrderID, DeliveryMethodID, CustomerID, WorkStationID, strDealerCode, bExportSerials}, Me.DespatchPrintLoadDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchPrintLoadDataOperationCompleted(ByVal arg As Object)
            ' Same discard-on-no-handler rule as the other completion handlers. Faults raised by
            ' the service arrive here only through Error, never as a thrown exception.
            If (Not (Me.DespatchPrintLoadDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchPrintLoadDataCompleted(Me, New DespatchPrintLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up despatches by sale order ID and despatch type, in contrast to
        ''' DespatchPrintSelect, which takes a despatch ID with the same three-argument shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchListBySaleOrderID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchListBySaleOrderID(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is sale order ID, then type, then dealer code, matching the parameter
            ' order the base class reads from the metadata.
            Dim results() As Object = Me.Invoke("DespatchListBySaleOrderID", New Object() {SaleOrderID, TypeOfDespatch, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DespatchListBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchListBySaleOrderIDAsync(SaleOrderID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchListBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is stored once per instance and reused.
            If (Me.DespatchListBySaleOrderIDOperationCompleted Is Nothing) Then
                Me.DespatchListBySaleOrderIDOperationCompleted = AddressOf Me.OnDespatchListBySaleOrderIDOperationCompleted
            End If
            Me.InvokeAsync("DespatchListBySaleOrderID", New Object() {SaleOrderID, TypeOfDespatch, strDealerCode}, Me.DespatchListBySaleOrderIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchListBySaleOrderIDOperationCompleted(ByVal arg As Object)
            ' No event is raised when the event has no subscribers.
            If (Not (Me.DespatchListBySaleOrderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchListBySaleOrderIDCompleted(Me, New DespatchListBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines only by concatenation with a line
        ''' continuation. The joined text must still equal the full action name, so an edit that
        ''' drops or adds a character at the join breaks the call at run time, not at compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchListBySaleOrderIDLockSaleOrderForD"& _ 
            "espatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchListBySaleOrderIDLockSaleOrderForDespatch(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByRef Description As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Description is sent as an input value like the others, even though it is also a
            ' ByRef parameter.
            Dim results() As Object = Me.Invoke("DespatchListBySaleOrderIDLockSaleOrderForDespatch", New Object() {SaleOrderID, TypeOfDespatch, EmployeeID, IsLockOrReleale, Description, strDealerCode})
            ' Because Description is ByRef, the reply carries its updated value in slot one, after
            ' the return value in slot zero. Writing it back here is what makes the caller's
            ' variable change. If the service sends no value, CType turns Nothing into Nothing, so
            ' the caller's string is cleared.
            Description = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' In the asynchronous form Description is ByVal, so the caller's variable never changes.
        ''' The updated text travels only inside the Results array handed to the completion event
        ''' args.
        ''' </summary>
        Public Overloads Sub DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String)
            Me.DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(SaleOrderID, TypeOfDespatch, EmployeeID, IsLockOrReleale, Description, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchListBySaleOrderIDLockSaleOrderForDespatchAsync(ByVal SaleOrderID As Integer, ByVal TypeOfDespatch As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set lazily, as in the other operations.
            If (Me.DespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted Is Nothing) Then
                Me.DespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted = AddressOf Me.OnDespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted
            End If
            ' The six values go out in the same order as in the blocking call, including the
            ' Description sent as input.
            Me.InvokeAsync("DespatchListBySaleOrderIDLockSaleOrderForDespatch", New Object() {SaleOrderID, TypeOfDespatch, EmployeeID, IsLockOrReleale, Description, strDealerCode}, Me.DespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchListBySaleOrderIDLockSaleOrderForDespatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchListBySaleOrderIDLockSaleOrderForDespatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array passed on holds both the DataSet and the updated Description,
                ' in the same slots the blocking call reads.
                RaiseEvent DespatchListBySaleOrderIDLockSaleOrderForDespatchCompleted(Me, New DespatchListBySaleOrderIDLockSaleOrderForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument shape as DespatchPrintSelect (despatch ID, type, dealer code) but a
        ''' different action name, so the two cannot be merged without changing which operation the
        ''' service runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchConnectionList(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The arguments are listed in the same order as the parameters, as Invoke requires.
            Dim results() As Object = Me.Invoke("DespatchConnectionList", New Object() {DespatchID, TypeOfDespatch, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DespatchConnectionListAsync(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String)
            Me.DespatchConnectionListAsync(DespatchID, TypeOfDespatch, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchConnectionListAsync(ByVal DespatchID As Integer, ByVal TypeOfDespatch As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is stored on first use and reused afterwards.
            If (Me.DespatchConnectionListOperationCompleted Is Nothing) Then
                Me.DespatchConnectionListOperationCompleted = AddressOf Me.OnDespatchConnectionListOperationCompleted
            End If
            Me.InvokeAsync("DespatchConnectionList", New Object() {DespatchID, TypeOfDespatch, strDealerCode}, Me.DespatchConnectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchConnectionListOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed, the reply and any error are lost.
            If (Not (Me.DespatchConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchConnectionListCompleted(Me, New DespatchConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only a sale order ID and the dealer code; there is no despatch type parameter,
        ''' unlike DespatchListBySaleOrderID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchConnectionListBySaleOrderID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchConnectionListBySaleOrderID(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A two-item array in declared order.
            Dim results() As Object = Me.Invoke("DespatchConnectionListBySaleOrderID", New Object() {SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so overlapping calls through this form are refused.
        ''' </summary>
        Public Overloads Sub DespatchConnectionListBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.DespatchConnectionListBySaleOrderIDAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchConnectionListBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per instance.
            If (Me.DespatchConnectionListBySaleOrderIDOperationCompleted Is Nothing) Then
                Me.DespatchConnectionListBySaleOrderIDOperationCompleted = AddressOf Me.OnDespatchConnectionListBySaleOrderIDOperationCompleted
            End If
            Me.InvokeAsync("DespatchConnectionListBySaleOrderID", New Object() {SaleOrderID, strDealerCode}, Me.DespatchConnectionListBySaleOrderIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchConnectionListBySaleOrderIDOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.DespatchConnectionListBySaleOrderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchConnectionListBySaleOrderIDCompleted(Me, New DespatchConnectionListBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads settings for one setting ID and returns whatever tables the service puts in the
        ''' DataSet. This client does no filtering or validation of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SystemSettingList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemSettingList(ByVal SystemSettingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A setting ID of zero or less is passed through unchanged; how it is treated is
            ' decided by the service, not here.
            Dim results() As Object = Me.Invoke("SystemSettingList", New Object() {SystemSettingID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SystemSettingListAsync(ByVal SystemSettingID As Integer, ByVal strDealerCode As String)
            Me.SystemSettingListAsync(SystemSettingID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SystemSettingListAsync(ByVal SystemSettingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set up lazily.
            If (Me.SystemSettingListOperationCompleted Is Nothing) Then
                Me.SystemSettingListOperationCompleted = AddressOf Me.OnSystemSettingListOperationCompleted
            End If
            Me.InvokeAsync("SystemSettingList", New Object() {SystemSettingID, strDealerCode}, Me.SystemSettingListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSystemSettingListOperationCompleted(ByVal arg As Object)
            ' No handler means a silent discard.
            If (Not (Me.SystemSettingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SystemSettingListCompleted(Me, New SystemSettingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as SystemSettingList but a separate action, so the service can return a
        ''' different set of tables for the same ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SystemSettingListWithEmployeeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemSettingListWithEmployeeList(ByVal SystemSettingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments in declared order: setting ID, then dealer code.
            Dim results() As Object = Me.Invoke("SystemSettingListWithEmployeeList", New Object() {SystemSettingID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SystemSettingListWithEmployeeListAsync(ByVal SystemSettingID As Integer, ByVal strDealerCode As String)
            Me.SystemSettingListWithEmployeeListAsync(SystemSettingID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SystemSettingListWithEmployeeListAsync(ByVal SystemSettingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is stored once and reused.
            If (Me.SystemSettingListWithEmployeeListOperationCompleted Is Nothing) Then
                Me.SystemSettingListWithEmployeeListOperationCompleted = AddressOf Me.OnSystemSettingListWithEmployeeListOperationCompleted
            End If
            Me.InvokeAsync("SystemSettingListWithEmployeeList", New Object() {SystemSettingID, strDealerCode}, Me.SystemSettingListWithEmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSystemSettingListWithEmployeeListOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when it has no subscribers.
            If (Not (Me.SystemSettingListWithEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SystemSettingListWithEmployeeListCompleted(Me, New SystemSettingListWithEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet to the service. The whole DataSet passed in is serialized into the
        ''' request, so limiting it to changed rows is left to the caller. The DataSet that comes
        ''' back is a new object built from the reply, not the one sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SystemSettingUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemSettingUpdate(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' DSChanges is serialized when Invoke runs. Modifying it on another thread during the
            ' call can change what is sent.
            Dim results() As Object = Me.Invoke("SystemSettingUpdate", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState. The DataSet is serialized later, on the asynchronous
        ''' request, so the caller should not modify it until the completed event fires.
        ''' </summary>
        Public Overloads Sub SystemSettingUpdateAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SystemSettingUpdateAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SystemSettingUpdateAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once per instance.
            If (Me.SystemSettingUpdateOperationCompleted Is Nothing) Then
                Me.SystemSettingUpdateOperationCompleted = AddressOf Me.OnSystemSettingUpdateOperationCompleted
            End If
            Me.InvokeAsync("SystemSettingUpdate", New Object() {DSChanges, strDealerCode}, Me.SystemSettingUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSystemSettingUpdateOperationCompleted(ByVal arg As Object)
            ' An update error is reported only through Error in the event args. With no handler
            ' attached, a failed update goes unnoticed by the caller.
            If (Not (Me.SystemSettingUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SystemSettingUpdateCompleted(Me, New SystemSettingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads mandatory-field data for one ID together with the dealer code, returning the
        ''' DataSet from slot zero of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerMandatoryFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerMandatoryFieldList(ByVal CustomerMandatoryFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two arguments are sent in declared order under an action name that must match
            ' this function's name.
            Dim results() As Object = Me.Invoke("CustomerMandatoryFieldList", New Object() {CustomerMandatoryFieldID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerMandatoryFieldListAsync(ByVal CustomerMandatoryFieldID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState. As with the other short overloads, a second call
            ' started before the first completes is refused by the base class.
            Me.CustomerMandatoryFieldListAsync(CustomerMandatoryFieldID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
