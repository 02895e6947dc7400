' Exposes client calls to a remote SOAP service through the SoapHttpClientProtocol base class. The
' calls cover mail-merge template deletion and lookup, customer and lead communication history,
' call views, audio content and saving history. Each operation follows one pattern: a synchronous
' function packs its arguments into an object array, passes it to Invoke and converts the first
' result. A pair of Async overloads starts the same request through InvokeAsync, using a
' per-operation SendOrPostCallback field that is bound lazily to a private handler. That handler
' wraps the base class's InvokeCompletedEventArgs into operation-specific event args and raises
' the matching Completed event, so a handler must be attached by the time the reply arrives or the
' result is dropped.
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
        ''' Callback passed to InvokeAsync for DeleteMailMergeTemplateFields. It stays Nothing until
        ''' the first Async call binds it, and that same delegate is then reused for every later
        ''' call of this operation.
        ''' </summary>
        Private DeleteMailMergeTemplateFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There is one callback field per asynchronous operation, each bound to its own handler.
        ''' If two operations shared a field, completions would reach the wrong handler and raise
        ''' the wrong event.
        ''' </summary>
        Private DeleteMailMergeTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name keeps the operation's spelling as it stands. The string passed to Invoke must
        ''' match the server's operation name exactly, so this field, the handler and that string
        ''' have to stay in step.
        ''' </summary>
        Private CustomerCommunocationHistoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeadCommunicationHistoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CallViewUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CallViewListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CommunicationHistoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CommunicationHistoryForLeadScreenListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AudioContentListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Document/literal, wrapped style: the arguments travel as child elements of one element
        ''' named after the operation, in the request namespace. The reply is read from the response
        ''' namespace, and the action string must be what the server expects or the call fails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteMailMergeTemplateFields", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function DeleteMailMergeTemplateFields(ByVal intTemplateID As Integer, ByVal strDealerCode As String) As Integer
            ' Invoke finds this method's parameter list by the name given and serializes the array
            ' against it by position, so the array must follow the signature's order. A SOAP fault
            ' from the server surfaces here as a thrown exception.
            Dim results() As Object = Me.Invoke("DeleteMailMergeTemplateFields", New Object() {intTemplateID, strDealerCode})
            ' results(0) holds the operation's return value. If the reply carried no value, CType
            ' turns Nothing into 0 instead of throwing, so 0 cannot be told apart from a real zero
            ' result.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. If several such calls are pending at once, their
        ''' completions all arrive with a UserState of Nothing and cannot be matched to requests by
        ''' state.
        ''' </summary>
        Public Overloads Sub DeleteMailMergeTemplateFieldsAsync(ByVal intTemplateID As Integer, ByVal strDealerCode As String)
            Me.DeleteMailMergeTemplateFieldsAsync(intTemplateID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DeleteMailMergeTemplateFieldsAsync(ByVal intTemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the callback only on first use; later calls reuse the stored delegate instead
            ' of creating a new one.
            If (Me.DeleteMailMergeTemplateFieldsOperationCompleted Is Nothing) Then
                Me.DeleteMailMergeTemplateFieldsOperationCompleted = AddressOf Me.OnDeleteMailMergeTemplateFieldsOperationCompleted
            End If
            ' InvokeAsync returns at once, and the callback later runs with an
            ' InvokeCompletedEventArgs describing the outcome. userState is carried through to
            ' that callback unchanged so the caller can pair each reply with its request.
            Me.InvokeAsync("DeleteMailMergeTemplateFields", New Object() {intTemplateID, strDealerCode}, Me.DeleteMailMergeTemplateFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteMailMergeTemplateFieldsOperationCompleted(ByVal arg As Object)
            ' DeleteMailMergeTemplateFieldsCompletedEvent is the delegate VB keeps behind the
            ' DeleteMailMergeTemplateFieldsCompleted event. When it is Nothing no handler is
            ' attached, so the reply is discarded without building event args.
            If (Not (Me.DeleteMailMergeTemplateFieldsCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs as the Object
                ' argument, which is why this narrowing cast is needed before the fields can be
                ' read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they arrive. When Error
                ' is set or Cancelled is True, the results may hold no usable return value, so
                ' handlers should check those two first.
                RaiseEvent DeleteMailMergeTemplateFieldsCompleted(Me, New DeleteMailMergeTemplateFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteMailMergeTemplate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function DeleteMailMergeTemplate(ByVal intTemplateID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String) As Integer
            ' The array order must be template ID, then MailMergeTypeID, then dealer code. The
            ' first two are both Integer, so swapping them would still compile but would send each
            ' value in the other's place.
            Dim results() As Object = Me.Invoke("DeleteMailMergeTemplate", New Object() {intTemplateID, MailMergeTypeID, strDealerCode})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeleteMailMergeTemplateAsync(ByVal intTemplateID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String)
            Me.DeleteMailMergeTemplateAsync(intTemplateID, MailMergeTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DeleteMailMergeTemplateAsync(ByVal intTemplateID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DeleteMailMergeTemplateOperationCompleted Is Nothing) Then
                Me.DeleteMailMergeTemplateOperationCompleted = AddressOf Me.OnDeleteMailMergeTemplateOperationCompleted
            End If
            Me.InvokeAsync("DeleteMailMergeTemplate", New Object() {intTemplateID, MailMergeTypeID, strDealerCode}, Me.DeleteMailMergeTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteMailMergeTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteMailMergeTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteMailMergeTemplateCompleted(Me, New DeleteMailMergeTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two source lines with &amp; _. The halves "...Custo"
        ''' and "merTypeList" join into a single literal, so the action still ends with the full
        ''' operation name MailMergeTemplateSearchForChannelCustomerTypeList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MailMergeTemplateSearchForChannelCusto"& _ 
            "merTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function MailMergeTemplateSearchForChannelCustomerTypeList(ByVal ChannelID As Integer, ByVal CustomerTypeID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("MailMergeTemplateSearchForChannelCustomerTypeList", New Object() {ChannelID, CustomerTypeID, MailMergeTypeID, strDealerCode})
            ' The DataSet is rebuilt on the client from the XML in the reply. CType only converts
            ' the reference, so a nil reply yields Nothing, and callers must check for that before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MailMergeTemplateSearchForChannelCustomerTypeListAsync(ByVal ChannelID As Integer, ByVal CustomerTypeID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String)
            Me.MailMergeTemplateSearchForChannelCustomerTypeListAsync(ChannelID, CustomerTypeID, MailMergeTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub MailMergeTemplateSearchForChannelCustomerTypeListAsync(ByVal ChannelID As Integer, ByVal CustomerTypeID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted Is Nothing) Then
                Me.MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted = AddressOf Me.OnMailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted
            End If
            Me.InvokeAsync("MailMergeTemplateSearchForChannelCustomerTypeList", New Object() {ChannelID, CustomerTypeID, MailMergeTypeID, strDealerCode}, Me.MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnMailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted(ByVal arg As Object)
            ' The delegate is read when the reply arrives, not when the call starts. A handler
            ' attached after the Async call began but before it finished still receives the
            ' result.
            If (Not (Me.MailMergeTemplateSearchForChannelCustomerTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MailMergeTemplateSearchForChannelCustomerTypeListCompleted(Me, New MailMergeTemplateSearchForChannelCustomerTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eleven arguments, including two Date values sent as XML dateTime. The date range
        ''' and free text are passed on exactly as given; nothing here checks that dStartDate
        ''' precedes dEndDate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCommunocationHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function CustomerCommunocationHistoryList(ByVal iCustomerID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer) As System.Data.DataSet
            ' Order: customer ID, history ID, communication media type ID, sale order ID, search
            ' type, start date, end date, free text, media type ID, dealer code, employee ID. The
            ' two media-type integers sit far apart, and mixing them up would compile but send
            ' wrong values.
            Dim results() As Object = Me.Invoke("CustomerCommunocationHistoryList", New Object() {iCustomerID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerCommunocationHistoryListAsync(ByVal iCustomerID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer)
            Me.CustomerCommunocationHistoryListAsync(iCustomerID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID, Nothing)
        End Sub
        
        Public Overloads Sub CustomerCommunocationHistoryListAsync(ByVal iCustomerID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer, ByVal userState As Object)
            If (Me.CustomerCommunocationHistoryListOperationCompleted Is Nothing) Then
                Me.CustomerCommunocationHistoryListOperationCompleted = AddressOf Me.OnCustomerCommunocationHistoryListOperationCompleted
            End If
            ' This array is built separately from the one in the synchronous function. If the
            ' parameter list changes, both must be edited together or the two paths will send
            ' different requests.
            Me.InvokeAsync("CustomerCommunocationHistoryList", New Object() {iCustomerID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID}, Me.CustomerCommunocationHistoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCommunocationHistoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCommunocationHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerCommunocationHistoryListCompleted(Me, New CustomerCommunocationHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter layout as CustomerCommunocationHistoryList. Only the first key (a lead ID
        ''' here) and the operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadCommunicationHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function LeadCommunicationHistoryList(ByVal iLeadID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("LeadCommunicationHistoryList", New Object() {iLeadID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LeadCommunicationHistoryListAsync(ByVal iLeadID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer)
            Me.LeadCommunicationHistoryListAsync(iLeadID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID, Nothing)
        End Sub
        
        Public Overloads Sub LeadCommunicationHistoryListAsync(ByVal iLeadID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer, ByVal userState As Object)
            If (Me.LeadCommunicationHistoryListOperationCompleted Is Nothing) Then
                Me.LeadCommunicationHistoryListOperationCompleted = AddressOf Me.OnLeadCommunicationHistoryListOperationCompleted
            End If
            Me.InvokeAsync("LeadCommunicationHistoryList", New Object() {iLeadID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID}, Me.LeadCommunicationHistoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadCommunicationHistoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeadCommunicationHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeadCommunicationHistoryListCompleted(Me, New LeadCommunicationHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet, which is serialized as XML into the request body, so the request
        ''' grows with the rows and tables the DataSet holds. The server's Boolean answer comes back
        ''' in results(0).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallViewUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function CallViewUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("CallViewUpdate", New Object() {dsChanges, strDealerCode})
            ' A missing return value converts to False, which looks the same as an explicit False
            ' reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CallViewUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CallViewUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CallViewUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallViewUpdateOperationCompleted Is Nothing) Then
                Me.CallViewUpdateOperationCompleted = AddressOf Me.OnCallViewUpdateOperationCompleted
            End If
            Me.InvokeAsync("CallViewUpdate", New Object() {dsChanges, strDealerCode}, Me.CallViewUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallViewUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallViewUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallViewUpdateCompleted(Me, New CallViewUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by customer ID and call ID together. Both values, zero included, are sent
        ''' unchanged; nothing here decides what a zero means.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallViewList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function CallViewList(ByVal iCustomerID As Integer, ByVal iCallID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CallViewList", New Object() {iCustomerID, iCallID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Each Async call runs on its own. Starting this operation twice before the first reply
        ''' arrives raises CallViewListCompleted twice, once per reply.
        ''' </summary>
        Public Overloads Sub CallViewListAsync(ByVal iCustomerID As Integer, ByVal iCallID As Integer, ByVal strDealerCode As String)
            Me.CallViewListAsync(iCustomerID, iCallID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CallViewListAsync(ByVal iCustomerID As Integer, ByVal iCallID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CallViewListOperationCompleted Is Nothing) Then
                Me.CallViewListOperationCompleted = AddressOf Me.OnCallViewListOperationCompleted
            End If
            Me.InvokeAsync("CallViewList", New Object() {iCustomerID, iCallID, strDealerCode}, Me.CallViewListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' RaiseEvent calls every attached handler in the order the handlers were added, and all of
        ''' them receive the same event args instance.
        ''' </summary>
        Private Sub OnCallViewListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallViewListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallViewListCompleted(Me, New CallViewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends customer, lead and prospect IDs side by side, with no date or text filters. All
        ''' three are sent as given, and none is checked or zeroed on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommunicationHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function CommunicationHistoryList(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CommunicationHistoryList", New Object() {iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommunicationHistoryListAsync(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String)
            Me.CommunicationHistoryListAsync(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CommunicationHistoryListAsync(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommunicationHistoryListOperationCompleted Is Nothing) Then
                Me.CommunicationHistoryListOperationCompleted = AddressOf Me.OnCommunicationHistoryListOperationCompleted
            End If
            Me.InvokeAsync("CommunicationHistoryList", New Object() {iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, strDealerCode}, Me.CommunicationHistoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommunicationHistoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommunicationHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommunicationHistoryListCompleted(Me, New CommunicationHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first seven arguments match CommunicationHistoryList, with iEmployeeID added before
        ''' strDealerCode. Here the dealer code comes last, whereas in the customer and lead history
        ''' lists iEmployeeID follows the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommunicationHistoryForLeadScreenList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function CommunicationHistoryForLeadScreenList(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CommunicationHistoryForLeadScreenList", New Object() {iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, iEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommunicationHistoryForLeadScreenListAsync(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            Me.CommunicationHistoryForLeadScreenListAsync(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, iEmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CommunicationHistoryForLeadScreenListAsync(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommunicationHistoryForLeadScreenListOperationCompleted Is Nothing) Then
                Me.CommunicationHistoryForLeadScreenListOperationCompleted = AddressOf Me.OnCommunicationHistoryForLeadScreenListOperationCompleted
            End If
            Me.InvokeAsync("CommunicationHistoryForLeadScreenList", New Object() {iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, iEmployeeID, strDealerCode}, Me.CommunicationHistoryForLeadScreenListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommunicationHistoryForLeadScreenListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommunicationHistoryForLeadScreenListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommunicationHistoryForLeadScreenListCompleted(Me, New CommunicationHistoryForLeadScreenListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In wrapped literal style each parameter name becomes the element name on the wire, so
        ''' renaming a parameter (for example, changing the casing of iCustomerHistoryId) changes
        ''' the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AudioContentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function AudioContentList(ByVal iCustomerHistoryId As Integer, ByVal iCallId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AudioContentList", New Object() {iCustomerHistoryId, iCallId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AudioContentListAsync(ByVal iCustomerHistoryId As Integer, ByVal iCallId As Integer, ByVal strDealerCode As String)
            Me.AudioContentListAsync(iCustomerHistoryId, iCallId, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AudioContentListAsync(ByVal iCustomerHistoryId As Integer, ByVal iCallId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AudioContentListOperationCompleted Is Nothing) Then
                Me.AudioContentListOperationCompleted = AddressOf Me.OnAudioContentListOperationCompleted
            End If
            Me.InvokeAsync("AudioContentList", New Object() {iCustomerHistoryId, iCallId, strDealerCode}, Me.AudioContentListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The callback runs through the synchronization context captured when InvokeAsync started.
        ''' A call begun on a UI thread therefore raises AudioContentListCompleted back on that
        ''' thread.
        ''' </summary>
        Private Sub OnAudioContentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AudioContentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AudioContentListCompleted(Me, New AudioContentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a DataSet the same way CallViewUpdate does, but returns an Integer rather than a
        ''' Boolean. As with the other Integer calls, a missing value converts to 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCommunicationHistory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function SaveCommunicationHistory(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            Dim results() As Object = Me.Invoke("SaveCommunicationHistory", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that also takes userState, passing Nothing. Any completion from
        ''' this path therefore carries no caller state to match it by.
        ''' </summary>
        Public Overloads Sub SaveCommunicationHistoryAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveCommunicationHistoryAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
