' Wraps the invoice operations of a SOAP web service as client calls, built on the Invoke and
' InvokeAsync members of SoapHttpClientProtocol. Most operations come in three forms: a blocking
' function that sends the request and casts the first returned value, asynchronous overloads that
' start the same request, and a private completion handler that turns the raw
' InvokeCompletedEventArgs into a typed event. The asynchronous overloads and their handler share
' one lazily created callback field per operation. Arguments are matched by position and operation
' names by exact spelling, so both must follow the service contract.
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
        ''' Callback passed to InvokeAsync for SearchInvoice. It stays Nothing until the first
        ''' asynchronous call, and later calls on this instance reuse it instead of building a new
        ''' delegate each time.
        ''' </summary>
        Private SearchInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchInvoicewithSaleNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchInvoiceWithOrderRefOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Belongs to the paged search operation, whose page number and page size may be sent
        ''' empty.
        ''' </summary>
        Private SearchInvoiceWithOrderRefForAPIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PendingInvoiceCreditNotePrintForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PendingInvoiceCreditNoteCompleteForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InvoicePendingListByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InvoicePrintPendingListByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each remaining field follows the same rule of one field per operation. If two operations
        ''' shared a field, the handler assigned first would serve both, and completions would raise
        ''' the wrong event.
        ''' </summary>
        Private UpdateInvoiceStatusIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateInvoicePrintedStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub SearchInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' A Nothing field means no asynchronous SearchInvoice call has run yet on this proxy,
            ' so the delegate is created once here.
            If (Me.SearchInvoiceOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, so the completion raises this proxy's
                ' event and not another's.
                Me.SearchInvoiceOperationCompleted = AddressOf Me.OnSearchInvoiceOperationCompleted
            End If
            ' The base class finds the message description by this name, so the name must be
            ' spelled exactly as the SOAP method of this class it refers to. The argument array is
            ' serialized by position and must follow that method's parameter order. The call
            ' returns at once, and the callback runs later with the outcome.
            Me.InvokeAsync("SearchInvoice", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, strDealerCode}, Me.SearchInvoiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of an asynchronous SearchInvoice call. Under the event-based async
        ''' pattern it is posted to the synchronization context that was current when the call
        ''' began, such as a UI thread.
        ''' </summary>
        Private Sub OnSearchInvoiceOperationCompleted(ByVal arg As Object)
            ' SearchInvoiceCompletedEvent is the hidden backing field VB creates for the event.
            ' When no handler is attached it is Nothing, and the outcome, including any error, is
            ' dropped without building event arguments.
            If (Not (Me.SearchInvoiceCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers InvokeCompletedEventArgs to this callback, so the cast
                ' holds for calls started through this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the reply. Error holds any fault or
                ' transport exception instead of throwing it, Cancelled reports a CancelAsync, and
                ' UserState is the caller's token handed back unchanged.
                RaiseEvent SearchInvoiceCompleted(Me, New SearchInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoicewithSaleNote", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchInvoicewithSaleNote(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal strDealerCode As String, ByVal strSaleNote As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String) As System.Data.DataSet
            ' Blocks until the reply arrives. A SOAP fault or network failure surfaces as an
            ' exception from Invoke, not as a return value. In this operation strDealerCode sits
            ' between SOref and strSaleNote, and that order is fixed by the contract.
            Dim results() As Object = Me.Invoke("SearchInvoicewithSaleNote", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, strDealerCode, strSaleNote, EmployeeID, DespatchReference})
            ' Element 0 of the results array holds the return value. The DataSet is deserialized
            ' from the XML reply, so local edits to it do not reach the server unless they are
            ' sent back through another call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchInvoicewithSaleNoteAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal strDealerCode As String, ByVal strSaleNote As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String)
            ' Passes Nothing as userState. Callers that need to tell overlapping calls apart in
            ' the completed event, or cancel one through CancelAsync, should use the overload that
            ' takes a state object.
            Me.SearchInvoicewithSaleNoteAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, strDealerCode, strSaleNote, EmployeeID, DespatchReference, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchInvoicewithSaleNoteAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal strDealerCode As String, ByVal strSaleNote As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal userState As Object)
            If (Me.SearchInvoicewithSaleNoteOperationCompleted Is Nothing) Then
                Me.SearchInvoicewithSaleNoteOperationCompleted = AddressOf Me.OnSearchInvoicewithSaleNoteOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking function above, so a
            ' change to one must be mirrored in the other.
            Me.InvokeAsync("SearchInvoicewithSaleNote", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, strDealerCode, strSaleNote, EmployeeID, DespatchReference}, Me.SearchInvoicewithSaleNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion handling as for SearchInvoice: the sale-note search event is raised only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnSearchInvoicewithSaleNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchInvoicewithSaleNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchInvoicewithSaleNoteCompleted(Me, New SearchInvoicewithSaleNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoiceWithOrderRef", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchInvoiceWithOrderRef(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Here strDealerCode comes last, after DespatchReference, unlike in the sale-note
            ' search. Because arguments travel by position, copying the array from one method to
            ' the other would pair values with the wrong parameters.
            Dim results() As Object = Me.Invoke("SearchInvoiceWithOrderRef", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchInvoiceWithOrderRefAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String)
            Me.SearchInvoiceWithOrderRefAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchInvoiceWithOrderRefAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The lazy setup matches the other operations. The callback field is tested and
            ' assigned without locking, so it relies on calls being started from one thread at a
            ' time.
            If (Me.SearchInvoiceWithOrderRefOperationCompleted Is Nothing) Then
                Me.SearchInvoiceWithOrderRefOperationCompleted = AddressOf Me.OnSearchInvoiceWithOrderRefOperationCompleted
            End If
            Me.InvokeAsync("SearchInvoiceWithOrderRef", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode}, Me.SearchInvoiceWithOrderRefOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the order-reference search event. Its typed arguments hold the DataSet still
        ''' boxed inside the results array.
        ''' </summary>
        Private Sub OnSearchInvoiceWithOrderRefOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchInvoiceWithOrderRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchInvoiceWithOrderRefCompleted(Me, New SearchInvoiceWithOrderRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoiceWithOrderRefForAPI", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchInvoiceWithOrderRefForAPI(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PageNumber As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PageSize As Global.System.Nullable(Of Integer)) As System.Data.DataSet
            ' PageNumber and PageSize are Nullable(Of Integer) marked IsNullable. A missing value
            ' is therefore written as an explicit nil element rather than left out, so the service
            ' can see which one was not supplied. The other arguments keep the non-paged search
            ' order.
            Dim results() As Object = Me.Invoke("SearchInvoiceWithOrderRefForAPI", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode, PageNumber, PageSize})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchInvoiceWithOrderRefForAPIAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String, ByVal PageNumber As Global.System.Nullable(Of Integer), ByVal PageSize As Global.System.Nullable(Of Integer))
            Me.SearchInvoiceWithOrderRefForAPIAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode, PageNumber, PageSize, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchInvoiceWithOrderRefForAPIAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal InvoiceStatusID As Integer, ByVal SOref As String, ByVal EmployeeID As Integer, ByVal DespatchReference As String, ByVal strDealerCode As String, ByVal PageNumber As Global.System.Nullable(Of Integer), ByVal PageSize As Global.System.Nullable(Of Integer), ByVal userState As Object)
            If (Me.SearchInvoiceWithOrderRefForAPIOperationCompleted Is Nothing) Then
                Me.SearchInvoiceWithOrderRefForAPIOperationCompleted = AddressOf Me.OnSearchInvoiceWithOrderRefForAPIOperationCompleted
            End If
            ' A Nullable that has no value boxes to a null reference in the argument array, and
            ' the serializer writes it as nil, just as in the blocking call.
            Me.InvokeAsync("SearchInvoiceWithOrderRefForAPI", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, InvoiceStatusID, SOref, EmployeeID, DespatchReference, strDealerCode, PageNumber, PageSize}, Me.SearchInvoiceWithOrderRefForAPIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the paged search. As with the others, it is silent when nothing
        ''' subscribes.
        ''' </summary>
        Private Sub OnSearchInvoiceWithOrderRefForAPIOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchInvoiceWithOrderRefForAPICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchInvoiceWithOrderRefForAPICompleted(Me, New SearchInvoiceWithOrderRefForAPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingInvoiceCreditNotePrintForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingInvoiceCreditNotePrintForManager(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The reply is a base64Binary element, which the serializer decodes into the returned
            ' byte array. This class does not interpret the bytes.
            Dim results() As Object = Me.Invoke("PendingInvoiceCreditNotePrintForManager", New Object() {InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceTypeID, strDealerCode})
            ' CType only casts the decoded array reference. It does not convert the contents.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingInvoiceCreditNotePrintForManagerAsync(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String)
            Me.PendingInvoiceCreditNotePrintForManagerAsync(InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingInvoiceCreditNotePrintForManagerAsync(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PendingInvoiceCreditNotePrintForManagerOperationCompleted Is Nothing) Then
                Me.PendingInvoiceCreditNotePrintForManagerOperationCompleted = AddressOf Me.OnPendingInvoiceCreditNotePrintForManagerOperationCompleted
            End If
            ' The seventh argument here is InvoiceTypeID, which the service reads by position
            ' under that name.
            Me.InvokeAsync("PendingInvoiceCreditNotePrintForManager", New Object() {InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceTypeID, strDealerCode}, Me.PendingInvoiceCreditNotePrintForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the print variant. The byte array reaches subscribers only inside the
        ''' results array wrapped by the typed arguments.
        ''' </summary>
        Private Sub OnPendingInvoiceCreditNotePrintForManagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingInvoiceCreditNotePrintForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PendingInvoiceCreditNotePrintForManagerCompleted(Me, New PendingInvoiceCreditNotePrintForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingInvoiceCreditNoteCompleteForMana"& _ 
            "ger", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingInvoiceCreditNoteCompleteForManager(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The seventh position holds InvoiceStatusID, where the print variant takes
            ' InvoiceTypeID. The two calls look alike, but the value is bound to a differently
            ' named parameter in the request.
            Dim results() As Object = Me.Invoke("PendingInvoiceCreditNoteCompleteForManager", New Object() {InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceStatusID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingInvoiceCreditNoteCompleteForManagerAsync(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String)
            Me.PendingInvoiceCreditNoteCompleteForManagerAsync(InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceStatusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingInvoiceCreditNoteCompleteForManagerAsync(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PendingInvoiceCreditNoteCompleteForManagerOperationCompleted Is Nothing) Then
                Me.PendingInvoiceCreditNoteCompleteForManagerOperationCompleted = AddressOf Me.OnPendingInvoiceCreditNoteCompleteForManagerOperationCompleted
            End If
            Me.InvokeAsync("PendingInvoiceCreditNoteCompleteForManager", New Object() {InvoiceRef, SaleOrderRef, CustomerName, FromDate, ToDate, EmployeeID, InvoiceStatusID, strDealerCode}, Me.PendingInvoiceCreditNoteCompleteForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the complete variant, raised only when a handler is attached.
        ''' </summary>
        Private Sub OnPendingInvoiceCreditNoteCompleteForManagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingInvoiceCreditNoteCompleteForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PendingInvoiceCreditNoteCompleteForManagerCompleted(Me, New PendingInvoiceCreditNoteCompleteForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePendingListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoicePendingListByte(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the logged-in employee ID and the dealer code are sent. The reply is decoded
            ' from base64Binary into bytes, as with the credit-note calls.
            Dim results() As Object = Me.Invoke("InvoicePendingListByte", New Object() {LogedInEmployeeID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub InvoicePendingListByteAsync(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            Me.InvoicePendingListByteAsync(LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InvoicePendingListByteAsync(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InvoicePendingListByteOperationCompleted Is Nothing) Then
                Me.InvoicePendingListByteOperationCompleted = AddressOf Me.OnInvoicePendingListByteOperationCompleted
            End If
            Me.InvokeAsync("InvoicePendingListByte", New Object() {LogedInEmployeeID, strDealerCode}, Me.InvoicePendingListByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The pending-list bytes reach subscribers through the typed arguments. When Error is set,
        ''' the results carry no usable list.
        ''' </summary>
        Private Sub OnInvoicePendingListByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.InvoicePendingListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoicePendingListByteCompleted(Me, New InvoicePendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePrintPendingListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoicePrintPendingListByte(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Has the same request shape as InvoicePendingListByte and differs only in the
            ' operation name, so that string alone selects which list the service returns.
            Dim results() As Object = Me.Invoke("InvoicePrintPendingListByte", New Object() {LogedInEmployeeID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub InvoicePrintPendingListByteAsync(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            Me.InvoicePrintPendingListByteAsync(LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InvoicePrintPendingListByteAsync(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InvoicePrintPendingListByteOperationCompleted Is Nothing) Then
                Me.InvoicePrintPendingListByteOperationCompleted = AddressOf Me.OnInvoicePrintPendingListByteOperationCompleted
            End If
            Me.InvokeAsync("InvoicePrintPendingListByte", New Object() {LogedInEmployeeID, strDealerCode}, Me.InvoicePrintPendingListByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the print-pending list, following the same event-guard rule.
        ''' </summary>
        Private Sub OnInvoicePrintPendingListByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.InvoicePrintPendingListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoicePrintPendingListByteCompleted(Me, New InvoicePrintPendingListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateInvoiceStatusID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateInvoiceStatusID(ByVal dsChanges As System.Data.DataSet, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As Boolean
            ' The DataSet travels as XML with its schema, and bPrinted and strDealerCode are sent
            ' with it. The Boolean answer is the service's own result flag; faults still arrive as
            ' exceptions.
            Dim results() As Object = Me.Invoke("UpdateInvoiceStatusID", New Object() {dsChanges, bPrinted, strDealerCode})
            ' Under Option Strict Off, this CType unboxes the returned Boolean. A Nothing first
            ' element would convert to False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateInvoiceStatusIDAsync(ByVal dsChanges As System.Data.DataSet, ByVal bPrinted As Boolean, ByVal strDealerCode As String)
            Me.UpdateInvoiceStatusIDAsync(dsChanges, bPrinted, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateInvoiceStatusIDAsync(ByVal dsChanges As System.Data.DataSet, ByVal bPrinted As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.UpdateInvoiceStatusIDOperationCompleted Is Nothing) Then
                Me.UpdateInvoiceStatusIDOperationCompleted = AddressOf Me.OnUpdateInvoiceStatusIDOperationCompleted
            End If
            ' bPrinted keeps its place between the DataSet and the dealer code, matching the
            ' blocking call.
            Me.InvokeAsync("UpdateInvoiceStatusID", New Object() {dsChanges, bPrinted, strDealerCode}, Me.UpdateInvoiceStatusIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the status update. A failed update appears only through Error in the
        ''' raised arguments.
        ''' </summary>
        Private Sub OnUpdateInvoiceStatusIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateInvoiceStatusIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInvoiceStatusIDCompleted(Me, New UpdateInvoiceStatusIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateInvoicePrintedStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateInvoicePrintedStatus(ByVal iInvoiceIds() As Integer, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As Boolean
            ' The integer array is serialized as a sequence of elements, one per ID. For example,
            ' IDs {5, 9} produce two int elements inside the iInvoiceIds element, and an empty
            ' array sends that element with none. The Boolean reply is then cast as in
            ' UpdateInvoiceStatusID.
            Dim results() As Object = Me.Invoke("UpdateInvoicePrintedStatus", New Object() {iInvoiceIds, bPrinted, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateInvoicePrintedStatusAsync(ByVal iInvoiceIds() As Integer, ByVal bPrinted As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as userState, with the same limits on telling overlapping calls apart
            ' as the other state-free overloads.
            Me.UpdateInvoicePrintedStatusAsync(iInvoiceIds, bPrinted, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateInvoicePrintedStatusAsync(ByVal iInvoiceIds() As Integer, ByVal bPrinted As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.UpdateInvoicePrintedStatusOperationCompleted Is Nothing) Then
                Me.UpdateInvoicePrintedStatusOperationCompleted = AddressOf Me.OnUpdateInvoicePrintedStatusOperationCompleted
            End If
            ' The outcome arrives through UpdateInvoicePrintedStatusCompleted, whose arguments
            ' carry the raw results and any error. A failed update therefore shows up there and
            ' not as an exception from this call.
            Me.InvokeAsync("UpdateInvoicePrintedStatus", New Object() {iInvoiceIds, bPrinted, strDealerCode}, Me.UpdateInvoicePrintedStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateInvoicePrintedStatusOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed printed-status update goes unnoticed, because its error
            ' exists only inside the arguments that are never built.
            If (Not (Me.UpdateInvoicePrintedStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInvoicePrintedStatusCompleted(Me, New UpdateInvoicePrintedStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
