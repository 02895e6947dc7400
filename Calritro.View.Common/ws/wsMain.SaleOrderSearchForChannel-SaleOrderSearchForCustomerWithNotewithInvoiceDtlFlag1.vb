' Client proxy calls for seven remote SOAP search operations, each sent with IDs, a date range,
' codes and flags and answered with a DataSet. Every operation follows one pattern: a blocking
' Function passes its arguments to the inherited Invoke and casts the first result, and a pair of
' Async overloads start the same call through InvokeAsync and later report the outcome through a
' Completed event. The Async path relies on per-operation callback fields that are created on
' first use and then reused. Where two Functions share a .NET name, the second is kept apart by a
' MessageName ending in 1.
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
        ''' Cached delegate that InvokeAsync calls when a channel search finishes. It stays Nothing
        ''' until the first async channel search creates it, and every later call on this proxy
        ''' reuses the same delegate.
        ''' </summary>
        Private SaleOrderSearchForChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for message SaleOrderSearchForCustomerWithNote, the twelve-argument
        ''' customer search that includes bAllTypes. Like the other fields here, it is created
        ''' lazily by its Async overload.
        ''' </summary>
        Private SaleOrderSearchForCustomerWithNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for message SaleOrderSearchForCustomerWithNotes, the
        ''' thirteen-argument search that has both bAllTypes and bShowAll.
        ''' </summary>
        Private SaleOrderSearchForCustomerWithNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for message SaleOrderSearchForCustomerWithNote1, the eleven-argument
        ''' overload without bAllTypes.
        ''' </summary>
        Private SaleOrderSearchForCustomerWithNote1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for message SaleOrderSearchForCustomerWithNotes1, the
        ''' thirteen-argument overload that carries bSaleSearchCall in place of bAllTypes.
        ''' </summary>
        Private SaleOrderSearchForCustomerWithNotes1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for message SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag,
        ''' whose seventeen arguments include bSaleSearchCall but not bAllTypes.
        ''' </summary>
        Private SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for message SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1,
        ''' the seventeen-argument variant with bAllTypes and no bSaleSearchCall. It is assigned the
        ''' first time its long Async overload runs.
        ''' </summary>
        Private SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannel", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannel( _
                    ByVal sSaleOrderRef As String,  _
                    ByVal sInvoiceRef As String,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iOrderStatusID As Integer,  _
                    ByVal dtStartDate As Date,  _
                    ByVal dtEndDate As Date,  _
                    ByVal sProductCode As String,  _
                    ByVal sPostCode As String,  _
                    ByVal sCustomerName As String,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal Mobile As String,  _
                    ByVal ChannelID As Integer,  _
                    ByVal CustomerCode As String,  _
                    ByVal CustomerOrderReferenece As String,  _
                    ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the operation by this string, so the string must equal the method's
            ' message name. It serializes the array by position against this Function's parameter
            ' list. Swapping two entries of the same type, such as sSaleOrderRef and sInvoiceRef,
            ' would still compile but would send each value under the other's element. The call
            ' blocks until the response arrives, and it throws if the service returns a SOAP fault
            ' or the transport fails.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannel", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode})
            ' With no ByRef parameters, the returned array holds only the return value, so index 0
            ' is the DataSet. If the service sends none, results(0) is Nothing and CType returns
            ' Nothing without throwing, so callers must check before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelAsync( _
                    ByVal sSaleOrderRef As String,  _
                    ByVal sInvoiceRef As String,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iOrderStatusID As Integer,  _
                    ByVal dtStartDate As Date,  _
                    ByVal dtEndDate As Date,  _
                    ByVal sProductCode As String,  _
                    ByVal sPostCode As String,  _
                    ByVal sCustomerName As String,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal Mobile As String,  _
                    ByVal ChannelID As Integer,  _
                    ByVal CustomerCode As String,  _
                    ByVal CustomerOrderReferenece As String,  _
                    ByVal strDealerCode As String)
            ' Passes Nothing as userState. The proxy tracks its pending async calls by user state,
            ' so starting another call with a Nothing state on the same proxy while one is still
            ' pending raises InvalidOperationException. Use the userState overload with distinct
            ' objects to run concurrent searches.
            Me.SaleOrderSearchForChannelAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForChannelAsync( _
                    ByVal sSaleOrderRef As String,  _
                    ByVal sInvoiceRef As String,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iOrderStatusID As Integer,  _
                    ByVal dtStartDate As Date,  _
                    ByVal dtEndDate As Date,  _
                    ByVal sProductCode As String,  _
                    ByVal sPostCode As String,  _
                    ByVal sCustomerName As String,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal Mobile As String,  _
                    ByVal ChannelID As Integer,  _
                    ByVal CustomerCode As String,  _
                    ByVal CustomerOrderReferenece As String,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' Builds the delegate only once per proxy instance and keeps it in the field, so
            ' repeated async calls share one callback instead of allocating a new one each time.
            If (Me.SaleOrderSearchForChannelOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, which is how a finished call is
                ' routed back to this proxy's event.
                Me.SaleOrderSearchForChannelOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelOperationCompleted
            End If
            ' InvokeAsync returns at once and runs the request in the background. The callback is
            ' posted through the synchronization context captured when the call starts, so a call
            ' started on a UI thread gets its Completed event on that thread. The same userState
            ' is the key that CancelAsync takes to cancel this call.
            Me.InvokeAsync("SaleOrderSearchForChannel", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode}, Me.SaleOrderSearchForChannelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background call ends, whether it succeeded, failed or was cancelled; arg
        ''' carries that outcome as an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field, which VB exposes as the event name with Event
            ' appended. No arguments are built when nobody has subscribed, so a finished call with
            ' no handler is dropped, along with any error it carried.
            If (Not (Me.SaleOrderSearchForChannelCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for calls started by the overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown here. A fault or network failure travels in
                ' invokeArgs.Error, a cancellation in Cancelled, and Results holds the raw result
                ' array whose first item is the DataSet. Handlers must check Error and Cancelled
                ' before reading the result.
                RaiseEvent SaleOrderSearchForChannelCompleted(Me, New SaleOrderSearchForChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerRetailWithNot"& _ 
            "e", RequestElementName:="SaleOrderSearchForCustomerRetailWithNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForCustomerRetailWithNoteResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForCustomerWithNote( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerRetailWithNoteResult")> System.Data.DataSet
            ' The .NET name is SaleOrderSearchForCustomerWithNote, but the attribute above sends
            ' SOAP action and wrapper element SaleOrderSearchForCustomerRetailWithNote; the string
            ' here is the local message name, not the wire name. Example: a call that supplies
            ' bAllTypes (twelve arguments) lands here and reaches the Retail operation. The same
            ' call without bAllTypes (eleven arguments) resolves to the overload with message
            ' SaleOrderSearchForCustomerWithNote1, which reaches the service's
            ' SaleOrderSearchForCustomerWithNote action.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomerWithNote", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, strDealerCode})
            ' The DataSet is read from the element SaleOrderSearchForCustomerRetailWithNoteResult,
            ' as named on the return type, and comes back as Nothing if the service sent no
            ' result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNoteAsync( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal strDealerCode As String)
            ' Short form with a Nothing user state. It shares the one-pending-Nothing-call limit
            ' that applies to every short Async overload on this proxy.
            Me.SaleOrderSearchForCustomerWithNoteAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNoteAsync( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' Lazily creates this operation's own completion delegate. Each operation keeps a
            ' separate field so that completions reach the matching handler and event.
            If (Me.SaleOrderSearchForCustomerWithNoteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomerWithNoteOperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerWithNoteOperationCompleted
            End If
            ' InvokeAsync takes the SOAP action, element names and parameter layout from the
            ' synchronous Function registered under this message name. Here that is the Retail
            ' action, and renaming or removing that Function would break this call. The array
            ' order mirrors that Function's twelve parameters.
            Me.InvokeAsync("SaleOrderSearchForCustomerWithNote", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, strDealerCode}, Me.SaleOrderSearchForCustomerWithNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Retail note search. It turns the framework's generic
        ''' completion arguments into this operation's typed event arguments.
        ''' </summary>
        Private Sub OnSaleOrderSearchForCustomerWithNoteOperationCompleted(ByVal arg As Object)
            ' With no subscriber to SaleOrderSearchForCustomerWithNoteCompleted, nothing is raised
            ' and the outcome, including any error, is discarded.
            If (Not (Me.SaleOrderSearchForCustomerWithNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a handler can
                ' match this completion to its request by the userState it supplied.
                RaiseEvent SaleOrderSearchForCustomerWithNoteCompleted(Me, New SaleOrderSearchForCustomerWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerRetailWithNot"& _ 
            "es", RequestElementName:="SaleOrderSearchForCustomerRetailWithNotes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForCustomerRetailWithNotesResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForCustomerWithNotes( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerRetailWithNotesResult")> System.Data.DataSet
            ' Message SaleOrderSearchForCustomerWithNotes maps, through the attribute above, to
            ' the service's SaleOrderSearchForCustomerRetailWithNotes action. bShowAll is the
            ' twelfth array entry, between LoginUser and strDealerCode, matching the parameter
            ' list.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomerWithNotes", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, strDealerCode})
            ' Result element SaleOrderSearchForCustomerRetailWithNotesResult supplies results(0),
            ' which is cast to the DataSet returned to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotesAsync( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal strDealerCode As String)
            ' Forwards with no user state, so only one such Nothing-state call can be pending on
            ' this proxy at a time.
            Me.SaleOrderSearchForCustomerWithNotesAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotesAsync( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' Same create-once guard as the other operations, kept in this operation's own field.
            If (Me.SaleOrderSearchForCustomerWithNotesOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomerWithNotesOperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerWithNotesOperationCompleted
            End If
            ' The order must match the synchronous Function's parameters, because InvokeAsync
            ' serializes by position using that Function's metadata. Placing bShowAll anywhere but
            ' after LoginUser would shift it into another element.
            Me.InvokeAsync("SaleOrderSearchForCustomerWithNotes", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, strDealerCode}, Me.SaleOrderSearchForCustomerWithNotesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Retail notes search. It wraps the generic completion data in
        ''' this operation's own event arguments.
        ''' </summary>
        Private Sub OnSaleOrderSearchForCustomerWithNotesOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to
            ' SaleOrderSearchForCustomerWithNotesCompleted.
            If (Not (Me.SaleOrderSearchForCustomerWithNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so handlers see failures
                ' only by inspecting the event arguments.
                RaiseEvent SaleOrderSearchForCustomerWithNotesCompleted(Me, New SaleOrderSearchForCustomerWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForCustomerWithNote1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNote", RequestElementName:="SaleOrderSearchForCustomerWithNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForCustomerWithNoteResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForCustomerWithNote( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerWithNoteResult")> System.Data.DataSet
            ' Invoke must use SaleOrderSearchForCustomerWithNote1, the MessageName set on this
            ' overload. Both overloads share the .NET name, and this suffix is what tells them
            ' apart in the proxy's method table. On the wire the action is the service's
            ' SaleOrderSearchForCustomerWithNote, with no Retail in it.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomerWithNote1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, strDealerCode})
            ' Returns results(0) as the DataSet, taken from
            ' SaleOrderSearchForCustomerWithNoteResult.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNote1Async( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal strDealerCode As String)
            ' The Async method carries the 1 suffix of the message name it invokes, and it passes
            ' Nothing as user state.
            Me.SaleOrderSearchForCustomerWithNote1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNote1Async( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' Creates the delegate on the first call only; later calls reuse the stored one.
            If (Me.SaleOrderSearchForCustomerWithNote1OperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomerWithNote1OperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerWithNote1OperationCompleted
            End If
            ' The message name WithNote1 must match the MessageName on the eleven-argument
            ' Function, or InvokeAsync will not find the operation's metadata.
            Me.InvokeAsync("SaleOrderSearchForCustomerWithNote1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, strDealerCode}, Me.SaleOrderSearchForCustomerWithNote1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for message SaleOrderSearchForCustomerWithNote1. It raises the event
        ''' whose name also carries the 1 suffix.
        ''' </summary>
        Private Sub OnSaleOrderSearchForCustomerWithNote1OperationCompleted(ByVal arg As Object)
            ' Raises nothing when SaleOrderSearchForCustomerWithNote1Completed has no handlers.
            If (Not (Me.SaleOrderSearchForCustomerWithNote1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome on unchanged; the DataSet, if any, is the first item of
                ' invokeArgs.Results.
                RaiseEvent SaleOrderSearchForCustomerWithNote1Completed(Me, New SaleOrderSearchForCustomerWithNote1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForCustomerWithNotes1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNotes", RequestElementName:="SaleOrderSearchForCustomerWithNotes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderSearchForCustomerWithNotesResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForCustomerWithNotes( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal bSaleSearchCall As Boolean,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchForCustomerWithNotesResult")> System.Data.DataSet
            ' Message SaleOrderSearchForCustomerWithNotes1 goes out as action
            ' SaleOrderSearchForCustomerWithNotes. Both Notes overloads take thirteen parameters,
            ' so VB picks between them by type: here position 9 is the String Note, while the
            ' other overload has the Boolean bAllTypes there. Example: passing ChannelID, then
            ' text, a user ID, True, False and a dealer code resolves here and sends bShowAll as
            ' True and bSaleSearchCall as False.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomerWithNotes1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode})
            ' Casts the first result to the DataSet read from
            ' SaleOrderSearchForCustomerWithNotesResult.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotes1Async( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal bSaleSearchCall As Boolean,  _
                    ByVal strDealerCode As String)
            ' Short form with a Nothing user state, subject to the same single-pending-call limit.
            Me.SaleOrderSearchForCustomerWithNotes1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotes1Async( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal bSaleSearchCall As Boolean,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' Creates this operation's completion delegate once and stores it for reuse.
            If (Me.SaleOrderSearchForCustomerWithNotes1OperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomerWithNotes1OperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerWithNotes1OperationCompleted
            End If
            ' bShowAll and bSaleSearchCall sit side by side as Booleans, so swapping them would
            ' compile but invert their meaning on the service side.
            Me.InvokeAsync("SaleOrderSearchForCustomerWithNotes1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode}, Me.SaleOrderSearchForCustomerWithNotes1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for message SaleOrderSearchForCustomerWithNotes1.
        ''' </summary>
        Private Sub OnSaleOrderSearchForCustomerWithNotes1OperationCompleted(ByVal arg As Object)
            ' No event arguments are built unless SaleOrderSearchForCustomerWithNotes1Completed
            ' has a subscriber.
            If (Not (Me.SaleOrderSearchForCustomerWithNotes1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged to the typed event
                ' arguments.
                RaiseEvent SaleOrderSearchForCustomerWithNotes1Completed(Me, New SaleOrderSearchForCustomerWithNotes1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNotewithInv"& _ 
            "oiceDtlFlag", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal bSaleSearchCall As Boolean,  _
                    ByVal binvoiceDtl As Boolean,  _
                    ByVal SaleOrderType As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal SaleRef As String,  _
                    ByVal InvoiceRef As String) As System.Data.DataSet
            ' Sends seventeen arguments. binvoiceDtl and SaleOrderType follow bSaleSearchCall, and
            ' SaleRef and InvoiceRef come last, after strDealerCode. The attribute sets no
            ' separate request element name, and its SOAP action ends in the same name as the
            ' message.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef})
            ' The DataSet is the first result item, or Nothing if the service returned none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal bSaleSearchCall As Boolean,  _
                    ByVal binvoiceDtl As Boolean,  _
                    ByVal SaleOrderType As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal SaleRef As String,  _
                    ByVal InvoiceRef As String)
            ' Forwards all seventeen arguments unchanged, with Nothing as user state.
            Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagAsync( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal bSaleSearchCall As Boolean,  _
                    ByVal binvoiceDtl As Boolean,  _
                    ByVal SaleOrderType As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal SaleRef As String,  _
                    ByVal InvoiceRef As String,  _
                    ByVal userState As Object)
            ' Lazy one-time creation of the delegate for this operation.
            If (Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted
            End If
            ' The array order follows the synchronous Function's parameters exactly. SaleOrderType
            ' is the only Integer between the Booleans and the dealer code, so it must stay
            ' fourteenth.
            Me.InvokeAsync("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, Note, LoginUser, bShowAll, bSaleSearchCall, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef}, Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for message SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag.
        ''' </summary>
        Private Sub OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagOperationCompleted(ByVal arg As Object)
            ' Does nothing when SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted has
            ' no handlers, so unobserved errors are lost.
            If (Not (Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the completion data as is; handlers read Error
                ' and Cancelled first.
                RaiseEvent SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompleted(Me, New SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForCustomerWithNotewithInv"& _ 
            "oiceDtlFlag1", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal binvoiceDtl As Boolean,  _
                    ByVal SaleOrderType As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal SaleRef As String,  _
                    ByVal InvoiceRef As String) As System.Data.DataSet
            ' Both InvoiceDtlFlag overloads take seventeen parameters and differ only at positions
            ' 9 to 12. Here those are bAllTypes, Note, LoginUser and bShowAll, where the other
            ' overload has Note, LoginUser, bShowAll and bSaleSearchCall. A call with a Boolean at
            ' position 9 and a String at position 10 therefore resolves here and is sent as
            ' message SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef})
            ' Returns the DataSet from results(0), or Nothing if the response held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal binvoiceDtl As Boolean,  _
                    ByVal SaleOrderType As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal SaleRef As String,  _
                    ByVal InvoiceRef As String)
            ' Short form: forwards with a Nothing user state, so only one such call can be pending
            ' on this proxy at a time.
            Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async(CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1Async( _
                    ByVal CustomerID As Integer,  _
                    ByVal SiteID As Integer,  _
                    ByVal OrderStatusID As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal ProductCode As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal ChannelID As Integer,  _
                    ByVal bAllTypes As Boolean,  _
                    ByVal Note As String,  _
                    ByVal LoginUser As Integer,  _
                    ByVal bShowAll As Boolean,  _
                    ByVal binvoiceDtl As Boolean,  _
                    ByVal SaleOrderType As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal SaleRef As String,  _
                    ByVal InvoiceRef As String,  _
                    ByVal userState As Object)
            ' Builds the completion delegate only on the first async call of this operation.
            If (Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted Is Nothing) Then
                ' Binds the delegate to this instance's completion handler for the Flag1 message.
                Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted = AddressOf Me.OnSaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted
            End If
            ' Starts message SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1. Its array has
            ' bAllTypes ninth and no bSaleSearchCall, mirroring the Flag1 Function, and the
            ' delegate above receives the outcome when the call ends.
            Me.InvokeAsync("SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1", New Object() {CustomerID, SiteID, OrderStatusID, StartDate, EndDate, ProductCode, EmployeeID, ChannelID, bAllTypes, Note, LoginUser, bShowAll, binvoiceDtl, SaleOrderType, strDealerCode, SaleRef, InvoiceRef}, Me.SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
