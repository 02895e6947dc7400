' Calls a set of remote SOAP operations, each of which can be run blocking or in the background,
' and also holds the completion handler for ChannelApplicationList. Each synchronous method passes
' its arguments, in order, to Invoke and casts the first value returned. Each short Async overload
' forwards with a Nothing user state to a longer one. The longer one caches a completion delegate
' in a field and hands the same arguments to InvokeAsync. When the call ends, the base class calls
' that delegate, and its handler repackages results, error, cancellation flag and user state into
' a typed event, so starter, field, handler and event must keep matching names per operation.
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
        ''' Runs when an asynchronous ChannelApplicationList call finishes. The arg it receives is
        ''' the InvokeCompletedEventArgs that InvokeAsync passes to its callback, which is why the
        ''' cast below is expected to succeed.
        ''' </summary>
        Private Sub OnChannelApplicationListOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the allocation of event args when no handler is subscribed.
            ' RaiseEvent would already do nothing with no subscribers, so this test saves work and
            ' changes no behaviour.
            If (Not (Me.ChannelApplicationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so a failed or cancelled
                ' call still raises this event, and subscribers must inspect Error before trusting
                ' any result.
                RaiseEvent ChannelApplicationListCompleted(Me, New ChannelApplicationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceFileFormatList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceFileFormatList(ByVal iInsuranceFileFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the method on this class whose name matches the string and reads its
            ' SOAP attribute. It serializes the array into the wrapped request element by position
            ' and blocks until the reply arrives. The array must list values in the same order as
            ' this method's parameters. A SOAP fault or transport failure surfaces here as an
            ' exception rather than as a return value.
            Dim results() As Object = Me.Invoke("InsuranceFileFormatList", New Object() {iInsuranceFileFormatID, strDealerCode})
            ' The first element of results carries the operation's return value. If the reply
            ' holds no data set, CType of Nothing yields Nothing, so callers should test for
            ' Nothing before touching tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceFileFormatListAsync(ByVal iInsuranceFileFormatID As Integer, ByVal strDealerCode As String)
            ' Forwarding Nothing as user state means the completion event cannot tell this call
            ' apart from other calls started the same way.
            Me.InsuranceFileFormatListAsync(iInsuranceFileFormatID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceFileFormatListAsync(ByVal iInsuranceFileFormatID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field, so every later call reuses one
            ' instance pointing at the handler below instead of allocating a new one.
            If (Me.InsuranceFileFormatListOperationCompleted Is Nothing) Then
                Me.InsuranceFileFormatListOperationCompleted = AddressOf Me.OnInsuranceFileFormatListOperationCompleted
            End If
            ' InvokeAsync returns at once. The cached delegate is later called with an
            ' InvokeCompletedEventArgs, posted through the synchronization context current at this
            ' call, so a caller on a UI thread gets its event on that thread. userState comes back
            ' untouched as UserState and can be passed to CancelAsync to abandon this call.
            Me.InvokeAsync("InsuranceFileFormatList", New Object() {iInsuranceFileFormatID, strDealerCode}, Me.InsuranceFileFormatListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback to the typed InsuranceFileFormatListCompleted event. It is
        ''' reached only through the delegate stored in InsuranceFileFormatListOperationCompleted.
        ''' </summary>
        Private Sub OnInsuranceFileFormatListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsuranceFileFormatListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over. Its first element is the data set that
                ' the synchronous InsuranceFileFormatList would have returned.
                RaiseEvent InsuranceFileFormatListCompleted(Me, New InsuranceFileFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UserGroupTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserGroupTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent. The string must stay identical to this method's name,
            ' because Invoke uses it to find the method and its SOAP attribute.
            Dim results() As Object = Me.Invoke("UserGroupTypeList", New Object() {strDealerCode})
            ' The operation has no ByRef parameters, so results holds the return value alone at
            ' index zero.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UserGroupTypeListAsync(ByVal strDealerCode As String)
            ' Convenience form for callers that need no per-call state in the completion event.
            Me.UserGroupTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UserGroupTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Because the field is only filled when empty, a handler already queued for an earlier
            ' call and a new call both go through the same delegate.
            If (Me.UserGroupTypeListOperationCompleted Is Nothing) Then
                Me.UserGroupTypeListOperationCompleted = AddressOf Me.OnUserGroupTypeListOperationCompleted
            End If
            ' The one-element array matches the single strDealerCode parameter. Any parameter
            ' added to the signature must be added here in the same position.
            Me.InvokeAsync("UserGroupTypeList", New Object() {strDealerCode}, Me.UserGroupTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UserGroupTypeList. It follows the same pattern as the other
        ''' handlers, keyed to its own event and field.
        ''' </summary>
        Private Sub OnUserGroupTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.UserGroupTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the Results array, so the data set is read from the event
                ' rather than from a return value.
                RaiseEvent UserGroupTypeListCompleted(Me, New UserGroupTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetBaseDataForEmail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBaseDataForEmail(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SiteID is sent first and the dealer code second, matching the declared parameters.
            ' Invoke pairs values with parameters by position, so reordering one list without the
            ' other sends values under the wrong element names.
            Dim results() As Object = Me.Invoke("GetBaseDataForEmail", New Object() {SiteID, strDealerCode})
            ' Yields Nothing when the response element is empty, since CType passes Nothing
            ' through for a reference type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBaseDataForEmailAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Delegates to the overload below with no user state.
            Me.GetBaseDataForEmailAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBaseDataForEmailAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily wires the completion delegate for GetBaseDataForEmail. Later calls find it
            ' already set and skip the assignment.
            If (Me.GetBaseDataForEmailOperationCompleted Is Nothing) Then
                Me.GetBaseDataForEmailOperationCompleted = AddressOf Me.OnGetBaseDataForEmailOperationCompleted
            End If
            ' The same two values as the synchronous form are sent, in the same order.
            Me.InvokeAsync("GetBaseDataForEmail", New Object() {SiteID, strDealerCode}, Me.GetBaseDataForEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class once GetBaseDataForEmail finishes, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnGetBaseDataForEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBaseDataForEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure shows up in the event's Error property, not as an exception on the
                ' thread that started the call.
                RaiseEvent GetBaseDataForEmailCompleted(Me, New GetBaseDataForEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaleOrderDetailList(ByVal iSaleOrderDetailID As Integer, ByVal bAll As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Boolean bAll travels as its own element next to the ID and dealer code, in the
            ' order iSaleOrderDetailID, bAll, strDealerCode.
            Dim results() As Object = Me.Invoke("GetSaleOrderDetailList", New Object() {iSaleOrderDetailID, bAll, strDealerCode})
            ' The cast assumes the server returns a data set. Any other returned object would make
            ' CType throw an InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSaleOrderDetailListAsync(ByVal iSaleOrderDetailID As Integer, ByVal bAll As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as user state, so the completion event's UserState will be Nothing.
            Me.GetSaleOrderDetailListAsync(iSaleOrderDetailID, bAll, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSaleOrderDetailListAsync(ByVal iSaleOrderDetailID As Integer, ByVal bAll As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field for GetSaleOrderDetailList is filled on first use only.
            If (Me.GetSaleOrderDetailListOperationCompleted Is Nothing) Then
                Me.GetSaleOrderDetailListOperationCompleted = AddressOf Me.OnGetSaleOrderDetailListOperationCompleted
            End If
            ' Keeps the same three-value order as the synchronous call.
            Me.InvokeAsync("GetSaleOrderDetailList", New Object() {iSaleOrderDetailID, bAll, strDealerCode}, Me.GetSaleOrderDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class callback into the GetSaleOrderDetailListCompleted event.
        ''' </summary>
        Private Sub OnGetSaleOrderDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSaleOrderDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged.
                RaiseEvent GetSaleOrderDetailListCompleted(Me, New GetSaleOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryCommissionDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryCommissionDelete(ByVal iProductCategoryCommissionID As Integer, ByVal strDealerCode As String) As Boolean
            ' Unlike the list operations, this one returns a Boolean rather than a data set.
            Dim results() As Object = Me.Invoke("ProductCategoryCommissionDelete", New Object() {iProductCategoryCommissionID, strDealerCode})
            ' In Visual Basic, CType of Nothing to Boolean gives False, so a reply with no value
            ' reads the same as a delete the server reported as unsuccessful.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryCommissionDeleteAsync(ByVal iProductCategoryCommissionID As Integer, ByVal strDealerCode As String)
            ' Forwards to the user-state overload with Nothing.
            Me.ProductCategoryCommissionDeleteAsync(iProductCategoryCommissionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCategoryCommissionDeleteAsync(ByVal iProductCategoryCommissionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per client instance and reused for every delete started
            ' through it.
            If (Me.ProductCategoryCommissionDeleteOperationCompleted Is Nothing) Then
                Me.ProductCategoryCommissionDeleteOperationCompleted = AddressOf Me.OnProductCategoryCommissionDeleteOperationCompleted
            End If
            ' Sends the commission ID first, then the dealer code.
            Me.InvokeAsync("ProductCategoryCommissionDelete", New Object() {iProductCategoryCommissionID, strDealerCode}, Me.ProductCategoryCommissionDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductCategoryCommissionDelete.
        ''' </summary>
        Private Sub OnProductCategoryCommissionDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryCommissionDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome sits inside the forwarded Results array, not in a separate
                ' field.
                RaiseEvent ProductCategoryCommissionDeleteCompleted(Me, New ProductCategoryCommissionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TIllDrawerActivityReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TIllDrawerActivityReport(ByVal SiteID As Integer, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order is SiteID, ToDate, EmployeeID, FromDate, dealer code. The end date comes
            ' before the start date, so a positional caller who writes the dates in from-to order
            ' sends each date under the other element.
            Dim results() As Object = Me.Invoke("TIllDrawerActivityReport", New Object() {SiteID, ToDate, EmployeeID, FromDate, strDealerCode})
            ' The report comes back as a single data set, or Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TIllDrawerActivityReportAsync(ByVal SiteID As Integer, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String)
            ' Keeps the same unusual ToDate-before-FromDate order when forwarding.
            Me.TIllDrawerActivityReportAsync(SiteID, ToDate, EmployeeID, FromDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TIllDrawerActivityReportAsync(ByVal SiteID As Integer, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for TIllDrawerActivityReport.
            If (Me.TIllDrawerActivityReportOperationCompleted Is Nothing) Then
                Me.TIllDrawerActivityReportOperationCompleted = AddressOf Me.OnTIllDrawerActivityReportOperationCompleted
            End If
            ' Both Date values are serialized as XML date-times by the base class.
            Me.InvokeAsync("TIllDrawerActivityReport", New Object() {SiteID, ToDate, EmployeeID, FromDate, strDealerCode}, Me.TIllDrawerActivityReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the asynchronous TIllDrawerActivityReport call.
        ''' </summary>
        Private Sub OnTIllDrawerActivityReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.TIllDrawerActivityReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the report from the typed args after checking Error.
                RaiseEvent TIllDrawerActivityReportCompleted(Me, New TIllDrawerActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TIllDrawerActivityInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TIllDrawerActivityInsert(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal WorkstationID As Integer, ByVal [Date] As Date, ByVal Time As Date, ByVal strDealerCode As String)
            ' Because this is a Sub, the array Invoke returns is discarded. The call still blocks
            ' until the server replies and still throws on a fault. Date is bracketed only because
            ' it is a keyword, so the element sent is named Date, and Time is also a Date-typed
            ' value.
            Me.Invoke("TIllDrawerActivityInsert", New Object() {SiteID, EmployeeID, WorkstationID, [Date], Time, strDealerCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TIllDrawerActivityInsertAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal WorkstationID As Integer, ByVal [Date] As Date, ByVal Time As Date, ByVal strDealerCode As String)
            ' Forwards all six values and a Nothing user state.
            Me.TIllDrawerActivityInsertAsync(SiteID, EmployeeID, WorkstationID, [Date], Time, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TIllDrawerActivityInsertAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal WorkstationID As Integer, ByVal [Date] As Date, ByVal Time As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The insert gets its own delegate field, separate from the report's.
            If (Me.TIllDrawerActivityInsertOperationCompleted Is Nothing) Then
                Me.TIllDrawerActivityInsertOperationCompleted = AddressOf Me.OnTIllDrawerActivityInsertOperationCompleted
            End If
            ' The same six values are sent in the same order as the synchronous insert.
            Me.InvokeAsync("TIllDrawerActivityInsert", New Object() {SiteID, EmployeeID, WorkstationID, [Date], Time, strDealerCode}, Me.TIllDrawerActivityInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the insert, which has no return value to deliver.
        ''' </summary>
        Private Sub OnTIllDrawerActivityInsertOperationCompleted(ByVal arg As Object)
            If (Not (Me.TIllDrawerActivityInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the plain AsyncCompletedEventArgs with only error, cancellation and user
                ' state, and never reads invokeArgs.Results.
                RaiseEvent TIllDrawerActivityInsertCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForLoyalty", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerSearchForLoyalty(ByVal LoyaltyCardNumber As String, ByVal DealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute makes each request carry the value held in the
            ' cCalritroAuthenticationValue member. That member must be set before this call or the
            ' asynchronous form is started. The asynchronous call reuses this method's header
            ' settings by operation name.
            Dim results() As Object = Me.Invoke("CustomerSearchForLoyalty", New Object() {LoyaltyCardNumber, DealerCode})
            ' Returns the data set from the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchForLoyaltyAsync(ByVal LoyaltyCardNumber As String, ByVal DealerCode As String)
            ' Forwards with Nothing as user state. The authentication header is still taken from
            ' cCalritroAuthenticationValue.
            Me.CustomerSearchForLoyaltyAsync(LoyaltyCardNumber, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerSearchForLoyaltyAsync(ByVal LoyaltyCardNumber As String, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazily wires the CustomerSearchForLoyalty completion delegate.
            If (Me.CustomerSearchForLoyaltyOperationCompleted Is Nothing) Then
                Me.CustomerSearchForLoyaltyOperationCompleted = AddressOf Me.OnCustomerSearchForLoyaltyOperationCompleted
            End If
            ' Sends the card number first, then DealerCode, matching the synchronous form.
            Me.InvokeAsync("CustomerSearchForLoyalty", New Object() {LoyaltyCardNumber, DealerCode}, Me.CustomerSearchForLoyaltyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the loyalty search completion.
        ''' </summary>
        Private Sub OnCustomerSearchForLoyaltyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchForLoyaltyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the outcome into CustomerSearchForLoyaltyCompletedEventArgs, leaving the
                ' error check to subscribers.
                RaiseEvent CustomerSearchForLoyaltyCompleted(Me, New CustomerSearchForLoyaltyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadPromotions", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function LoadPromotions(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String) As System.Data.DataSet
            ' This also sends the cCalritroAuthenticationValue header. Unlike most calls here, the
            ' dealer code is named DealerCode and comes last, after the loyalty card number.
            Dim results() As Object = Me.Invoke("LoadPromotions", New Object() {CustomerID, SiteID, ChannelID, LoyaltyCardNumber, DealerCode})
            ' The promotions arrive as one data set in the first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadPromotionsAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String)
            ' Forwards all five values and Nothing as user state.
            Me.LoadPromotionsAsync(CustomerID, SiteID, ChannelID, LoyaltyCardNumber, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadPromotionsAsync(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal LoyaltyCardNumber As String, ByVal DealerCode As String, ByVal userState As Object)
            ' Reuses one delegate per client for every LoadPromotions call.
            If (Me.LoadPromotionsOperationCompleted Is Nothing) Then
                Me.LoadPromotionsOperationCompleted = AddressOf Me.OnLoadPromotionsOperationCompleted
            End If
            ' Keeps the order CustomerID, SiteID, ChannelID, LoyaltyCardNumber, DealerCode, and
            ' Invoke relies on it by position.
            Me.InvokeAsync("LoadPromotions", New Object() {CustomerID, SiteID, ChannelID, LoyaltyCardNumber, DealerCode}, Me.LoadPromotionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadPromotions.
        ''' </summary>
        Private Sub OnLoadPromotionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadPromotionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LoadPromotionsCompleted with the forwarded results and status.
                RaiseEvent LoadPromotionsCompleted(Me, New LoadPromotionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadWelcomeLetterSaleDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadWelcomeLetterSaleDetails(ByVal DealarCode As String, ByVal SaleOrderID As String) As System.Data.DataSet
            ' Here the dealer code goes first, and the sale order ID is sent as a String rather
            ' than an Integer.
            Dim results() As Object = Me.Invoke("LoadWelcomeLetterSaleDetails", New Object() {DealarCode, SaleOrderID})
            ' Casts the first result to a data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadWelcomeLetterSaleDetailsAsync(ByVal DealarCode As String, ByVal SaleOrderID As String)
            ' Forwards the two strings and Nothing as user state.
            Me.LoadWelcomeLetterSaleDetailsAsync(DealarCode, SaleOrderID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadWelcomeLetterSaleDetailsAsync(ByVal DealarCode As String, ByVal SaleOrderID As String, ByVal userState As Object)
            ' Creates the completion delegate for LoadWelcomeLetterSaleDetails on first use.
            If (Me.LoadWelcomeLetterSaleDetailsOperationCompleted Is Nothing) Then
                Me.LoadWelcomeLetterSaleDetailsOperationCompleted = AddressOf Me.OnLoadWelcomeLetterSaleDetailsOperationCompleted
            End If
            ' Keeps DealarCode before SaleOrderID, as the synchronous form does.
            Me.InvokeAsync("LoadWelcomeLetterSaleDetails", New Object() {DealarCode, SaleOrderID}, Me.LoadWelcomeLetterSaleDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the welcome letter sale details completion.
        ''' </summary>
        Private Sub OnLoadWelcomeLetterSaleDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadWelcomeLetterSaleDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged.
                RaiseEvent LoadWelcomeLetterSaleDetailsCompleted(Me, New LoadWelcomeLetterSaleDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadWelcomeLetterSaleDetailsWeb", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadWelcomeLetterSaleDetailsWeb(ByVal dealerCode As String, ByVal salesOrderID As Integer, ByVal connectioID As Integer, ByVal templateID As Integer) As System.Data.DataSet
            ' Unlike LoadWelcomeLetterSaleDetails, the order ID is an Integer here, followed by
            ' connectioID and templateID, and each value goes out as its own element.
            Dim results() As Object = Me.Invoke("LoadWelcomeLetterSaleDetailsWeb", New Object() {dealerCode, salesOrderID, connectioID, templateID})
            ' Returns the first result as a data set, or Nothing if the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadWelcomeLetterSaleDetailsWebAsync(ByVal dealerCode As String, ByVal salesOrderID As Integer, ByVal connectioID As Integer, ByVal templateID As Integer)
            ' Forwards all four values and Nothing as user state.
            Me.LoadWelcomeLetterSaleDetailsWebAsync(dealerCode, salesOrderID, connectioID, templateID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadWelcomeLetterSaleDetailsWebAsync(ByVal dealerCode As String, ByVal salesOrderID As Integer, ByVal connectioID As Integer, ByVal templateID As Integer, ByVal userState As Object)
            ' This operation has its own delegate field, so it does not share a callback with the
            ' non-Web variant.
            If (Me.LoadWelcomeLetterSaleDetailsWebOperationCompleted Is Nothing) Then
                Me.LoadWelcomeLetterSaleDetailsWebOperationCompleted = AddressOf Me.OnLoadWelcomeLetterSaleDetailsWebOperationCompleted
            End If
            ' Sends the four values in declared order.
            Me.InvokeAsync("LoadWelcomeLetterSaleDetailsWeb", New Object() {dealerCode, salesOrderID, connectioID, templateID}, Me.LoadWelcomeLetterSaleDetailsWebOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoadWelcomeLetterSaleDetailsWeb.
        ''' </summary>
        Private Sub OnLoadWelcomeLetterSaleDetailsWebOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadWelcomeLetterSaleDetailsWebCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the typed event with the untouched outcome fields.
                RaiseEvent LoadWelcomeLetterSaleDetailsWebCompleted(Me, New LoadWelcomeLetterSaleDetailsWebCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/getExternalSupplierDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getExternalSupplierDetails(ByVal dealerCode As String, ByVal externalSupplierID As Integer) As System.Data.DataSet
            ' The name string keeps its lower-case first letter, because Invoke must find this
            ' exact method name to read its SOAP attribute.
            Dim results() As Object = Me.Invoke("getExternalSupplierDetails", New Object() {dealerCode, externalSupplierID})
            ' Casts the single return value to a data set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getExternalSupplierDetailsAsync(ByVal dealerCode As String, ByVal externalSupplierID As Integer)
            ' Forwards with Nothing as user state.
            Me.getExternalSupplierDetailsAsync(dealerCode, externalSupplierID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getExternalSupplierDetailsAsync(ByVal dealerCode As String, ByVal externalSupplierID As Integer, ByVal userState As Object)
            ' Lazily assigns the handler whose name keeps the lower-case g after On.
            If (Me.getExternalSupplierDetailsOperationCompleted Is Nothing) Then
                Me.getExternalSupplierDetailsOperationCompleted = AddressOf Me.OngetExternalSupplierDetailsOperationCompleted
            End If
            ' Sends the dealer code first and externalSupplierID second.
            Me.InvokeAsync("getExternalSupplierDetails", New Object() {dealerCode, externalSupplierID}, Me.getExternalSupplierDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getExternalSupplierDetails.
        ''' </summary>
        Private Sub OngetExternalSupplierDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getExternalSupplierDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getExternalSupplierDetailsCompleted with Results, Error, Cancelled and
                ' UserState as the base class supplied them.
                RaiseEvent getExternalSupplierDetailsCompleted(Me, New getExternalSupplierDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
