' Forwards calls for customer mandatory fields, company channel targets, banking records and
' deposits, stock availability options, Cv2AvsCheckResultType values, sales order statuses and
' dealer user name checks to a remote SOAP web service, and every call carries a dealer code
' string. Each operation has a blocking function that passes the operation name and an argument
' array to Invoke and casts the first returned element. Shorter Async subs pass Nothing as the
' user state to the overload that takes one. That overload builds its completion callback once,
' caches it in a per-operation field and hands it to InvokeAsync. When the reply arrives, the
' private On…OperationCompleted handler wraps results, error, cancel flag and user state in an
' operation-specific event args object and raises the matching Completed event.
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
        
        '''<remarks/>
        Public Overloads Sub CustomerMandatoryFieldListAsync(ByVal CustomerMandatoryFieldID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call made on this proxy
            ' instance, and later calls reuse the delegate stored in this field instead of
            ' allocating a new one each time.
            If (Me.CustomerMandatoryFieldListOperationCompleted Is Nothing) Then
                Me.CustomerMandatoryFieldListOperationCompleted = AddressOf Me.OnCustomerMandatoryFieldListOperationCompleted
            End If
            ' InvokeAsync finds the SOAP metadata through the operation name
            ' "CustomerMandatoryFieldList", so the array must follow that method's parameter
            ' order: field ID first, then dealer code. It returns at once, and failures come back
            ' later through the callback rather than being thrown here.
            Me.InvokeAsync("CustomerMandatoryFieldList", New Object() {CustomerMandatoryFieldID, strDealerCode}, Me.CustomerMandatoryFieldListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the target of the cached callback. Its argument arrives typed as Object because
        ''' InvokeAsync's callback type takes Object, which is why the next lines cast it back.
        ''' </summary>
        Private Sub OnCustomerMandatoryFieldListOperationCompleted(ByVal arg As Object)
            ' CustomerMandatoryFieldListCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the CustomerMandatoryFieldListCompleted event. It is Nothing while no
            ' handler is attached, and in that case the reply is dropped without building any
            ' event args.
            If (Not (Me.CustomerMandatoryFieldListCompletedEvent) Is Nothing) Then
                ' The cast would throw InvalidCastException for any other type, but the only route
                ' to this private method in the shown code is the delegate handed to InvokeAsync,
                ' which supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the reply and is passed on unchanged
                ' together with Error and Cancelled. A handler should look at Error and Cancelled
                ' first, because a failed or cancelled call has no usable result.
                RaiseEvent CustomerMandatoryFieldListCompleted(Me, New CustomerMandatoryFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerMandatoryFieldUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerMandatoryFieldUpdate(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. It throws on failure, such
            ' as a SoapException for a SOAP fault, instead of returning a value. The operation
            ' name must equal this method's own name, because the base class reads the
            ' SoapDocumentMethod attribute from the method with that name.
            Dim results() As Object = Me.Invoke("CustomerMandatoryFieldUpdate", New Object() {DSChanges, strDealerCode})
            ' With the wrapped parameter style, the single return value lands at index 0. If the
            ' service sends back no DataSet, that element is Nothing and CType passes Nothing
            ' through, so callers must be ready for a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerMandatoryFieldUpdateAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Calls made through this overload all share Nothing as their user state, so their
            ' completed events cannot be told apart by user state.
            Me.CustomerMandatoryFieldUpdateAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerMandatoryFieldUpdateAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first update call on this instance and kept for reuse,
            ' which is the same lazy setup used by every other operation in the class.
            If (Me.CustomerMandatoryFieldUpdateOperationCompleted Is Nothing) Then
                Me.CustomerMandatoryFieldUpdateOperationCompleted = AddressOf Me.OnCustomerMandatoryFieldUpdateOperationCompleted
            End If
            ' The changed DataSet goes first and the dealer code second, the same order as the
            ' synchronous signature that InvokeAsync looks up by the name
            ' "CustomerMandatoryFieldUpdate".
            Me.InvokeAsync("CustomerMandatoryFieldUpdate", New Object() {DSChanges, strDealerCode}, Me.CustomerMandatoryFieldUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous update finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnCustomerMandatoryFieldUpdateOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to CustomerMandatoryFieldUpdateCompleted, the outcome of
            ' the call, including any error, is silently discarded.
            If (Not (Me.CustomerMandatoryFieldUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The user state given to the three-argument Async overload comes back here
                ' unchanged, so a caller can pair each reply with the request that produced it.
                RaiseEvent CustomerMandatoryFieldUpdateCompleted(Me, New CustomerMandatoryFieldUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyChannelTargetList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyChannelTargetList(ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two integers go out as plain ints with no range check on this side. For example,
            ' iChannelID = 3 and iYear = 2000 are sent exactly as given, and only the service
            ' decides whether they match anything.
            Dim results() As Object = Me.Invoke("CompanyChannelTargetList", New Object() {iChannelID, iYear, strDealerCode})
            ' A missing DataSet in the reply yields Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyChannelTargetListAsync(ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String)
            ' Forwards all three arguments unchanged and adds Nothing as the user state.
            Me.CompanyChannelTargetListAsync(iChannelID, iYear, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyChannelTargetListAsync(ByVal iChannelID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' A separate delegate field is kept per operation, so this one is independent of the
            ' callbacks cached for the other operations.
            If (Me.CompanyChannelTargetListOperationCompleted Is Nothing) Then
                Me.CompanyChannelTargetListOperationCompleted = AddressOf Me.OnCompanyChannelTargetListOperationCompleted
            End If
            ' The array order of channel ID, year and dealer code must match the parameters of
            ' CompanyChannelTargetList, because InvokeAsync binds them by position to that
            ' method's metadata.
            Me.InvokeAsync("CompanyChannelTargetList", New Object() {iChannelID, iYear, strDealerCode}, Me.CompanyChannelTargetListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler follows the same pattern as the others but raises only the
        ''' CompanyChannelTargetList event.
        ''' </summary>
        Private Sub OnCompanyChannelTargetListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompanyChannelTargetListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new CompanyChannelTargetListCompletedEventArgs is built for each reply, so
                ' handlers never share an args object between two calls.
                RaiseEvent CompanyChannelTargetListCompleted(Me, New CompanyChannelTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyChannelTargetSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyChannelTargetSave(ByVal dsCompanyChannelTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DataSet passed in is serialized into the request. It is not copied or
            ' filtered first, so every table and row it holds is sent.
            Dim results() As Object = Me.Invoke("CompanyChannelTargetSave", New Object() {dsCompanyChannelTarget, strDealerCode})
            ' The DataSet returned here is a new object deserialized from the reply, distinct from
            ' the dsCompanyChannelTarget instance that was passed in.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyChannelTargetSaveAsync(ByVal dsCompanyChannelTarget As System.Data.DataSet, ByVal strDealerCode As String)
            ' Shorter overload that passes Nothing as the user state.
            Me.CompanyChannelTargetSaveAsync(dsCompanyChannelTarget, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyChannelTargetSaveAsync(ByVal dsCompanyChannelTarget As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The save callback is created on first use and kept in this field for later calls.
            If (Me.CompanyChannelTargetSaveOperationCompleted Is Nothing) Then
                Me.CompanyChannelTargetSaveOperationCompleted = AddressOf Me.OnCompanyChannelTargetSaveOperationCompleted
            End If
            ' dsCompanyChannelTarget then strDealerCode, matching the synchronous
            ' CompanyChannelTargetSave signature.
            Me.InvokeAsync("CompanyChannelTargetSave", New Object() {dsCompanyChannelTarget, strDealerCode}, Me.CompanyChannelTargetSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyChannelTargetSaveOperationCompleted(ByVal arg As Object)
            ' With no subscriber to CompanyChannelTargetSaveCompleted, the outcome of an
            ' asynchronous save, including any error, is never observed.
            If (Not (Me.CompanyChannelTargetSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanyChannelTargetSaveCompleted(Me, New CompanyChannelTargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateBanking", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateBanking(ByVal Ds As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' This is the only operation in the file whose reply is Boolean rather than a DataSet.
            Dim results() As Object = Me.Invoke("UpdateBanking", New Object() {Ds, strDealerCode})
            ' CType of Nothing to Boolean gives False. So if the reply has no value, say
            ' results(0) is Nothing, the function returns False, the same as an explicit False
            ' from the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateBankingAsync(ByVal Ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards Ds and the dealer code with Nothing as the user state.
            Me.UpdateBankingAsync(Ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateBankingAsync(ByVal Ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached on first use, so repeated UpdateBankingAsync calls on one
            ' proxy share a single callback.
            If (Me.UpdateBankingOperationCompleted Is Nothing) Then
                Me.UpdateBankingOperationCompleted = AddressOf Me.OnUpdateBankingOperationCompleted
            End If
            ' Ds first and dealer code second, the order the UpdateBanking metadata expects.
            Me.InvokeAsync("UpdateBanking", New Object() {Ds, strDealerCode}, Me.UpdateBankingOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateBankingOperationCompleted(ByVal arg As Object)
            ' The UpdateBankingCompleted event fires only if a handler is attached, and the
            ' Boolean outcome stays inside Results until a handler reads it.
            If (Not (Me.UpdateBankingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateBankingCompleted(Me, New UpdateBankingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BankingList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BankingList(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' BankingID is sent as given. A value of 0 or a negative number is not rejected here.
            Dim results() As Object = Me.Invoke("BankingList", New Object() {BankingID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BankingListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.BankingListAsync(BankingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BankingListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the BankingList callback on the first async call.
            If (Me.BankingListOperationCompleted Is Nothing) Then
                Me.BankingListOperationCompleted = AddressOf Me.OnBankingListOperationCompleted
            End If
            ' BankingID then dealer code, matching the BankingList signature.
            Me.InvokeAsync("BankingList", New Object() {BankingID, strDealerCode}, Me.BankingListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBankingListOperationCompleted(ByVal arg As Object)
            ' Without a BankingListCompleted subscriber, asynchronous results are dropped.
            If (Not (Me.BankingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BankingListCompleted(Me, New BankingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LastBankingForSite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LastBankingForSite(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SiteID and dealer code are the only inputs, and picking the single latest record is
            ' left entirely to the service.
            Dim results() As Object = Me.Invoke("LastBankingForSite", New Object() {SiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LastBankingForSiteAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.LastBankingForSiteAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LastBankingForSiteAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the callback once per instance and stores it for later calls.
            If (Me.LastBankingForSiteOperationCompleted Is Nothing) Then
                Me.LastBankingForSiteOperationCompleted = AddressOf Me.OnLastBankingForSiteOperationCompleted
            End If
            ' SiteID then dealer code, in the signature's order.
            Me.InvokeAsync("LastBankingForSite", New Object() {SiteID, strDealerCode}, Me.LastBankingForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnLastBankingForSiteOperationCompleted(ByVal arg As Object)
            ' Raises LastBankingForSiteCompleted only if a handler exists.
            If (Not (Me.LastBankingForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LastBankingForSiteCompleted(Me, New LastBankingForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BankingCashDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BankingCashDetailList(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Shares its argument shape with BankingList and BankingChequeDetailList, but goes to
            ' a different operation name, so a copy-paste slip in this string would reach the
            ' wrong service method without any compile error.
            Dim results() As Object = Me.Invoke("BankingCashDetailList", New Object() {BankingID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BankingCashDetailListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.BankingCashDetailListAsync(BankingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BankingCashDetailListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback on first use.
            If (Me.BankingCashDetailListOperationCompleted Is Nothing) Then
                Me.BankingCashDetailListOperationCompleted = AddressOf Me.OnBankingCashDetailListOperationCompleted
            End If
            ' BankingID then dealer code, in signature order.
            Me.InvokeAsync("BankingCashDetailList", New Object() {BankingID, strDealerCode}, Me.BankingCashDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBankingCashDetailListOperationCompleted(ByVal arg As Object)
            ' No event args are built unless BankingCashDetailListCompleted has a handler.
            If (Not (Me.BankingCashDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BankingCashDetailListCompleted(Me, New BankingCashDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BankingChequeDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BankingChequeDetailList(ByVal BankingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The string "BankingChequeDetailList" must stay equal to this method's name, or
            ' Invoke cannot find the SOAP attribute it reads.
            Dim results() As Object = Me.Invoke("BankingChequeDetailList", New Object() {BankingID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BankingChequeDetailListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.BankingChequeDetailListAsync(BankingID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BankingChequeDetailListAsync(ByVal BankingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily sets up the completion callback.
            If (Me.BankingChequeDetailListOperationCompleted Is Nothing) Then
                Me.BankingChequeDetailListOperationCompleted = AddressOf Me.OnBankingChequeDetailListOperationCompleted
            End If
            ' BankingID then dealer code, in signature order.
            Me.InvokeAsync("BankingChequeDetailList", New Object() {BankingID, strDealerCode}, Me.BankingChequeDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBankingChequeDetailListOperationCompleted(ByVal arg As Object)
            ' Raises BankingChequeDetailListCompleted only when subscribed.
            If (Not (Me.BankingChequeDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BankingChequeDetailListCompleted(Me, New BankingChequeDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BankingDepositsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BankingDepositsList(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' All eight values are sent in this exact order. Date is a value type and cannot be
            ' Nothing, so both date bounds are always transmitted even when blFilterByDate is
            ' False, and whether they are used is up to the service.
            Dim results() As Object = Me.Invoke("BankingDepositsList", New Object() {dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode})
            ' Returns Nothing rather than throwing if the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BankingDepositsListAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String)
            ' Forwards all eight arguments unchanged and appends Nothing as the user state.
            Me.BankingDepositsListAsync(dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BankingDepositsListAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blFilterByDate As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on first use and reused afterwards.
            If (Me.BankingDepositsListOperationCompleted Is Nothing) Then
                Me.BankingDepositsListOperationCompleted = AddressOf Me.OnBankingDepositsListOperationCompleted
            End If
            ' The array must list the same eight values in the same order as the synchronous
            ' BankingDepositsList signature. Swapping two Integer IDs, such as region and site,
            ' would still compile but send wrong values.
            Me.InvokeAsync("BankingDepositsList", New Object() {dtFromDate, dtToDate, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blFilterByDate, strDealerCode}, Me.BankingDepositsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBankingDepositsListOperationCompleted(ByVal arg As Object)
            ' Raises BankingDepositsListCompleted only if a handler is attached.
            If (Not (Me.BankingDepositsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BankingDepositsListCompleted(Me, New BankingDepositsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockAvailabilityOptionsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockAvailabilityOptionsList(ByVal ChannelID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' This method names its dealer code parameter DealerCode rather than strDealerCode.
            ' Under the wrapped style, request element names come from parameter names, so
            ' renaming either parameter changes the XML the service receives.
            Dim results() As Object = Me.Invoke("StockAvailabilityOptionsList", New Object() {ChannelID, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockAvailabilityOptionsListAsync(ByVal ChannelID As Integer, ByVal DealerCode As String)
            ' Passes Nothing as the user state.
            Me.StockAvailabilityOptionsListAsync(ChannelID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockAvailabilityOptionsListAsync(ByVal ChannelID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Builds the callback once and stores it.
            If (Me.StockAvailabilityOptionsListOperationCompleted Is Nothing) Then
                Me.StockAvailabilityOptionsListOperationCompleted = AddressOf Me.OnStockAvailabilityOptionsListOperationCompleted
            End If
            ' ChannelID then DealerCode, matching the synchronous signature.
            Me.InvokeAsync("StockAvailabilityOptionsList", New Object() {ChannelID, DealerCode}, Me.StockAvailabilityOptionsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockAvailabilityOptionsListOperationCompleted(ByVal arg As Object)
            ' The reply is discarded if nothing subscribes to
            ' StockAvailabilityOptionsListCompleted.
            If (Not (Me.StockAvailabilityOptionsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockAvailabilityOptionsListCompleted(Me, New StockAvailabilityOptionsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Cv2AvsCheckResultTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cv2AvsCheckResultTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The dealer code is the only argument, so the array has exactly one element.
            Dim results() As Object = Me.Invoke("Cv2AvsCheckResultTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Cv2AvsCheckResultTypeListAsync(ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.Cv2AvsCheckResultTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Cv2AvsCheckResultTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback on the first call.
            If (Me.Cv2AvsCheckResultTypeListOperationCompleted Is Nothing) Then
                Me.Cv2AvsCheckResultTypeListOperationCompleted = AddressOf Me.OnCv2AvsCheckResultTypeListOperationCompleted
            End If
            ' The array holds one element, the dealer code, to match the one-parameter signature.
            Me.InvokeAsync("Cv2AvsCheckResultTypeList", New Object() {strDealerCode}, Me.Cv2AvsCheckResultTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCv2AvsCheckResultTypeListOperationCompleted(ByVal arg As Object)
            ' Raises Cv2AvsCheckResultTypeListCompleted only when a handler exists.
            If (Not (Me.Cv2AvsCheckResultTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cv2AvsCheckResultTypeListCompleted(Me, New Cv2AvsCheckResultTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalesOrderStatusSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SalesOrderStatusSelect(ByVal strDealerCode As String) As System.Data.DataSet
            ' The dealer code is the only input, and the returned DataSet is passed through as
            ' deserialized, with no checks on this side.
            Dim results() As Object = Me.Invoke("SalesOrderStatusSelect", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SalesOrderStatusSelectAsync(ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.SalesOrderStatusSelectAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalesOrderStatusSelectAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for this operation.
            If (Me.SalesOrderStatusSelectOperationCompleted Is Nothing) Then
                Me.SalesOrderStatusSelectOperationCompleted = AddressOf Me.OnSalesOrderStatusSelectOperationCompleted
            End If
            ' A single dealer code element, matching the signature.
            Me.InvokeAsync("SalesOrderStatusSelect", New Object() {strDealerCode}, Me.SalesOrderStatusSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalesOrderStatusSelectOperationCompleted(ByVal arg As Object)
            ' Without a SalesOrderStatusSelectCompleted subscriber, asynchronous replies are lost.
            If (Not (Me.SalesOrderStatusSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SalesOrderStatusSelectCompleted(Me, New SalesOrderStatusSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerUserNameExists", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerUserNameExists(ByVal DealerID As Integer, ByVal UserName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' UserName is sent exactly as given, with no trimming or case change here, so any
            ' match is decided entirely by the service. The answer comes back as a DataSet rather
            ' than a Boolean, so callers have to inspect its rows.
            Dim results() As Object = Me.Invoke("ListDealerUserNameExists", New Object() {DealerID, UserName, strDealerCode})
            ' Nothing is returned unchanged when the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerUserNameExistsAsync(ByVal DealerID As Integer, ByVal UserName As String, ByVal strDealerCode As String)
            ' Passes DealerID, UserName and the dealer code through unchanged, with Nothing as the
            ' user state, to the overload that takes a user state.
            Me.ListDealerUserNameExistsAsync(DealerID, UserName, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
