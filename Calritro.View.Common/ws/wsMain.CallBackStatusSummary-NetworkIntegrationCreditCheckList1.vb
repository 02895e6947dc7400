' Client-side SOAP calls for a group of wsMain service operations: call-back status reports,
' inventory lists by product, despatch collection email data, reference data translation saves and
' network integration credit checks. Each operation has the same shape. A blocking function passes
' its arguments, in declared order, to the inherited Invoke and casts the first element of the
' returned array. A no-state Async overload forwards Nothing as the state, and the state-taking
' overload creates its completion delegate on first use and calls InvokeAsync. A private handler
' then turns the library's InvokeCompletedEventArgs into a typed event, and the per-operation
' delegate fields are the only state shared across calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub ReferenceDataTranslationSaveAsync(ByVal dsReferenceDataInEnglish As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created only when the field is still Nothing, so every later
            ' asynchronous save reuses the same callback instead of building a new one per call.
            If (Me.ReferenceDataTranslationSaveOperationCompleted Is Nothing) Then
                Me.ReferenceDataTranslationSaveOperationCompleted = AddressOf Me.OnReferenceDataTranslationSaveOperationCompleted
            End If
            ' The object array must match the server operation's parameters in count and order,
            ' here the DataSet first and the dealer code second. userState is passed through
            ' untouched to the completion handler and on to subscribers, so a caller can match
            ' results to requests when several saves are outstanding; it is also the value
            ' CancelAsync takes to cancel this call.
            Me.InvokeAsync("ReferenceDataTranslationSave", New Object() {dsReferenceDataInEnglish, strDealerCode}, Me.ReferenceDataTranslationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the request finishes, posting it through the synchronization
        ''' context that was current when the call started. The parameter is typed Object because of
        ''' the callback delegate's signature, so it has to be cast back before use.
        ''' </summary>
        Private Sub OnReferenceDataTranslationSaveOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed, the outcome is dropped silently, including any error or
            ' cancellation, so a caller that needs to see failures must attach a handler before
            ' starting the call.
            If (Not (Me.ReferenceDataTranslationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on in that order; when Error
                ' is set or Cancelled is true, the Results array may hold no usable value, so
                ' handlers need to check those two first.
                RaiseEvent ReferenceDataTranslationSaveCompleted(Me, New ReferenceDataTranslationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallBackStatusSummary", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallBackStatusSummary(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke writes the seven values as child elements of a wrapped, literal request,
            ' using each parameter name as the element name (pSiteID becomes a pSiteID element).
            ' It then blocks the calling thread until the response arrives. A SOAP fault comes
            ' back as an exception from Invoke, so the cast below is reached only on success.
            Dim results() As Object = Me.Invoke("CallBackStatusSummary", New Object() {pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode})
            ' The return value sits at index 0 of the results; there are no ByRef parameters, so
            ' nothing else is read. A Nothing element passes through CType as a Nothing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallBackStatusSummaryAsync(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means the completion event carries no state, so
            ' handlers cannot tell this call apart from other stateless calls to the same
            ' operation.
            Me.CallBackStatusSummaryAsync(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallBackStatusSummaryAsync(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy setup as the other operations: the field is assigned once and then kept,
            ' so the handler below serves every asynchronous CallBackStatusSummary request on this
            ' instance.
            If (Me.CallBackStatusSummaryOperationCompleted Is Nothing) Then
                Me.CallBackStatusSummaryOperationCompleted = AddressOf Me.OnCallBackStatusSummaryOperationCompleted
            End If
            ' This array mirrors the blocking call value for value, so the synchronous and
            ' asynchronous paths reach the same server operation with the same parameter layout.
            Me.InvokeAsync("CallBackStatusSummary", New Object() {pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode}, Me.CallBackStatusSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallBackStatusSummaryOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing field, which is Nothing until some code adds a
            ' handler to CallBackStatusSummaryCompleted.
            If (Not (Me.CallBackStatusSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result is not unpacked here; it stays inside invokeArgs.Results and
                ' is handed to the typed args along with the error and cancel flags.
                RaiseEvent CallBackStatusSummaryCompleted(Me, New CallBackStatusSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetDetailedCallBackStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDetailedCallBackStatus(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same seven filter values as CallBackStatusSummary, in the same order, so
            ' one set of filters can be passed to both calls to get a summary and its detail rows;
            ' only the operation name differs.
            Dim results() As Object = Me.Invoke("GetDetailedCallBackStatus", New Object() {pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode})
            ' As with the summary call, a fault throws from Invoke before this cast, and a Nothing
            ' result comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDetailedCallBackStatusAsync(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String)
            ' Stateless convenience form; it relies on the state-taking overload below for all the
            ' actual setup.
            Me.GetDetailedCallBackStatusAsync(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDetailedCallBackStatusAsync(ByVal pFromDate As Date, ByVal pToDate As Date, ByVal pSiteID As Integer, ByVal pCampaignName As String, ByVal pProspectStatusID As Integer, ByVal pCampaignGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate for the detailed report is kept separate from the summary's,
            ' so running both calls at once raises each call's own event.
            If (Me.GetDetailedCallBackStatusOperationCompleted Is Nothing) Then
                Me.GetDetailedCallBackStatusOperationCompleted = AddressOf Me.OnGetDetailedCallBackStatusOperationCompleted
            End If
            ' The operation name string must stay identical to the proxy method's name, because
            ' Invoke and InvokeAsync use it to find that method's SOAP metadata.
            Me.InvokeAsync("GetDetailedCallBackStatus", New Object() {pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode}, Me.GetDetailedCallBackStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GetDetailedCallBackStatus request, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnGetDetailedCallBackStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDetailedCallBackStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the sender as Me, so a handler shared by several proxy instances
                ' can tell which one completed.
                RaiseEvent GetDetailedCallBackStatusCompleted(Me, New GetDetailedCallBackStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryByteListByProducts", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryByteListByProducts(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Returns raw bytes rather than a DataSet. The base64Binary data type on the return
            ' element means the bytes travel as base64 text and are decoded back into a Byte array
            ' before Invoke returns. strProductIDs goes out as a single string, so any list of IDs
            ' must already be joined in the form the server expects.
            Dim results() As Object = Me.Invoke("InventoryByteListByProducts", New Object() {SiteID, strProductIDs, DealerCode})
            ' A Nothing element gives a Nothing array, so callers need to check for Nothing before
            ' reading Length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub InventoryByteListByProductsAsync(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String)
            ' The third parameter is named DealerCode, not strDealerCode, and in wrapped literal
            ' style that name becomes the request element name, so it must stay as the server
            ' declares it.
            Me.InventoryByteListByProductsAsync(SiteID, strProductIDs, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventoryByteListByProductsAsync(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazily creates the byte-list completion delegate, once per proxy instance.
            If (Me.InventoryByteListByProductsOperationCompleted Is Nothing) Then
                Me.InventoryByteListByProductsOperationCompleted = AddressOf Me.OnInventoryByteListByProductsOperationCompleted
            End If
            ' Argument order is site, product IDs, dealer code, the same as the blocking call
            ' above.
            Me.InvokeAsync("InventoryByteListByProducts", New Object() {SiteID, strProductIDs, DealerCode}, Me.InventoryByteListByProductsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished byte-list request into its typed event; the Byte array itself stays
        ''' in Results.
        ''' </summary>
        Private Sub OnInventoryByteListByProductsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the downloaded bytes are discarded.
            If (Not (Me.InventoryByteListByProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryByteListByProductsCompleted(Me, New InventoryByteListByProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListByProducts", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListByProducts(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same inputs as InventoryByteListByProducts, but the result comes back as a DataSet.
            ' The dealer code element here is strDealerCode, because the wire element names follow
            ' each method's own parameter names.
            Dim results() As Object = Me.Invoke("InventoryListByProducts", New Object() {SiteID, strProductIDs, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InventoryListByProductsAsync(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal strDealerCode As String)
            ' Stateless form of the DataSet inventory call, forwarding Nothing as the state.
            Me.InventoryListByProductsAsync(SiteID, strProductIDs, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventoryListByProductsAsync(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is assigned once and then kept for every later asynchronous inventory list
            ' request.
            If (Me.InventoryListByProductsOperationCompleted Is Nothing) Then
                Me.InventoryListByProductsOperationCompleted = AddressOf Me.OnInventoryListByProductsOperationCompleted
            End If
            ' userState is the only value that goes to the completion handler unchanged rather
            ' than to the server.
            Me.InvokeAsync("InventoryListByProducts", New Object() {SiteID, strProductIDs, strDealerCode}, Me.InventoryListByProductsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InventoryListByProductsCompleted with the outcome of the asynchronous call.
        ''' </summary>
        Private Sub OnInventoryListByProductsOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListByProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the library args, so handlers see
                ' exactly what InvokeAsync reported.
                RaiseEvent InventoryListByProductsCompleted(Me, New InventoryListByProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeapatchCollectionPendingEmailDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeapatchCollectionPendingEmailDataList(ByVal iDespatchID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation is spelled Deapatch in both the attribute action and this string; both
            ' must match exactly for the proxy to find the method's metadata and for the server to
            ' recognise the action.
            Dim results() As Object = Me.Invoke("DeapatchCollectionPendingEmailDataList", New Object() {iDespatchID, iSaleOrderID, strDealerCode})
            ' The returned DataSet is whatever the server built for the despatch and sale order
            ' pair; the cast adds no checks of its own.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeapatchCollectionPendingEmailDataListAsync(ByVal iDespatchID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Stateless form; it passes Nothing as userState to the overload below.
            Me.DeapatchCollectionPendingEmailDataListAsync(iDespatchID, iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeapatchCollectionPendingEmailDataListAsync(ByVal iDespatchID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Kept in its own field, so completions for this operation never reach another
            ' operation's event.
            If (Me.DeapatchCollectionPendingEmailDataListOperationCompleted Is Nothing) Then
                Me.DeapatchCollectionPendingEmailDataListOperationCompleted = AddressOf Me.OnDeapatchCollectionPendingEmailDataListOperationCompleted
            End If
            ' The despatch ID goes first and the sale order ID second; since both are Integer,
            ' swapping them would compile but send the wrong values.
            Me.InvokeAsync("DeapatchCollectionPendingEmailDataList", New Object() {iDespatchID, iSaleOrderID, strDealerCode}, Me.DeapatchCollectionPendingEmailDataListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completed despatch email request into the typed
        ''' DeapatchCollectionPendingEmailDataListCompleted event.
        ''' </summary>
        Private Sub OnDeapatchCollectionPendingEmailDataListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeapatchCollectionPendingEmailDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeapatchCollectionPendingEmailDataListCompleted(Me, New DeapatchCollectionPendingEmailDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkIntegrationCreditCheckSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' Sends a whole DataSet to the server and gets back an Integer; what that number means
            ' is decided by the server.
            Dim results() As Object = Me.Invoke("NetworkIntegrationCreditCheckSave", New Object() {ds, strDealerCode})
            ' CType unboxes the value at index 0 into an Integer.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Nothing as the state, so handlers of this save cannot tell overlapping
            ' stateless saves apart.
            Me.NetworkIntegrationCreditCheckSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The save's completion delegate is set up once and reused for each later asynchronous
            ' save.
            If (Me.NetworkIntegrationCreditCheckSaveOperationCompleted Is Nothing) Then
                Me.NetworkIntegrationCreditCheckSaveOperationCompleted = AddressOf Me.OnNetworkIntegrationCreditCheckSaveOperationCompleted
            End If
            ' The DataSet goes into the argument array by reference, and the call serializes it as
            ' part of the request.
            Me.InvokeAsync("NetworkIntegrationCreditCheckSave", New Object() {ds, strDealerCode}, Me.NetworkIntegrationCreditCheckSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles every completed asynchronous credit check save, successful or not.
        ''' </summary>
        Private Sub OnNetworkIntegrationCreditCheckSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkIntegrationCreditCheckSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays boxed inside Results until the typed args read it.
                RaiseEvent NetworkIntegrationCreditCheckSaveCompleted(Me, New NetworkIntegrationCreditCheckSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkIntegrationCreditCheckList(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' This four-argument form and the five-argument overload further down share a name in
            ' .NET, but they are published under different message names, which is what keeps them
            ' apart on the wire and in Invoke.
            Dim results() As Object = Me.Invoke("NetworkIntegrationCreditCheckList", New Object() {CustomerID, NetworkID, PhoneNumber, strDealerCode})
            ' Returns the credit check rows for the given customer, network and phone number
            ' exactly as the server sends them.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckListAsync(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String)
            ' Stateless form of the four-argument list call.
            Me.NetworkIntegrationCreditCheckListAsync(CustomerID, NetworkID, PhoneNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckListAsync(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Only the four-argument list operation uses this delegate.
            If (Me.NetworkIntegrationCreditCheckListOperationCompleted Is Nothing) Then
                Me.NetworkIntegrationCreditCheckListOperationCompleted = AddressOf Me.OnNetworkIntegrationCreditCheckListOperationCompleted
            End If
            ' The four values are sent in declared order: customer, network, phone number, dealer
            ' code.
            Me.InvokeAsync("NetworkIntegrationCreditCheckList", New Object() {CustomerID, NetworkID, PhoneNumber, strDealerCode}, Me.NetworkIntegrationCreditCheckListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NetworkIntegrationCreditCheckListCompleted once the asynchronous list request
        ''' ends.
        ''' </summary>
        Private Sub OnNetworkIntegrationCreditCheckListOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkIntegrationCreditCheckListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NetworkIntegrationCreditCheckListCompleted(Me, New NetworkIntegrationCreditCheckListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckListByID", RequestElementName:="NetworkIntegrationCreditCheckListByID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="NetworkIntegrationCreditCheckListByIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListNetworkIntegrationCreditCheckByID(ByVal NetworkIntegCreditCheckID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("NetworkIntegrationCreditCheckListByIDResult")> System.Data.DataSet
            ' Here the .NET name differs from the wire names: the attribute's request and response
            ' element names and the XmlElement on the return value map it to
            ' NetworkIntegrationCreditCheckListByID. Invoke is still passed the .NET name, because
            ' that is the key the proxy uses to find its own metadata.
            Dim results() As Object = Me.Invoke("ListNetworkIntegrationCreditCheckByID", New Object() {NetworkIntegCreditCheckID, strDealerCode})
            ' The result element NetworkIntegrationCreditCheckListByIDResult is read into this
            ' DataSet through the return value's XmlElement attribute.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListNetworkIntegrationCreditCheckByIDAsync(ByVal NetworkIntegCreditCheckID As Integer, ByVal strDealerCode As String)
            ' Uses the .NET name, matching the blocking method, not the wire element name.
            Me.ListNetworkIntegrationCreditCheckByIDAsync(NetworkIntegCreditCheckID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListNetworkIntegrationCreditCheckByIDAsync(ByVal NetworkIntegCreditCheckID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field follows the .NET method name, so it stays separate from the
            ' four-argument list operation's field.
            If (Me.ListNetworkIntegrationCreditCheckByIDOperationCompleted Is Nothing) Then
                Me.ListNetworkIntegrationCreditCheckByIDOperationCompleted = AddressOf Me.OnListNetworkIntegrationCreditCheckByIDOperationCompleted
            End If
            ' As in the blocking call, InvokeAsync is given the .NET name, and the attribute turns
            ' it into the wire element names.
            Me.InvokeAsync("ListNetworkIntegrationCreditCheckByID", New Object() {NetworkIntegCreditCheckID, strDealerCode}, Me.ListNetworkIntegrationCreditCheckByIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListNetworkIntegrationCreditCheckByIDCompleted with the single-record lookup's
        ''' outcome.
        ''' </summary>
        Private Sub OnListNetworkIntegrationCreditCheckByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListNetworkIntegrationCreditCheckByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListNetworkIntegrationCreditCheckByIDCompleted(Me, New ListNetworkIntegrationCreditCheckByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckStatusUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkIntegrationCreditCheckStatusUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' Same shape as NetworkIntegrationCreditCheckSave, a DataSet and dealer code in and an
            ' Integer out, but it targets the status update operation.
            Dim results() As Object = Me.Invoke("NetworkIntegrationCreditCheckStatusUpdate", New Object() {ds, strDealerCode})
            ' A fault from the server throws before this unboxing, so no default value is
            ' returned.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckStatusUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Stateless form of the status update; it forwards Nothing as the state.
            Me.NetworkIntegrationCreditCheckStatusUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckStatusUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The status update's completion delegate is created once and kept.
            If (Me.NetworkIntegrationCreditCheckStatusUpdateOperationCompleted Is Nothing) Then
                Me.NetworkIntegrationCreditCheckStatusUpdateOperationCompleted = AddressOf Me.OnNetworkIntegrationCreditCheckStatusUpdateOperationCompleted
            End If
            ' The argument order must stay DataSet then dealer code, matching the server's
            ' parameter order.
            Me.InvokeAsync("NetworkIntegrationCreditCheckStatusUpdate", New Object() {ds, strDealerCode}, Me.NetworkIntegrationCreditCheckStatusUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NetworkIntegrationCreditCheckStatusUpdateCompleted for the finished update
        ''' request.
        ''' </summary>
        Private Sub OnNetworkIntegrationCreditCheckStatusUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkIntegrationCreditCheckStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NetworkIntegrationCreditCheckStatusUpdateCompleted(Me, New NetworkIntegrationCreditCheckStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCreditResults", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCreditResults(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal SiteID As Integer, ByVal iCreditCheckStatus As Integer, ByVal iConnected As Integer, ByVal iConnectionType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iCreditCheckStatus, iConnected and iConnectionType are sent as plain integers; the
            ' server decides what each value selects. The two dates bound the range and go first.
            Dim results() As Object = Me.Invoke("ListCreditResults", New Object() {dtDateFrom, dtDateTo, SiteID, iCreditCheckStatus, iConnected, iConnectionType, strDealerCode})
            ' The credit results DataSet is returned as the server sent it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCreditResultsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal SiteID As Integer, ByVal iCreditCheckStatus As Integer, ByVal iConnected As Integer, ByVal iConnectionType As Integer, ByVal strDealerCode As String)
            ' Stateless form; all seven filter values are forwarded unchanged.
            Me.ListCreditResultsAsync(dtDateFrom, dtDateTo, SiteID, iCreditCheckStatus, iConnected, iConnectionType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCreditResultsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal SiteID As Integer, ByVal iCreditCheckStatus As Integer, ByVal iConnected As Integer, ByVal iConnectionType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Gives the credit results listing its own completion delegate, created on first use.
            If (Me.ListCreditResultsOperationCompleted Is Nothing) Then
                Me.ListCreditResultsOperationCompleted = AddressOf Me.OnListCreditResultsOperationCompleted
            End If
            ' The seven-element array must keep the blocking call's order, or the Integer filters
            ' would be sent into the wrong elements.
            Me.InvokeAsync("ListCreditResults", New Object() {dtDateFrom, dtDateTo, SiteID, iCreditCheckStatus, iConnected, iConnectionType, strDealerCode}, Me.ListCreditResultsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ListCreditResultsCompleted with the outcome of the asynchronous listing.
        ''' </summary>
        Private Sub OnListCreditResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListCreditResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCreditResultsCompleted(Me, New ListCreditResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="NetworkIntegrationCreditCheckList1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckListFilterB"& _ 
            "yConnectionType", RequestElementName:="NetworkIntegrationCreditCheckListFilterByConnectionType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="NetworkIntegrationCreditCheckListFilterByConnectionTypeResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkIntegrationCreditCheckList(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal ConnectionType As Integer) As <System.Xml.Serialization.XmlElementAttribute("NetworkIntegrationCreditCheckListFilterByConnectionTypeResult")> _
            System.Data.DataSet
            ' Invoke gets the MessageName rather than the .NET name, because two public methods
            ' here are called NetworkIntegrationCreditCheckList and the proxy keys its method
            ' metadata by message name. With the plain name, the lookup would find the
            ' four-argument operation, whose parameters do not match these five values.
            Dim results() As Object = Me.Invoke("NetworkIntegrationCreditCheckList1", New Object() {CustomerID, NetworkID, PhoneNumber, strDealerCode, ConnectionType})
            ' The result element NetworkIntegrationCreditCheckListFilterByConnectionTypeResult is
            ' read into this DataSet and returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationCreditCheckList1Async(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal ConnectionType As Integer)
            ' Its name carries the 1 suffix so that the asynchronous methods stay distinct from
            ' the four-argument list's; it forwards Nothing as userState, like the other stateless
            ' overloads.
            Me.NetworkIntegrationCreditCheckList1Async(CustomerID, NetworkID, PhoneNumber, strDealerCode, ConnectionType, Nothing)
        End Sub
        
    End Class
    
End Namespace
