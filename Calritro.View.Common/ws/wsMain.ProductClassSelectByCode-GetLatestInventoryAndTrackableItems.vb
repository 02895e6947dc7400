' Client-side SOAP proxy calls for a remote web service that returns product, report-setup,
' card-type and inventory data, with some operations also saving report data. Most operations come
' in a blocking form that packs its arguments into an Object array for Invoke and casts element 0
' of the reply, plus asynchronous forms built on InvokeAsync. Each asynchronous start lazily
' creates one completion delegate per operation and keeps it in an instance field, so every later
' call on this proxy reuses it. When a reply arrives or fails, that delegate's handler wraps the
' InvokeCompletedEventArgs in a typed args object and raises the matching Completed event, but
' only if something has subscribed. Every operation shown sends a strDealerCode value to the
' service.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the credit-check operation without blocking. The five values are sent in the
        ''' order they are packed below, and userState is not sent; it comes back unchanged in the
        ''' completed event so a handler can tell which call finished.
        ''' </summary>
        Public Overloads Sub NetworkIntegrationCreditCheckList1Async(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal ConnectionType As Integer, ByVal userState As Object)
            ' The callback field starts as Nothing. It is filled on the first asynchronous call,
            ' and each later call reuses the same delegate instead of allocating a new one.
            If (Me.NetworkIntegrationCreditCheckList1OperationCompleted Is Nothing) Then
                Me.NetworkIntegrationCreditCheckList1OperationCompleted = AddressOf Me.OnNetworkIntegrationCreditCheckList1OperationCompleted
            End If
            ' InvokeAsync returns at once. The operation is looked up by this name string in the
            ' proxy's SOAP method metadata, so the string must stay identical to the name of the
            ' blocking method that carries the SOAP attribute.
            Me.InvokeAsync("NetworkIntegrationCreditCheckList1", New Object() {CustomerID, NetworkID, PhoneNumber, strDealerCode, ConnectionType}, Me.NetworkIntegrationCreditCheckList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request finishes, whether it succeeds, fails or is cancelled.
        ''' arg is the InvokeCompletedEventArgs that InvokeAsync produces.
        ''' </summary>
        Private Sub OnNetworkIntegrationCreditCheckList1OperationCompleted(ByVal arg As Object)
            ' In VB, the hidden field named after the event plus "Event" is Nothing while no
            ' handler is attached. In that case the completion is dropped, including any error it
            ' carries.
            If (Not (Me.NetworkIntegrationCreditCheckList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through untouched. A failed
                ' call surfaces as a non-null Error here rather than as an exception thrown on
                ' this thread.
                RaiseEvent NetworkIntegrationCreditCheckList1Completed(Me, New NetworkIntegrationCreditCheckList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a document/literal, wrapped SOAP message. The parameters become child elements of
        ''' a wrapper named after the operation in the request namespace, and the first string is
        ''' the SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassSelectByCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductClassSelectByCode(ByVal Code As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the reply is parsed. A SOAP fault or transport failure is thrown from
            ' here as an exception. The returned array holds the return value at index 0, followed
            ' by any ByRef values, of which this method has none.
            Dim results() As Object = Me.Invoke("ProductClassSelectByCode", New Object() {Code, strDealerCode})
            ' If the reply carries no DataSet, results(0) is Nothing and the cast returns Nothing,
            ' so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for callers that run only one call at a time. It forwards with Nothing as the
        ''' user state, so the completed event cannot tell such calls apart.
        ''' </summary>
        Public Overloads Sub ProductClassSelectByCodeAsync(ByVal Code As String, ByVal strDealerCode As String)
            Me.ProductClassSelectByCodeAsync(Code, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductClassSelectByCodeAsync(ByVal Code As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy, shared delegate pattern as the credit-check start: created once, then
            ' reused by every later product-class call on this instance.
            If (Me.ProductClassSelectByCodeOperationCompleted Is Nothing) Then
                Me.ProductClassSelectByCodeOperationCompleted = AddressOf Me.OnProductClassSelectByCodeOperationCompleted
            End If
            ' The order of Code and strDealerCode in this array must match the blocking method's
            ' parameter order, because the values are matched to SOAP parameters by position.
            Me.InvokeAsync("ProductClassSelectByCode", New Object() {Code, strDealerCode}, Me.ProductClassSelectByCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductClassSelectByCodeOperationCompleted(ByVal arg As Object)
            ' If no one has subscribed to ProductClassSelectByCodeCompleted, the result is
            ' discarded.
            If (Not (Me.ProductClassSelectByCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw completion data so subscribers receive the
                ' operation-specific args type rather than the generic one.
                RaiseEvent ProductClassSelectByCodeCompleted(Me, New ProductClassSelectByCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as the product-class call, with two strings in and a DataSet out.
        ''' Only the SOAPAction and operation name differ, so the two cannot be swapped by changing
        ''' the string alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySelectByCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategorySelectByCode(ByVal Code As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Code is sent first and strDealerCode second. Swapping them in the array would send
            ' each value under the other parameter's element.
            Dim results() As Object = Me.Invoke("ProductCategorySelectByCode", New Object() {Code, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductCategorySelectByCodeAsync(ByVal Code As String, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state to the overload below.
            Me.ProductCategorySelectByCodeAsync(Code, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductCategorySelectByCodeAsync(ByVal Code As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and then shared by all asynchronous
            ' product-category calls.
            If (Me.ProductCategorySelectByCodeOperationCompleted Is Nothing) Then
                Me.ProductCategorySelectByCodeOperationCompleted = AddressOf Me.OnProductCategorySelectByCodeOperationCompleted
            End If
            ' Returns before the service answers. The result arrives only through
            ' OnProductCategorySelectByCodeOperationCompleted.
            Me.InvokeAsync("ProductCategorySelectByCode", New Object() {Code, strDealerCode}, Me.ProductCategorySelectByCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCategorySelectByCodeOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when there are no handlers.
            If (Not (Me.ProductCategorySelectByCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategorySelectByCodeCompleted(Me, New ProductCategorySelectByCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Because the nullable parameters are marked IsNullable, a Nothing value is written as an
        ''' empty element flagged as nil instead of being left out, so the service sees the element
        ''' either way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportList(ByVal sTemplateName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal CustomizableReportTypeID As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal CustomizableReportDocTypeID As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bDefault As System.Nullable(Of Boolean), ByVal strDealerCode As String) As System.Data.DataSet
            ' Five values in signature order. For example, ("Std", Nothing, 2, True, "D1") sends
            ' the type ID as nil, the document type as 2 and the default flag as true.
            Dim results() As Object = Me.Invoke("CustomizableReportList", New Object() {sTemplateName, CustomizableReportTypeID, CustomizableReportDocTypeID, bDefault, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload lacks the XmlElement attributes, but nullable values are still written as
        ''' nil. Serialization uses the metadata of the blocking method that InvokeAsync finds by
        ''' name.
        ''' </summary>
        Public Overloads Sub CustomizableReportListAsync(ByVal sTemplateName As String, ByVal CustomizableReportTypeID As System.Nullable(Of Integer), ByVal CustomizableReportDocTypeID As System.Nullable(Of Integer), ByVal bDefault As System.Nullable(Of Boolean), ByVal strDealerCode As String)
            Me.CustomizableReportListAsync(sTemplateName, CustomizableReportTypeID, CustomizableReportDocTypeID, bDefault, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportListAsync(ByVal sTemplateName As String, ByVal CustomizableReportTypeID As System.Nullable(Of Integer), ByVal CustomizableReportDocTypeID As System.Nullable(Of Integer), ByVal bDefault As System.Nullable(Of Boolean), ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily and kept for every later report-list call on this
            ' proxy.
            If (Me.CustomizableReportListOperationCompleted Is Nothing) Then
                Me.CustomizableReportListOperationCompleted = AddressOf Me.OnCustomizableReportListOperationCompleted
            End If
            ' The argument order must stay in step with the blocking method, since position
            ' decides which SOAP parameter each value fills.
            Me.InvokeAsync("CustomizableReportList", New Object() {sTemplateName, CustomizableReportTypeID, CustomizableReportDocTypeID, bDefault, strDealerCode}, Me.CustomizableReportListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportListOperationCompleted(ByVal arg As Object)
            ' The completion is ignored when no handler is attached to
            ' CustomizableReportListCompleted.
            If (Not (Me.CustomizableReportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any service fault ends up in the Error passed here, not in a thrown exception.
                RaiseEvent CustomizableReportListCompleted(Me, New CustomizableReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up report setup rows for a site and channel pair and returns them as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportSetupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportSetupList(ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For SiteID 3, ChannelID 7 and dealer "D1", the array is {3, 7, "D1"}. These become
            ' three elements inside the wrapped request.
            Dim results() As Object = Me.Invoke("CustomizableReportSetupList", New Object() {SiteID, ChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomizableReportSetupListAsync(ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.CustomizableReportSetupListAsync(SiteID, ChannelID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportSetupListAsync(ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is shared across calls and set only on first use.
            If (Me.CustomizableReportSetupListOperationCompleted Is Nothing) Then
                Me.CustomizableReportSetupListOperationCompleted = AddressOf Me.OnCustomizableReportSetupListOperationCompleted
            End If
            ' Starts the call and returns. Completion is reported through the callback below.
            Me.InvokeAsync("CustomizableReportSetupList", New Object() {SiteID, ChannelID, strDealerCode}, Me.CustomizableReportSetupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportSetupListOperationCompleted(ByVal arg As Object)
            ' No handler means no event and a silently discarded result.
            If (Not (Me.CustomizableReportSetupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the generic completion data in the setup-list args type expected by
                ' subscribers.
                RaiseEvent CustomizableReportSetupListCompleted(Me, New CustomizableReportSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split across two source lines with a compile-time
        ''' concatenation. Both halves together form the single operation name, so an edit to either
        ''' half changes the action sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateByCustomizableRe"& _ 
            "portTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportTemplateByCustomizableReportTypeList(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Must use the same operation name as the attribute's last segment. Only the type ID
            ' and dealer code are sent.
            Dim results() As Object = Me.Invoke("CustomizableReportTemplateByCustomizableReportTypeList", New Object() {intCustomizableReportTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomizableReportTemplateByCustomizableReportTypeListAsync(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.CustomizableReportTemplateByCustomizableReportTypeListAsync(intCustomizableReportTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportTemplateByCustomizableReportTypeListAsync(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback once and reuses it for every later call of this operation.
            If (Me.CustomizableReportTemplateByCustomizableReportTypeListOperationCompleted Is Nothing) Then
                Me.CustomizableReportTemplateByCustomizableReportTypeListOperationCompleted = AddressOf Me.OnCustomizableReportTemplateByCustomizableReportTypeListOperationCompleted
            End If
            ' The name string here resolves to the blocking method above. A mismatch makes the
            ' lookup fail instead of sending a request.
            Me.InvokeAsync("CustomizableReportTemplateByCustomizableReportTypeList", New Object() {intCustomizableReportTypeID, strDealerCode}, Me.CustomizableReportTemplateByCustomizableReportTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportTemplateByCustomizableReportTypeListOperationCompleted(ByVal arg As Object)
            ' Raises nothing when unsubscribed.
            If (Not (Me.CustomizableReportTemplateByCustomizableReportTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomizableReportTemplateByCustomizableReportTypeListCompleted(Me, New CustomizableReportTemplateByCustomizableReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves a template supplied as a DataSet and returns the Integer the service sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportTemplateSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' The DataSet is serialized through its own XML support, which writes its schema along
            ' with the row data and row states, so the service receives more than the current
            ' values.
            Dim results() As Object = Me.Invoke("CustomizableReportTemplateSave", New Object() {ds, strDealerCode})
            ' In VB, CType of a Nothing object to Integer yields 0. A reply with no value
            ' therefore reads as 0 rather than raising an error.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CustomizableReportTemplateSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.CustomizableReportTemplateSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportTemplateSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and shared thereafter.
            If (Me.CustomizableReportTemplateSaveOperationCompleted Is Nothing) Then
                Me.CustomizableReportTemplateSaveOperationCompleted = AddressOf Me.OnCustomizableReportTemplateSaveOperationCompleted
            End If
            ' The DataSet is serialized as part of this call, so it should not be modified from
            ' another thread while the request is being built.
            Me.InvokeAsync("CustomizableReportTemplateSave", New Object() {ds, strDealerCode}, Me.CustomizableReportTemplateSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportTemplateSaveOperationCompleted(ByVal arg As Object)
            ' The save result is dropped unless a handler is attached.
            If (Not (Me.CustomizableReportTemplateSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save shows up only as a non-null Error in these args.
                RaiseEvent CustomizableReportTemplateSaveCompleted(Me, New CustomizableReportTemplateSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the field list for a report type. The action string is joined from two source
        ''' lines like the template-by-type call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportFieldByCustomizableRepor"& _ 
            "tTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportFieldByCustomizableReportTypeList(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the type ID first and the dealer code second, in signature order.
            Dim results() As Object = Me.Invoke("CustomizableReportFieldByCustomizableReportTypeList", New Object() {intCustomizableReportTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomizableReportFieldByCustomizableReportTypeListAsync(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.CustomizableReportFieldByCustomizableReportTypeListAsync(intCustomizableReportTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportFieldByCustomizableReportTypeListAsync(ByVal intCustomizableReportTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is assigned once and reused by every later field-list call.
            If (Me.CustomizableReportFieldByCustomizableReportTypeListOperationCompleted Is Nothing) Then
                Me.CustomizableReportFieldByCustomizableReportTypeListOperationCompleted = AddressOf Me.OnCustomizableReportFieldByCustomizableReportTypeListOperationCompleted
            End If
            ' The operation name must match the blocking method exactly for the metadata lookup to
            ' succeed.
            Me.InvokeAsync("CustomizableReportFieldByCustomizableReportTypeList", New Object() {intCustomizableReportTypeID, strDealerCode}, Me.CustomizableReportFieldByCustomizableReportTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportFieldByCustomizableReportTypeListOperationCompleted(ByVal arg As Object)
            ' Does not raise the event when no handler is attached.
            If (Not (Me.CustomizableReportFieldByCustomizableReportTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomizableReportFieldByCustomizableReportTypeListCompleted(Me, New CustomizableReportFieldByCustomizableReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches template data for a single template ID. This action string is also split across
        ''' two lines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateByCustomizableRe"& _ 
            "portTemplateIDList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportTemplateByCustomizableReportTemplateIDList(ByVal intCustomizableReportTemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the template ID and dealer code go on the wire.
            Dim results() As Object = Me.Invoke("CustomizableReportTemplateByCustomizableReportTemplateIDList", New Object() {intCustomizableReportTemplateID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(ByVal intCustomizableReportTemplateID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(intCustomizableReportTemplateID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(ByVal intCustomizableReportTemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is lazily created and shared across calls.
            If (Me.CustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted Is Nothing) Then
                Me.CustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted = AddressOf Me.OnCustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted
            End If
            ' Returns immediately. The DataSet reaches callers only through the completed event.
            Me.InvokeAsync("CustomizableReportTemplateByCustomizableReportTemplateIDList", New Object() {intCustomizableReportTemplateID, strDealerCode}, Me.CustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportTemplateByCustomizableReportTemplateIDListOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the result is discarded.
            If (Not (Me.CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomizableReportTemplateByCustomizableReportTemplateIDListCompleted(Me, New CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists site and channel data for one site ID as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportSiteChannelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomizableReportSiteChannelList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Packs the site ID and dealer code in signature order.
            Dim results() As Object = Me.Invoke("CustomizableReportSiteChannelList", New Object() {iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomizableReportSiteChannelListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.CustomizableReportSiteChannelListAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomizableReportSiteChannelListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.CustomizableReportSiteChannelListOperationCompleted Is Nothing) Then
                Me.CustomizableReportSiteChannelListOperationCompleted = AddressOf Me.OnCustomizableReportSiteChannelListOperationCompleted
            End If
            ' The string name must stay equal to the blocking method's name.
            Me.InvokeAsync("CustomizableReportSiteChannelList", New Object() {iSiteID, strDealerCode}, Me.CustomizableReportSiteChannelListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomizableReportSiteChannelListOperationCompleted(ByVal arg As Object)
            ' Drops the completion when there are no handlers.
            If (Not (Me.CustomizableReportSiteChannelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomizableReportSiteChannelListCompleted(Me, New CustomizableReportSiteChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves report setup supplied as a DataSet and returns the Integer reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCustomizableReportSetup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCustomizableReportSetup(ByVal dsCustomizableReportSetup As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' As with the template save, the DataSet's XML includes schema and row-state
            ' information.
            Dim results() As Object = Me.Invoke("SaveCustomizableReportSetup", New Object() {dsCustomizableReportSetup, strDealerCode})
            ' A missing reply value becomes 0 through VB's conversion of Nothing to Integer.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SaveCustomizableReportSetupAsync(ByVal dsCustomizableReportSetup As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.SaveCustomizableReportSetupAsync(dsCustomizableReportSetup, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCustomizableReportSetupAsync(ByVal dsCustomizableReportSetup As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is lazily assigned and then shared.
            If (Me.SaveCustomizableReportSetupOperationCompleted Is Nothing) Then
                Me.SaveCustomizableReportSetupOperationCompleted = AddressOf Me.OnSaveCustomizableReportSetupOperationCompleted
            End If
            ' Returns before the save happens. The outcome arrives through the completed event.
            Me.InvokeAsync("SaveCustomizableReportSetup", New Object() {dsCustomizableReportSetup, strDealerCode}, Me.SaveCustomizableReportSetupOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCustomizableReportSetupOperationCompleted(ByVal arg As Object)
            ' With no subscribers, both the result and any error are discarded.
            If (Not (Me.SaveCustomizableReportSetupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCustomizableReportSetupCompleted(Me, New SaveCustomizableReportSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only parameter is the dealer code, and the reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCardTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCardTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-element array, because the operation has exactly one parameter.
            Dim results() As Object = Me.Invoke("GetCardTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCardTypeListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.GetCardTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetCardTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and kept for later calls.
            If (Me.GetCardTypeListOperationCompleted Is Nothing) Then
                Me.GetCardTypeListOperationCompleted = AddressOf Me.OnGetCardTypeListOperationCompleted
            End If
            ' Starts the card-type lookup and returns immediately.
            Me.InvokeAsync("GetCardTypeList", New Object() {strDealerCode}, Me.GetCardTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCardTypeListOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is attached.
            If (Not (Me.GetCardTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCardTypeListCompleted(Me, New GetCardTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value is declared as base64Binary, so the reply element's base64 text is
        ''' decoded into raw bytes before this method returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetLatestInventoryAndTrackableItems", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLatestInventoryAndTrackableItems(ByVal iSiteID As Integer, ByVal LastRefreshedDate As Date, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The Date is written as an XML dateTime value, and the other two values are sent in
            ' signature order.
            Dim results() As Object = Me.Invoke("GetLatestInventoryAndTrackableItems", New Object() {iSiteID, LastRefreshedDate, strDealerCode})
            ' A reply with no content gives Nothing here rather than an empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state to the overload that takes one.
        ''' </summary>
        Public Overloads Sub GetLatestInventoryAndTrackableItemsAsync(ByVal iSiteID As Integer, ByVal LastRefreshedDate As Date, ByVal strDealerCode As String)
            Me.GetLatestInventoryAndTrackableItemsAsync(iSiteID, LastRefreshedDate, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
