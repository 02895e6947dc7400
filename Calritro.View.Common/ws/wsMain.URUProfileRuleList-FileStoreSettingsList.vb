' Client-side SOAP proxy members that let the view layer call operations of the wsMain web
' service, passing a dealer code with every call instead of keeping it on the proxy. Each
' operation except the first appears in three forms: a blocking function, two asynchronous start
' overloads, and a private completion handler. The blocking form gives the operation name and a
' positional argument array to the inherited Invoke and casts the first returned element to its
' declared type. The asynchronous form starts InvokeAsync with a per-operation callback cached in
' a field, and the handler later wraps the base class's InvokeCompletedEventArgs and raises the
' matching Completed event, so callers must subscribe before starting a call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the FulfilmentSaleRuleActiveList asynchronous call. The base
        ''' class calls it through the cached SendOrPostCallback when the reply, fault or
        ''' cancellation arrives, marshalled through the synchronisation context captured when the
        ''' call started, so a UI subscriber runs on its own thread.
        ''' </summary>
        Private Sub OnFulfilmentSaleRuleActiveListOperationCompleted(ByVal arg As Object)
            ' FulfilmentSaleRuleActiveListCompletedEvent is the hidden delegate field Visual Basic
            ' declares behind the event. When no handler is attached, the whole result, including
            ' any error, is silently discarded.
            If (Not (Me.FulfilmentSaleRuleActiveListCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs boxed as Object to this
                ' callback, so the direct cast does not need a type check.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A subscriber
                ' gets the same userState object it passed to the start overload and can use it to
                ' match this reply to its request.
                RaiseEvent FulfilmentSaleRuleActiveListCompleted(Me, New FulfilmentSaleRuleActiveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the request and response namespaces the service
        ''' expects. Literal use with Wrapped style puts the arguments inside an element named after
        ''' the operation, with one child element per parameter named after the Visual Basic
        ''' parameter. Renaming strDealerCode would therefore change the XML sent to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUProfileRuleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function URUProfileRuleList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by the name string and reads its attribute and parameter
            ' list to build the message. The string must match the function name exactly, and the
            ' array must hold the arguments in signature order. A SOAP fault or network failure is
            ' thrown here as an exception rather than returned.
            Dim results() As Object = Me.Invoke("URUProfileRuleList", New Object() {strDealerCode})
            ' Element 0 holds the deserialised return value. If the service sends no DataSet,
            ' Nothing is returned rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. For example,
        ''' URUProfileRuleListAsync(code) becomes InvokeAsync("URUProfileRuleList", {code},
        ''' callback, Nothing).
        ''' </summary>
        Public Overloads Sub URUProfileRuleListAsync(ByVal strDealerCode As String)
            Me.URUProfileRuleListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once while the request runs in the background. The outcome is delivered only
        ''' through URUProfileRuleListCompleted, so attach a handler before calling this. Callers
        ''' running several calls at once can pass distinct userState values to tell the replies
        ''' apart.
        ''' </summary>
        Public Overloads Sub URUProfileRuleListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and reused for every later call on
            ' this proxy instance, so repeated calls do not allocate a new delegate each time.
            If (Me.URUProfileRuleListOperationCompleted Is Nothing) Then
                Me.URUProfileRuleListOperationCompleted = AddressOf Me.OnURUProfileRuleListOperationCompleted
            End If
            ' InvokeAsync uses the same method name to find the metadata on the blocking
            ' URUProfileRuleList function. Because of that, this overload depends on that function
            ' keeping its name, attribute and parameter list.
            Me.InvokeAsync("URUProfileRuleList", New Object() {strDealerCode}, Me.URUProfileRuleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnURUProfileRuleListOperationCompleted(ByVal arg As Object)
            ' As in the other handlers, with no subscriber the returned DataSet or error is
            ' dropped without notice.
            If (Not (Me.URUProfileRuleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent URUProfileRuleListCompleted(Me, New URUProfileRuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wire format as described for URUProfileRuleList: the single child element is named
        ''' strDealerCode, under the URUConnectionTypeList wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUConnectionTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function URUConnectionTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The one-element array matches the single parameter; the name string must stay equal
            ' to this function's name for Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("URUConnectionTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub URUConnectionTypeListAsync(ByVal strDealerCode As String)
            Me.URUConnectionTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub URUConnectionTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily cached callback, created once per proxy instance like the other operations'
            ' callbacks.
            If (Me.URUConnectionTypeListOperationCompleted Is Nothing) Then
                Me.URUConnectionTypeListOperationCompleted = AddressOf Me.OnURUConnectionTypeListOperationCompleted
            End If
            ' The argument array must mirror the blocking function's array, because both go
            ' through the same method metadata.
            Me.InvokeAsync("URUConnectionTypeList", New Object() {strDealerCode}, Me.URUConnectionTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnURUConnectionTypeListOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, a finished URUConnectionTypeList call, including any
            ' fault, produces no visible effect.
            If (Not (Me.URUConnectionTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent URUConnectionTypeListCompleted(Me, New URUConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet and a dealer code and receives a DataSet back. Literal serialisation
        ''' writes the DataSet inside the dsChanges element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUProfileRuleSetupSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function URUProfileRuleSetupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is serialised as it stands when Invoke runs, so any row changes made
            ' afterwards on the caller's side are not part of this request. Argument order
            ' dsChanges then strDealerCode must match the signature.
            Dim results() As Object = Me.Invoke("URUProfileRuleSetupSave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a separate object deserialised from the response, not the
            ' dsChanges instance passed in, so callers wanting the server's result must use this
            ' return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub URUProfileRuleSetupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.URUProfileRuleSetupSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet is serialised on the background request, so changing dsChanges after this
        ''' returns but before completion can race with that serialisation.
        ''' </summary>
        Public Overloads Sub URUProfileRuleSetupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.URUProfileRuleSetupSaveOperationCompleted Is Nothing) Then
                Me.URUProfileRuleSetupSaveOperationCompleted = AddressOf Me.OnURUProfileRuleSetupSaveOperationCompleted
            End If
            Me.InvokeAsync("URUProfileRuleSetupSave", New Object() {dsChanges, strDealerCode}, Me.URUProfileRuleSetupSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnURUProfileRuleSetupSaveOperationCompleted(ByVal arg As Object)
            ' A save whose fault arrives here is lost unless URUProfileRuleSetupSaveCompleted has
            ' a subscriber, so subscribers should inspect the Error value they receive.
            If (Not (Me.URUProfileRuleSetupSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent URUProfileRuleSetupSaveCompleted(Me, New URUProfileRuleSetupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The month and year travel as two separate integer elements, iMonth and iYear. This
        ''' client does no range checking, so a value such as 13 for the month reaches the service
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionAccountableReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionAccountableReport(ByVal iMonth As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Integers are boxed into the Object array. For example, iMonth = 3 with iYear = 5 is
            ' sent as {3, 5, strDealerCode}, in that order.
            Dim results() As Object = Me.Invoke("CommissionAccountableReport", New Object() {iMonth, iYear, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CommissionAccountableReportAsync(ByVal iMonth As Integer, ByVal iYear As Integer, ByVal strDealerCode As String)
            Me.CommissionAccountableReportAsync(iMonth, iYear, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same asynchronous pattern, with the three report arguments forwarded in the same order
        ''' as the blocking call.
        ''' </summary>
        Public Overloads Sub CommissionAccountableReportAsync(ByVal iMonth As Integer, ByVal iYear As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CommissionAccountableReportOperationCompleted Is Nothing) Then
                Me.CommissionAccountableReportOperationCompleted = AddressOf Me.OnCommissionAccountableReportOperationCompleted
            End If
            Me.InvokeAsync("CommissionAccountableReport", New Object() {iMonth, iYear, strDealerCode}, Me.CommissionAccountableReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommissionAccountableReportOperationCompleted(ByVal arg As Object)
            ' The report DataSet reaches callers only through
            ' CommissionAccountableReportCompleted; with no handler it is discarded.
            If (Not (Me.CommissionAccountableReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommissionAccountableReportCompleted(Me, New CommissionAccountableReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean from the service. bPaymentCardTable is only forwarded as a request
        ''' element; this client does not branch on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCardNumberExistency", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCardNumberExistency(ByVal strCardNumber As String, ByVal bPaymentCardTable As Boolean, ByVal strDealerCode As String) As Boolean
            ' The card number string goes into the request as given, with no trimming or
            ' formatting on this side.
            Dim results() As Object = Me.Invoke("CheckCardNumberExistency", New Object() {strCardNumber, bPaymentCardTable, strDealerCode})
            ' CType on a boxed Boolean unboxes it. If element 0 were Nothing, Visual Basic would
            ' convert it to False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckCardNumberExistencyAsync(ByVal strCardNumber As String, ByVal bPaymentCardTable As Boolean, ByVal strDealerCode As String)
            Me.CheckCardNumberExistencyAsync(strCardNumber, bPaymentCardTable, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean answer arrives later through CheckCardNumberExistencyCompleted, not as a
        ''' return value of this Sub.
        ''' </summary>
        Public Overloads Sub CheckCardNumberExistencyAsync(ByVal strCardNumber As String, ByVal bPaymentCardTable As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CheckCardNumberExistencyOperationCompleted Is Nothing) Then
                Me.CheckCardNumberExistencyOperationCompleted = AddressOf Me.OnCheckCardNumberExistencyOperationCompleted
            End If
            Me.InvokeAsync("CheckCardNumberExistency", New Object() {strCardNumber, bPaymentCardTable, strDealerCode}, Me.CheckCardNumberExistencyOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCardNumberExistencyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckCardNumberExistencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCardNumberExistencyCompleted(Me, New CheckCardNumberExistencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six arguments, each becoming a child element named after its parameter, so renaming
        ''' CreditCardNumberAccessLogID, AccessFor or the others changes the request XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCardNumberAccessLog", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCardNumberAccessLog(ByVal CreditCardNumberAccessLogID As Integer, ByVal CustomerID As Integer, ByVal CreditCardNumber As String, ByVal AccessFor As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Positional order must stay identical to the signature: log id, customer id, card
            ' number, access reason, employee id, dealer code. Swapping the two integer id
            ' arguments would not be caught by the compiler.
            Dim results() As Object = Me.Invoke("SaveCardNumberAccessLog", New Object() {CreditCardNumberAccessLogID, CustomerID, CreditCardNumber, AccessFor, EmployeeID, strDealerCode})
            ' Returns the service's Boolean reply; a fault is thrown as an exception instead.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveCardNumberAccessLogAsync(ByVal CreditCardNumberAccessLogID As Integer, ByVal CustomerID As Integer, ByVal CreditCardNumber As String, ByVal AccessFor As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.SaveCardNumberAccessLogAsync(CreditCardNumberAccessLogID, CustomerID, CreditCardNumber, AccessFor, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the same six values in the same order, followed by the caller's userState for
        ''' matching the completion.
        ''' </summary>
        Public Overloads Sub SaveCardNumberAccessLogAsync(ByVal CreditCardNumberAccessLogID As Integer, ByVal CustomerID As Integer, ByVal CreditCardNumber As String, ByVal AccessFor As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCardNumberAccessLogOperationCompleted Is Nothing) Then
                Me.SaveCardNumberAccessLogOperationCompleted = AddressOf Me.OnSaveCardNumberAccessLogOperationCompleted
            End If
            Me.InvokeAsync("SaveCardNumberAccessLog", New Object() {CreditCardNumberAccessLogID, CustomerID, CreditCardNumber, AccessFor, EmployeeID, strDealerCode}, Me.SaveCardNumberAccessLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCardNumberAccessLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCardNumberAccessLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCardNumberAccessLogCompleted(Me, New SaveCardNumberAccessLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven filter arguments are sent; bAllowViewWholeCardNumber is just a request element, so
        ''' how much of each card number appears in the reply depends on the service, not on this
        ''' client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCardAccessLogList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditCardAccessLogList(ByVal strCustomerName As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EmployeeID As Integer, ByVal strCardNumber As String, ByVal bAllowViewWholeCardNumber As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' DateFrom and DateTo are written by the XML serialiser as dateTime values. The client
            ' does not check that DateFrom comes before DateTo.
            Dim results() As Object = Me.Invoke("CreditCardAccessLogList", New Object() {strCustomerName, DateFrom, DateTo, EmployeeID, strCardNumber, bAllowViewWholeCardNumber, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CreditCardAccessLogListAsync(ByVal strCustomerName As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EmployeeID As Integer, ByVal strCardNumber As String, ByVal bAllowViewWholeCardNumber As Boolean, ByVal strDealerCode As String)
            Me.CreditCardAccessLogListAsync(strCustomerName, DateFrom, DateTo, EmployeeID, strCardNumber, bAllowViewWholeCardNumber, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The seven arguments plus userState are forwarded in the blocking call's order, so a
        ''' change to either signature must be mirrored in both.
        ''' </summary>
        Public Overloads Sub CreditCardAccessLogListAsync(ByVal strCustomerName As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal EmployeeID As Integer, ByVal strCardNumber As String, ByVal bAllowViewWholeCardNumber As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CreditCardAccessLogListOperationCompleted Is Nothing) Then
                Me.CreditCardAccessLogListOperationCompleted = AddressOf Me.OnCreditCardAccessLogListOperationCompleted
            End If
            Me.InvokeAsync("CreditCardAccessLogList", New Object() {strCustomerName, DateFrom, DateTo, EmployeeID, strCardNumber, bAllowViewWholeCardNumber, strDealerCode}, Me.CreditCardAccessLogListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditCardAccessLogListOperationCompleted(ByVal arg As Object)
            ' Without a CreditCardAccessLogListCompleted subscriber, the log DataSet is dropped.
            If (Not (Me.CreditCardAccessLogListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditCardAccessLogListCompleted(Me, New CreditCardAccessLogListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Employee and Product are plain strings here, and the dates go into the dateTime elements
        ''' DateFrom and DateTo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnsDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnsDetailList(ByVal Employee As String, ByVal Product As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order is Employee, Product, DateFrom, DateTo, strDealerCode. Swapping the
            ' two strings or the two dates would compile but send the wrong filter values.
            Dim results() As Object = Me.Invoke("ReturnsDetailList", New Object() {Employee, Product, DateFrom, DateTo, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReturnsDetailListAsync(ByVal Employee As String, ByVal Product As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String)
            Me.ReturnsDetailListAsync(Employee, Product, DateFrom, DateTo, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form; the result arrives through ReturnsDetailListCompleted with the
        ''' caller's userState.
        ''' </summary>
        Public Overloads Sub ReturnsDetailListAsync(ByVal Employee As String, ByVal Product As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReturnsDetailListOperationCompleted Is Nothing) Then
                Me.ReturnsDetailListOperationCompleted = AddressOf Me.OnReturnsDetailListOperationCompleted
            End If
            Me.InvokeAsync("ReturnsDetailList", New Object() {Employee, Product, DateFrom, DateTo, strDealerCode}, Me.ReturnsDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnsDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReturnsDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnsDetailListCompleted(Me, New ReturnsDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-text search string plus dealer code; the string is sent exactly as given, with no
        ''' escaping beyond what the XML serialiser does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchAll", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSearchAll(ByVal strSearchString As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Element names strSearchString and strDealerCode come from these parameter names
            ' under the Wrapped style.
            Dim results() As Object = Me.Invoke("CustomerSearchAll", New Object() {strSearchString, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerSearchAllAsync(ByVal strSearchString As String, ByVal strDealerCode As String)
            Me.CustomerSearchAllAsync(strSearchString, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping searches started through this overload each raise
        ''' CustomerSearchAllCompleted, and their order follows the server replies, so a distinct
        ''' userState per search tells the results apart.
        ''' </summary>
        Public Overloads Sub CustomerSearchAllAsync(ByVal strSearchString As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerSearchAllOperationCompleted Is Nothing) Then
                Me.CustomerSearchAllOperationCompleted = AddressOf Me.OnCustomerSearchAllOperationCompleted
            End If
            Me.InvokeAsync("CustomerSearchAll", New Object() {strSearchString, strDealerCode}, Me.CustomerSearchAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerSearchAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerSearchAllCompleted(Me, New CustomerSearchAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same request and reply shape as URUProfileRuleSetupSave: a DataSet of
        ''' changes in, a DataSet out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentAllocationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialised at the moment Invoke runs. The reply is a new DataSet, not
            ' the one passed in.
            Dim results() As Object = Me.Invoke("PaymentAllocationSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PaymentAllocationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.PaymentAllocationSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other save, keep dsChanges unchanged until PaymentAllocationSaveCompleted
        ''' fires, because serialisation happens on the background request.
        ''' </summary>
        Public Overloads Sub PaymentAllocationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentAllocationSaveOperationCompleted Is Nothing) Then
                Me.PaymentAllocationSaveOperationCompleted = AddressOf Me.OnPaymentAllocationSaveOperationCompleted
            End If
            Me.InvokeAsync("PaymentAllocationSave", New Object() {dsChanges, strDealerCode}, Me.PaymentAllocationSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentAllocationSaveOperationCompleted(ByVal arg As Object)
            ' A failed allocation save is reported only through this event's Error value; with no
            ' subscriber nothing signals it.
            If (Not (Me.PaymentAllocationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentAllocationSaveCompleted(Me, New PaymentAllocationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer instead of a Boolean; this client passes on whatever number the
        ''' service sends without interpreting it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCalriTroFileStoreExists", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCalriTroFileStoreExists(ByVal strDealerCode As String) As Integer
            Dim results() As Object = Me.Invoke("CheckCalriTroFileStoreExists", New Object() {strDealerCode})
            ' Unboxes the integer reply. If element 0 were Nothing, Visual Basic would convert it
            ' to 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CheckCalriTroFileStoreExistsAsync(ByVal strDealerCode As String)
            Me.CheckCalriTroFileStoreExistsAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The integer result is delivered later through CheckCalriTroFileStoreExistsCompleted.
        ''' </summary>
        Public Overloads Sub CheckCalriTroFileStoreExistsAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CheckCalriTroFileStoreExistsOperationCompleted Is Nothing) Then
                Me.CheckCalriTroFileStoreExistsOperationCompleted = AddressOf Me.OnCheckCalriTroFileStoreExistsOperationCompleted
            End If
            Me.InvokeAsync("CheckCalriTroFileStoreExists", New Object() {strDealerCode}, Me.CheckCalriTroFileStoreExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCalriTroFileStoreExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckCalriTroFileStoreExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCalriTroFileStoreExistsCompleted(Me, New CheckCalriTroFileStoreExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an integer id and a name together; how the service combines them as filters is
        ''' decided on the server, since both are always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FileStoreSettingsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FileStoreSettingsList(ByVal iFileStoreSettingsID As Integer, ByVal strFileStoreSettingsName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order is id, name, dealer code. An empty or Nothing name is still sent as an
            ' element, so any meaning for it rests with the service.
            Dim results() As Object = Me.Invoke("FileStoreSettingsList", New Object() {iFileStoreSettingsID, strFileStoreSettingsName, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub FileStoreSettingsListAsync(ByVal iFileStoreSettingsID As Integer, ByVal strFileStoreSettingsName As String, ByVal strDealerCode As String)
            Me.FileStoreSettingsListAsync(iFileStoreSettingsID, strFileStoreSettingsName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazily cached callback pattern; all three filter values plus userState go to
        ''' InvokeAsync in signature order.
        ''' </summary>
        Public Overloads Sub FileStoreSettingsListAsync(ByVal iFileStoreSettingsID As Integer, ByVal strFileStoreSettingsName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FileStoreSettingsListOperationCompleted Is Nothing) Then
                Me.FileStoreSettingsListOperationCompleted = AddressOf Me.OnFileStoreSettingsListOperationCompleted
            End If
            Me.InvokeAsync("FileStoreSettingsList", New Object() {iFileStoreSettingsID, strFileStoreSettingsName, strDealerCode}, Me.FileStoreSettingsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFileStoreSettingsListOperationCompleted(ByVal arg As Object)
            ' Last completion handler: as with the others, a reply with no
            ' FileStoreSettingsListCompleted subscriber is discarded, including any fault.
            If (Not (Me.FileStoreSettingsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FileStoreSettingsListCompleted(Me, New FileStoreSettingsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
