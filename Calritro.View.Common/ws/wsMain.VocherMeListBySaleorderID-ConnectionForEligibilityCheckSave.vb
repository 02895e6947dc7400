' Client-side calls to a SOAP web service, with each remote operation offered in a blocking form
' and an event-based asynchronous form. A blocking function passes an operation name and an
' argument array to the inherited Invoke. Invoke serializes the arguments as a document-literal
' wrapped request, waits for the reply and returns an object array, and the function casts the
' first item to its declared type. Each asynchronous pair forwards to an overload that stores a
' completion callback in a class field on first use and then starts InvokeAsync. When the reply
' arrives, the matching completion handler wraps the outcome in a typed event-args object and
' raises the operation's completed event. The operation name string, the argument order and the
' attributed blocking function must agree, because the proxy matches them by name and by position.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub SaleProductDataByteListBySiteAsync(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The callback field is filled on first use and reused afterwards, so repeated calls
            ' do not build a new delegate. The field belongs to the proxy instance, so every
            ' pending call of this operation on that instance shares the same handler.
            If (Me.SaleProductDataByteListBySiteOperationCompleted Is Nothing) Then
                Me.SaleProductDataByteListBySiteOperationCompleted = AddressOf Me.OnSaleProductDataByteListBySiteOperationCompleted
            End If
            ' Arguments are bound by position, so the array must follow the order ProductID,
            ' CountryID, SiteID, DealerCode. userState travels unchanged to the completed event.
            ' It is also the object CancelAsync takes to pick this call, so give each outstanding
            ' call its own object.
            Me.InvokeAsync("SaleProductDataByteListBySite", New Object() {ProductID, CountryID, SiteID, DealerCode}, Me.SaleProductDataByteListBySiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. It is posted to the synchronization context captured
        ''' when the call started, so in a UI application it runs on the UI thread.
        ''' </summary>
        Private Sub OnSaleProductDataByteListBySiteOperationCompleted(ByVal arg As Object)
            ' The Event suffix names the hidden delegate field behind the event. With no
            ' subscribers the reply is dropped, including any Error, so subscribe before starting
            ' the call if the outcome matters.
            If (Not (Me.SaleProductDataByteListBySiteCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs as a plain Object, and the cast
                ' recovers Results, Error, Cancelled and UserState from it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over and the typed args class reads the reply
                ' from it. Error and Cancelled travel alongside, so a handler should check them
                ' before reading a result.
                RaiseEvent SaleProductDataByteListBySiteCompleted(Me, New SaleProductDataByteListBySiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VocherMeListBySaleorderID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VocherMeListBySaleorderID(ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives or the proxy's Timeout expires. A
            ' SOAP fault surfaces as SoapException and a transport failure as WebException, and
            ' neither is caught here. Example: SaleOrderID 42 with DealerCode "D1" goes out as
            ' {42, "D1"}, in that order.
            Dim results() As Object = Me.Invoke("VocherMeListBySaleorderID", New Object() {SaleOrderID, DealerCode})
            ' results(0) holds the return value. CType throws InvalidCastException if the reply
            ' deserializes to another type, and it passes Nothing through when no DataSet comes
            ' back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VocherMeListBySaleorderIDAsync(ByVal SaleOrderID As Integer, ByVal DealerCode As String)
            ' Passes Nothing as userState, so a handler cannot tell this call apart from other
            ' concurrent calls of the same operation.
            Me.VocherMeListBySaleorderIDAsync(SaleOrderID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VocherMeListBySaleorderIDAsync(ByVal SaleOrderID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Same lazy, once-per-instance setup of the callback as for the other operations.
            If (Me.VocherMeListBySaleorderIDOperationCompleted Is Nothing) Then
                Me.VocherMeListBySaleorderIDOperationCompleted = AddressOf Me.OnVocherMeListBySaleorderIDOperationCompleted
            End If
            ' Returns at once. The DataSet reaches the caller only through the completed event.
            Me.InvokeAsync("VocherMeListBySaleorderID", New Object() {SaleOrderID, DealerCode}, Me.VocherMeListBySaleorderIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event only when a handler is attached. Otherwise the result and any error are
        ''' discarded.
        ''' </summary>
        Private Sub OnVocherMeListBySaleorderIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.VocherMeListBySaleorderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied straight from the base-class
                ' arguments.
                RaiseEvent VocherMeListBySaleorderIDCompleted(Me, New VocherMeListBySaleorderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VocherMeRepost", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VocherMeRepost(ByVal SaleOrderID As Integer, ByVal SaleOrderItemID As Integer, ByVal VoucherRef As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Pdf() As Byte, ByVal DealerCode As String) As String
            ' The XmlElement attribute on Pdf makes it travel as base64 text, which is about 4n/3
            ' characters for n bytes. For example, a 300000-byte file becomes 400000 characters of
            ' request body. The five values follow signature order.
            Dim results() As Object = Me.Invoke("VocherMeRepost", New Object() {SaleOrderID, SaleOrderItemID, VoucherRef, Pdf, DealerCode})
            ' The String reply is returned as received. A missing value comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VocherMeRepostAsync(ByVal SaleOrderID As Integer, ByVal SaleOrderItemID As Integer, ByVal VoucherRef As String, ByVal Pdf() As Byte, ByVal DealerCode As String)
            ' Forwards to the six-argument overload with Nothing as userState.
            Me.VocherMeRepostAsync(SaleOrderID, SaleOrderItemID, VoucherRef, Pdf, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VocherMeRepostAsync(ByVal SaleOrderID As Integer, ByVal SaleOrderItemID As Integer, ByVal VoucherRef As String, ByVal Pdf() As Byte, ByVal DealerCode As String, ByVal userState As Object)
            ' Creates the repost callback only once per proxy instance.
            If (Me.VocherMeRepostOperationCompleted Is Nothing) Then
                Me.VocherMeRepostOperationCompleted = AddressOf Me.OnVocherMeRepostOperationCompleted
            End If
            ' The Pdf array is referenced by the argument array rather than serialized at this
            ' point, so altering it before the request is written could change what is sent.
            Me.InvokeAsync("VocherMeRepost", New Object() {SaleOrderID, SaleOrderItemID, VoucherRef, Pdf, DealerCode}, Me.VocherMeRepostOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the repost reply to VocherMeRepostCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnVocherMeRepostOperationCompleted(ByVal arg As Object)
            If (Not (Me.VocherMeRepostCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the same Results array that the blocking call reads its
                ' String from.
                RaiseEvent VocherMeRepostCompleted(Me, New VocherMeRepostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyModernAuthConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyModernAuthConfigurationList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent, as a single-element array.
            Dim results() As Object = Me.Invoke("CompanyModernAuthConfigurationList", New Object() {strDealerCode})
            ' Returns the DataSet exactly as the service filled it. Nothing is passed through if
            ' no DataSet comes back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyModernAuthConfigurationListAsync(ByVal strDealerCode As String)
            ' Delegates with a Nothing state object.
            Me.CompanyModernAuthConfigurationListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyModernAuthConfigurationListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy callback setup, as for the other operations.
            If (Me.CompanyModernAuthConfigurationListOperationCompleted Is Nothing) Then
                Me.CompanyModernAuthConfigurationListOperationCompleted = AddressOf Me.OnCompanyModernAuthConfigurationListOperationCompleted
            End If
            ' The one-element array must still be an array, because InvokeAsync takes its
            ' parameters as Object().
            Me.InvokeAsync("CompanyModernAuthConfigurationList", New Object() {strDealerCode}, Me.CompanyModernAuthConfigurationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured synchronization context and then raises the typed completed event.
        ''' </summary>
        Private Sub OnCompanyModernAuthConfigurationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompanyModernAuthConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error before using the DataSet the args expose.
                RaiseEvent CompanyModernAuthConfigurationListCompleted(Me, New CompanyModernAuthConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ModerAuthSendEmail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModerAuthSendEmail(ByVal EmailFrom As String, ByVal EmailTo As String, ByVal Subject As String, ByVal Body As String, ByVal xclient_id As String, ByVal xclient_secret As String, ByVal xtenant As String, ByVal cc() As String, ByVal strAttachmentPath As String, ByVal isFromAddon As Boolean, ByVal strFileName As String) As Boolean
            ' Eleven values go in signature order, among them the client id, secret and tenant
            ' strings, the cc array, the attachment path and the Boolean flag. Keep this array
            ' aligned with the async overload's copy when adding a parameter.
            Dim results() As Object = Me.Invoke("ModerAuthSendEmail", New Object() {EmailFrom, EmailTo, Subject, Body, xclient_id, xclient_secret, xtenant, cc, strAttachmentPath, isFromAddon, strFileName})
            ' Converts results(0) to Boolean. If it came back Nothing, CType yields False, so a
            ' missing reply reads the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModerAuthSendEmailAsync(ByVal EmailFrom As String, ByVal EmailTo As String, ByVal Subject As String, ByVal Body As String, ByVal xclient_id As String, ByVal xclient_secret As String, ByVal xtenant As String, ByVal cc() As String, ByVal strAttachmentPath As String, ByVal isFromAddon As Boolean, ByVal strFileName As String)
            ' Forwards every argument plus Nothing as userState to the twelve-argument overload.
            Me.ModerAuthSendEmailAsync(EmailFrom, EmailTo, Subject, Body, xclient_id, xclient_secret, xtenant, cc, strAttachmentPath, isFromAddon, strFileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModerAuthSendEmailAsync(ByVal EmailFrom As String, ByVal EmailTo As String, ByVal Subject As String, ByVal Body As String, ByVal xclient_id As String, ByVal xclient_secret As String, ByVal xtenant As String, ByVal cc() As String, ByVal strAttachmentPath As String, ByVal isFromAddon As Boolean, ByVal strFileName As String, ByVal userState As Object)
            ' Creates the email callback only once per proxy instance.
            If (Me.ModerAuthSendEmailOperationCompleted Is Nothing) Then
                Me.ModerAuthSendEmailOperationCompleted = AddressOf Me.OnModerAuthSendEmailOperationCompleted
            End If
            ' Mirrors the blocking call's argument array. The two must stay in the same order, or
            ' the service receives values under the wrong parameter names.
            Me.InvokeAsync("ModerAuthSendEmail", New Object() {EmailFrom, EmailTo, Subject, Body, xclient_id, xclient_secret, xtenant, cc, strAttachmentPath, isFromAddon, strFileName}, Me.ModerAuthSendEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ModerAuthSendEmailCompleted only when a subscriber exists.
        ''' </summary>
        Private Sub OnModerAuthSendEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModerAuthSendEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome is read later from Results by the typed args.
                RaiseEvent ModerAuthSendEmailCompleted(Me, New ModerAuthSendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PasswordRefDataSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function PasswordRefDataSelect(ByVal pDataType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute makes the proxy read the cCalritroAuthenticationValue
            ' member when this call is made and send it as a SOAP header. Set that member before
            ' calling. If it is Nothing, no header is sent. Among the calls here, only this one
            ' carries the header.
            Dim results() As Object = Me.Invoke("PasswordRefDataSelect", New Object() {pDataType, strDealerCode})
            ' The header member is only read for this call, never cleared, so the same value is
            ' sent again on later calls until it is changed.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PasswordRefDataSelectAsync(ByVal pDataType As Integer, ByVal strDealerCode As String)
            ' Uses a Nothing state object.
            Me.PasswordRefDataSelectAsync(pDataType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PasswordRefDataSelectAsync(ByVal pDataType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy callback creation, once per instance.
            If (Me.PasswordRefDataSelectOperationCompleted Is Nothing) Then
                Me.PasswordRefDataSelectOperationCompleted = AddressOf Me.OnPasswordRefDataSelectOperationCompleted
            End If
            ' The value of pDataType is passed through unchanged. Its meaning is decided by the
            ' service.
            Me.InvokeAsync("PasswordRefDataSelect", New Object() {pDataType, strDealerCode}, Me.PasswordRefDataSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous form of the header-bearing call.
        ''' </summary>
        Private Sub OnPasswordRefDataSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.PasswordRefDataSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState to
                ' PasswordRefDataSelectCompletedEventArgs.
                RaiseEvent PasswordRefDataSelectCompleted(Me, New PasswordRefDataSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailBySaleOrderID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchDetailBySaleOrderID(ByVal SaleOrderID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' Note the lowercase dealerCode parameter. The name given to the element in the
            ' wrapped request comes from the parameter name, so renaming it changes what the
            ' service receives.
            Dim results() As Object = Me.Invoke("DespatchDetailBySaleOrderID", New Object() {SaleOrderID, dealerCode})
            ' Casts the first reply slot to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DespatchDetailBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal dealerCode As String)
            ' Forwards with Nothing as userState.
            Me.DespatchDetailBySaleOrderIDAsync(SaleOrderID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DespatchDetailBySaleOrderIDAsync(ByVal SaleOrderID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' Callback set up once per proxy instance.
            If (Me.DespatchDetailBySaleOrderIDOperationCompleted Is Nothing) Then
                Me.DespatchDetailBySaleOrderIDOperationCompleted = AddressOf Me.OnDespatchDetailBySaleOrderIDOperationCompleted
            End If
            ' Starts the call and returns. The result arrives through
            ' DespatchDetailBySaleOrderIDCompleted.
            Me.InvokeAsync("DespatchDetailBySaleOrderID", New Object() {SaleOrderID, dealerCode}, Me.DespatchDetailBySaleOrderIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Dropped silently when no handler has subscribed.
        ''' </summary>
        Private Sub OnDespatchDetailBySaleOrderIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchDetailBySaleOrderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the base-class results into the typed args.
                RaiseEvent DespatchDetailBySaleOrderIDCompleted(Me, New DespatchDetailBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangePassword", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassword(ByVal data As System.Data.DataSet, ByVal dealerCode As String) As Integer
            ' The DataSet argument is written as its schema plus a diffgram, so row states such as
            ' Added or Modified reach the service along with the values.
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {data, dealerCode})
            ' Converts the first slot to Integer. A Nothing reply would become 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String)
            ' Delegates with a Nothing state object.
            Me.ChangePasswordAsync(data, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal data As System.Data.DataSet, ByVal dealerCode As String, ByVal userState As Object)
            ' Lazy creation of the change-password callback.
            If (Me.ChangePasswordOperationCompleted Is Nothing) Then
                Me.ChangePasswordOperationCompleted = AddressOf Me.OnChangePasswordOperationCompleted
            End If
            ' The same DataSet instance is serialized when the request is written, so changes made
            ' to it before then may be sent.
            Me.InvokeAsync("ChangePassword", New Object() {data, dealerCode}, Me.ChangePasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ChangePasswordCompleted for any subscribers.
        ''' </summary>
        Private Sub OnChangePasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays in Results until the typed args read it.
                RaiseEvent ChangePasswordCompleted(Me, New ChangePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNetworkIntegratePassword", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNetworkIntegratePassword(ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the network id and then the dealer code.
            Dim results() As Object = Me.Invoke("GetNetworkIntegratePassword", New Object() {NetworkID, strDealerCode})
            ' Returns the DataSet from the first slot, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNetworkIntegratePasswordAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.GetNetworkIntegratePasswordAsync(NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNetworkIntegratePasswordAsync(ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Callback stored once, then reused.
            If (Me.GetNetworkIntegratePasswordOperationCompleted Is Nothing) Then
                Me.GetNetworkIntegratePasswordOperationCompleted = AddressOf Me.OnGetNetworkIntegratePasswordOperationCompleted
            End If
            ' Positional array matching the blocking call.
            Me.InvokeAsync("GetNetworkIntegratePassword", New Object() {NetworkID, strDealerCode}, Me.GetNetworkIntegratePasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the asynchronous form.
        ''' </summary>
        Private Sub OnGetNetworkIntegratePasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNetworkIntegratePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds GetNetworkIntegratePasswordCompletedEventArgs from the base-class
                ' results.
                RaiseEvent GetNetworkIntegratePasswordCompleted(Me, New GetNetworkIntegratePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkChangePasswordRequestSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkChangePasswordRequestSave(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges and dsJob are both DataSet, so swapping them still compiles, but the
            ' service would receive each one under the other's name.
            Dim results() As Object = Me.Invoke("NetworkChangePasswordRequestSave", New Object() {dsChanges, dsJob, strDealerCode})
            ' The reply is a separate DataSet from the one sent. The caller's dsChanges is not
            ' updated by this call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkChangePasswordRequestSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing state object.
            Me.NetworkChangePasswordRequestSaveAsync(dsChanges, dsJob, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkChangePasswordRequestSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy callback setup for this save operation.
            If (Me.NetworkChangePasswordRequestSaveOperationCompleted Is Nothing) Then
                Me.NetworkChangePasswordRequestSaveOperationCompleted = AddressOf Me.OnNetworkChangePasswordRequestSaveOperationCompleted
            End If
            ' Keep the argument order dsChanges, dsJob, strDealerCode here as well.
            Me.InvokeAsync("NetworkChangePasswordRequestSave", New Object() {dsChanges, dsJob, strDealerCode}, Me.NetworkChangePasswordRequestSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Notifies subscribers once the save request completes.
        ''' </summary>
        Private Sub OnNetworkChangePasswordRequestSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkChangePasswordRequestSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any Error from the service is carried in the args rather than thrown here.
                RaiseEvent NetworkChangePasswordRequestSaveCompleted(Me, New NetworkChangePasswordRequestSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkChangePasswordRequestList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkChangePasswordRequestList(ByVal NetworkChangePasswordRequestID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The request id and dealer code are sent in signature order.
            Dim results() As Object = Me.Invoke("NetworkChangePasswordRequestList", New Object() {NetworkChangePasswordRequestID, strDealerCode})
            ' Casts the first reply slot to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkChangePasswordRequestListAsync(ByVal NetworkChangePasswordRequestID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.NetworkChangePasswordRequestListAsync(NetworkChangePasswordRequestID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkChangePasswordRequestListAsync(ByVal NetworkChangePasswordRequestID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Callback created only once per instance.
            If (Me.NetworkChangePasswordRequestListOperationCompleted Is Nothing) Then
                Me.NetworkChangePasswordRequestListOperationCompleted = AddressOf Me.OnNetworkChangePasswordRequestListOperationCompleted
            End If
            ' Starts the request without waiting for it.
            Me.InvokeAsync("NetworkChangePasswordRequestList", New Object() {NetworkChangePasswordRequestID, strDealerCode}, Me.NetworkChangePasswordRequestListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event only when there are listeners.
        ''' </summary>
        Private Sub OnNetworkChangePasswordRequestListOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkChangePasswordRequestListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results in NetworkChangePasswordRequestListCompletedEventArgs.
                RaiseEvent NetworkChangePasswordRequestListCompleted(Me, New NetworkChangePasswordRequestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionForEligibilityCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionForEligibilityCheck(ByVal intCustomerID As Integer, ByVal intNetworkID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' intCustomerID and intNetworkID are both Integer, so swapping them compiles, but each
            ' value would then be sent under the other's name.
            Dim results() As Object = Me.Invoke("ConnectionForEligibilityCheck", New Object() {intCustomerID, intNetworkID, dealerCode})
            ' Returns the DataSet from the reply, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionForEligibilityCheckAsync(ByVal intCustomerID As Integer, ByVal intNetworkID As Integer, ByVal dealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ConnectionForEligibilityCheckAsync(intCustomerID, intNetworkID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionForEligibilityCheckAsync(ByVal intCustomerID As Integer, ByVal intNetworkID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            ' Lazy, once-per-instance callback setup.
            If (Me.ConnectionForEligibilityCheckOperationCompleted Is Nothing) Then
                Me.ConnectionForEligibilityCheckOperationCompleted = AddressOf Me.OnConnectionForEligibilityCheckOperationCompleted
            End If
            ' Same three values, in the same order as the blocking call.
            Me.InvokeAsync("ConnectionForEligibilityCheck", New Object() {intCustomerID, intNetworkID, dealerCode}, Me.ConnectionForEligibilityCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the eligibility check.
        ''' </summary>
        Private Sub OnConnectionForEligibilityCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionForEligibilityCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results through to the typed args for the subscriber to read.
                RaiseEvent ConnectionForEligibilityCheckCompleted(Me, New ConnectionForEligibilityCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionForEligibilityCheckSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionForEligibilityCheckSave(ByVal data As System.Data.DataSet, ByVal bUpdatetblConnectionOnly As Boolean, ByVal dealerCode As String) As Object
            ' The Boolean flag is sent as an ordinary element next to the DataSet diffgram and the
            ' dealer code.
            Dim results() As Object = Me.Invoke("ConnectionForEligibilityCheckSave", New Object() {data, bUpdatetblConnectionOnly, dealerCode})
            ' Returned as an untyped Object with no cast. With Option Strict Off, a caller's
            ' implicit narrowing assignment compiles, and the conversion happens, or fails, at run
            ' time.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionForEligibilityCheckSaveAsync(ByVal data As System.Data.DataSet, ByVal bUpdatetblConnectionOnly As Boolean, ByVal dealerCode As String)
            ' Forwards with Nothing as the state object to the four-argument overload.
            Me.ConnectionForEligibilityCheckSaveAsync(data, bUpdatetblConnectionOnly, dealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
