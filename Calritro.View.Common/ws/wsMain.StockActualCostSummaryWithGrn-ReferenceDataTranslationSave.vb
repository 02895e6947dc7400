' Client-side SOAP proxy calls for the wsMain service, covering stock actual-cost queries, a
' product lookup, customer data loads, language lists and translation saves, and reference-table
' translation. Each operation follows one pattern. A blocking function passes its arguments to
' Invoke and casts the first reply element. A pair of Async overloads starts the same call through
' InvokeAsync, using a completion delegate created on first use. A private On...OperationCompleted
' routine turns the framework's InvokeCompletedEventArgs into a typed event. The async starters
' and completion routines share only the per-operation delegate fields and the event backing
' fields, so the blocking and async paths do not depend on each other.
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
        
        ''' <summary>
        ''' Runs when an asynchronous GetCv2AvsCheckLookUp call finishes. The framework hands over
        ''' the outcome as a plain Object, so it is cast back to InvokeCompletedEventArgs before the
        ''' typed args are built.
        ''' </summary>
        Private Sub OnGetCv2AvsCheckLookUpOperationCompleted(ByVal arg As Object)
            ' The routine tests the event's backing field instead of raising unconditionally. With
            ' no handler attached, the reply, error and cancellation flag are dropped and nothing
            ' else keeps them.
            If (Not (Me.GetCv2AvsCheckLookUpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed in that order, so a handler
                ' receives the same userState object that was given when the call started.
                RaiseEvent GetCv2AvsCheckLookUpCompleted(Me, New GetCv2AvsCheckLookUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockActualCostSummaryWithGrn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockActualCostSummaryWithGrn(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the SOAP metadata by this name string on the method that carries the
            ' attribute above, so the string must match the function name exactly. In wrapped
            ' literal style, each array element becomes a child element named after the parameter
            ' in the same position, so the array order must follow the signature. For example, a
            ' call with (2, 40, 1, code) sends SiteID=2, ProductID=40, ItemStatus=1,
            ' strDealerCode=code.
            Dim results() As Object = Me.Invoke("StockActualCostSummaryWithGrn", New Object() {SiteID, ProductID, ItemStatus, strDealerCode})
            ' Invoke returns the return value first, followed by any out values, so element 0 is
            ' the DataSet. A SOAP fault is thrown from Invoke, so this cast is never reached in
            ' that case. If the reply holds no DataSet, element 0 is Nothing and Nothing is
            ' returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockActualCostSummaryWithGrnAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means overlapping calls started through this overload
            ' cannot be told apart in the completed event. Use the userState overload to tag each
            ' call.
            Me.StockActualCostSummaryWithGrnAsync(SiteID, ProductID, ItemStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockActualCostSummaryWithGrnAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is filled on first use and reused afterwards, so every async call
            ' of this operation routes to the same completion routine.
            If (Me.StockActualCostSummaryWithGrnOperationCompleted Is Nothing) Then
                Me.StockActualCostSummaryWithGrnOperationCompleted = AddressOf Me.OnStockActualCostSummaryWithGrnOperationCompleted
            End If
            ' InvokeAsync sends the same argument array, in the same order, as the blocking
            ' function and returns at once. The outcome later reaches the completion delegate
            ' together with userState.
            Me.InvokeAsync("StockActualCostSummaryWithGrn", New Object() {SiteID, ProductID, ItemStatus, strDealerCode}, Me.StockActualCostSummaryWithGrnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps a finished StockActualCostSummaryWithGrn call into its typed event args, so
        ''' handlers see the reply, any error and the cancellation flag in one object.
        ''' </summary>
        Private Sub OnStockActualCostSummaryWithGrnOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the finished call's data is discarded here.
            If (Not (Me.StockActualCostSummaryWithGrnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockActualCostSummaryWithGrnCompleted(Me, New StockActualCostSummaryWithGrnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockActualCostDetailWithLocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockActualCostDetailWithLocation(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' GRNID is inserted as the third argument, so a call with (2, 40, 9, 1, code) goes out
            ' as SiteID=2, ProductID=40, GRNID=9, ItemStatus=1, strDealerCode=code. Adding a
            ' parameter anywhere other than its matching array position would shift every later
            ' value onto the wrong wire element.
            Dim results() As Object = Me.Invoke("StockActualCostDetailWithLocation", New Object() {SiteID, ProductID, GRNID, ItemStatus, strDealerCode})
            ' Element 0 is the returned DataSet, which is Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockActualCostDetailWithLocationAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String)
            ' Uses Nothing as userState, like the other short async overloads.
            Me.StockActualCostDetailWithLocationAsync(SiteID, ProductID, GRNID, ItemStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockActualCostDetailWithLocationAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and shared by every later call of
            ' this operation.
            If (Me.StockActualCostDetailWithLocationOperationCompleted Is Nothing) Then
                Me.StockActualCostDetailWithLocationOperationCompleted = AddressOf Me.OnStockActualCostDetailWithLocationOperationCompleted
            End If
            ' This array must stay identical in order to the one in the blocking
            ' StockActualCostDetailWithLocation, because both are matched against the same
            ' parameter metadata.
            Me.InvokeAsync("StockActualCostDetailWithLocation", New Object() {SiteID, ProductID, GRNID, ItemStatus, strDealerCode}, Me.StockActualCostDetailWithLocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns a finished detail-with-location call into
        ''' StockActualCostDetailWithLocationCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnStockActualCostDetailWithLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockActualCostDetailWithLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState passed here lets a handler match this reply to the call that asked
                ' for it.
                RaiseEvent StockActualCostDetailWithLocationCompleted(Me, New StockActualCostDetailWithLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockActualCostTrackableLevelDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockActualCostTrackableLevelDetail(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal LocationID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six arguments, with LocationID fourth. For example, (2, 40, 9, 5, 1, code) is sent
            ' as SiteID=2, ProductID=40, GRNID=9, LocationID=5, ItemStatus=1, strDealerCode=code.
            ' Integers travel as their XML text form, so 0 or negative values are sent unchanged
            ' and their meaning is left to the server.
            Dim results() As Object = Me.Invoke("StockActualCostTrackableLevelDetail", New Object() {SiteID, ProductID, GRNID, LocationID, ItemStatus, strDealerCode})
            ' A fault never reaches this line. An absent DataSet comes back as Nothing, so callers
            ' should test for it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockActualCostTrackableLevelDetailAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal LocationID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String)
            ' No caller tag is attached to calls started this way.
            Me.StockActualCostTrackableLevelDetailAsync(SiteID, ProductID, GRNID, LocationID, ItemStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockActualCostTrackableLevelDetailAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal GRNID As Integer, ByVal LocationID As Integer, ByVal ItemStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The lazy assignment means the first async call creates the callback and every later
            ' call reuses it.
            If (Me.StockActualCostTrackableLevelDetailOperationCompleted Is Nothing) Then
                Me.StockActualCostTrackableLevelDetailOperationCompleted = AddressOf Me.OnStockActualCostTrackableLevelDetailOperationCompleted
            End If
            ' The argument order matches the blocking function, which the wrapped request format
            ' requires.
            Me.InvokeAsync("StockActualCostTrackableLevelDetail", New Object() {SiteID, ProductID, GRNID, LocationID, ItemStatus, strDealerCode}, Me.StockActualCostTrackableLevelDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's completion data into the typed trackable-level event.
        ''' </summary>
        Private Sub OnStockActualCostTrackableLevelDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockActualCostTrackableLevelDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so handlers must check them
                ' before trusting the reply.
                RaiseEvent StockActualCostTrackableLevelDetailCompleted(Me, New StockActualCostTrackableLevelDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForChannelsLookUp", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchForChannelsLookUp(ByVal iProductTypeID As Integer, ByVal bFromB2BConWizOrCallCenConWiz As Boolean, ByVal iNetworkID As Integer, ByVal bLoadManufacturerList As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Boolean arguments are written as XML boolean text (true or false). The parameter
            ' names, including the long flag name, double as element names in the request, so
            ' renaming a parameter changes what the server reads.
            Dim results() As Object = Me.Invoke("ProductSearchForChannelsLookUp", New Object() {iProductTypeID, bFromB2BConWizOrCallCenConWiz, iNetworkID, bLoadManufacturerList, strDealerCode})
            ' The first reply element is cast to DataSet. Nothing passes through CType unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchForChannelsLookUpAsync(ByVal iProductTypeID As Integer, ByVal bFromB2BConWizOrCallCenConWiz As Boolean, ByVal iNetworkID As Integer, ByVal bLoadManufacturerList As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ProductSearchForChannelsLookUpAsync(iProductTypeID, bFromB2BConWizOrCallCenConWiz, iNetworkID, bLoadManufacturerList, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchForChannelsLookUpAsync(ByVal iProductTypeID As Integer, ByVal bFromB2BConWizOrCallCenConWiz As Boolean, ByVal iNetworkID As Integer, ByVal bLoadManufacturerList As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created only when it is still Nothing, so repeated calls
            ' do not build new delegates.
            If (Me.ProductSearchForChannelsLookUpOperationCompleted Is Nothing) Then
                Me.ProductSearchForChannelsLookUpOperationCompleted = AddressOf Me.OnProductSearchForChannelsLookUpOperationCompleted
            End If
            ' The array is the same five values in signature order, matching the blocking call's
            ' metadata.
            Me.InvokeAsync("ProductSearchForChannelsLookUp", New Object() {iProductTypeID, bFromB2BConWizOrCallCenConWiz, iNetworkID, bLoadManufacturerList, strDealerCode}, Me.ProductSearchForChannelsLookUpOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds ProductSearchForChannelsLookUpCompletedEventArgs from the generic completion
        ''' data.
        ''' </summary>
        Private Sub OnProductSearchForChannelsLookUpOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchForChannelsLookUpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when the guard above found a subscriber.
                RaiseEvent ProductSearchForChannelsLookUpCompleted(Me, New ProductSearchForChannelsLookUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerProofNOtherDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerProofNOtherDataLoad(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike the DataSet calls, this reply is raw bytes. The base64Binary data type on the
            ' return value makes the serializer read the reply element as base64 text and decode
            ' it back into a byte array.
            Dim results() As Object = Me.Invoke("CustomerProofNOtherDataLoad", New Object() {iCustomerID, iEmployeeID, strDealerCode})
            ' The decoded array is returned as is. If the reply element is absent, the result is
            ' Nothing rather than an empty array, so callers should test for Nothing before
            ' reading Length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerProofNOtherDataLoadAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            ' Nothing is passed as the userState tag.
            Me.CustomerProofNOtherDataLoadAsync(iCustomerID, iEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerProofNOtherDataLoadAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The shared completion delegate is set up on first use.
            If (Me.CustomerProofNOtherDataLoadOperationCompleted Is Nothing) Then
                Me.CustomerProofNOtherDataLoadOperationCompleted = AddressOf Me.OnCustomerProofNOtherDataLoadOperationCompleted
            End If
            ' Sends customer ID, employee ID and dealer code in that order, as the wrapped format
            ' requires.
            Me.InvokeAsync("CustomerProofNOtherDataLoad", New Object() {iCustomerID, iEmployeeID, strDealerCode}, Me.CustomerProofNOtherDataLoadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the finished byte-array call to subscribers as
        ''' CustomerProofNOtherDataLoadCompletedEventArgs.
        ''' </summary>
        Private Sub OnCustomerProofNOtherDataLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerProofNOtherDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, and its first element holds the decoded bytes when the
                ' call succeeded.
                RaiseEvent CustomerProofNOtherDataLoadCompleted(Me, New CustomerProofNOtherDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BOtherDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerB2BOtherDataLoad(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same argument list and base64 byte-array reply as CustomerProofNOtherDataLoad. Only
            ' the operation name and SOAP action differ, so swapping the name string would
            ' silently call the other operation.
            Dim results() As Object = Me.Invoke("CustomerB2BOtherDataLoad", New Object() {iCustomerID, iEmployeeID, strDealerCode})
            ' Returns the decoded bytes, or Nothing when the reply carries no element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BOtherDataLoadAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            ' Untagged async start.
            Me.CustomerB2BOtherDataLoadAsync(iCustomerID, iEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BOtherDataLoadAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, one-time creation of this operation's completion delegate.
            If (Me.CustomerB2BOtherDataLoadOperationCompleted Is Nothing) Then
                Me.CustomerB2BOtherDataLoadOperationCompleted = AddressOf Me.OnCustomerB2BOtherDataLoadOperationCompleted
            End If
            ' Arguments are in signature order, with dealer code last.
            Me.InvokeAsync("CustomerB2BOtherDataLoad", New Object() {iCustomerID, iEmployeeID, strDealerCode}, Me.CustomerB2BOtherDataLoadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished call into the typed CustomerB2BOtherDataLoad event.
        ''' </summary>
        Private Sub OnCustomerB2BOtherDataLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerB2BOtherDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a handler pair this reply with its request.
                RaiseEvent CustomerB2BOtherDataLoadCompleted(Me, New CustomerB2BOtherDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageListForGridBinding", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageListForGridBinding(ByVal LanguageID As Integer, ByVal Keyword As String, ByVal OptionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Keyword string sits between the two integer arguments, so the array positions
            ' are LanguageID, Keyword, OptionID, strDealerCode. Any reordering would send the
            ' keyword text under the wrong element name.
            Dim results() As Object = Me.Invoke("LanguageListForGridBinding", New Object() {LanguageID, Keyword, OptionID, strDealerCode})
            ' Element 0 holds the DataSet intended for the grid. Nothing is returned when the
            ' reply is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LanguageListForGridBindingAsync(ByVal LanguageID As Integer, ByVal Keyword As String, ByVal OptionID As Integer, ByVal strDealerCode As String)
            ' Starts the call with no caller tag.
            Me.LanguageListForGridBindingAsync(LanguageID, Keyword, OptionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LanguageListForGridBindingAsync(ByVal LanguageID As Integer, ByVal Keyword As String, ByVal OptionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate creation is deferred until the first async request.
            If (Me.LanguageListForGridBindingOperationCompleted Is Nothing) Then
                Me.LanguageListForGridBindingOperationCompleted = AddressOf Me.OnLanguageListForGridBindingOperationCompleted
            End If
            ' This array has the same four values and order as the blocking
            ' LanguageListForGridBinding.
            Me.InvokeAsync("LanguageListForGridBinding", New Object() {LanguageID, Keyword, OptionID, strDealerCode}, Me.LanguageListForGridBindingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the finished language-list call as LanguageListForGridBindingCompletedEventArgs.
        ''' </summary>
        Private Sub OnLanguageListForGridBindingOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageListForGridBindingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled arrive unchanged from the framework.
                RaiseEvent LanguageListForGridBindingCompleted(Me, New LanguageListForGridBindingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageListForRESXFile", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageListForRESXFile(ByVal LanguageID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes only the language and dealer code, so the array has two elements.
            Dim results() As Object = Me.Invoke("LanguageListForRESXFile", New Object() {LanguageID, strDealerCode})
            ' The first reply element is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LanguageListForRESXFileAsync(ByVal LanguageID As Integer, ByVal strDealerCode As String)
            ' Nothing is used as userState.
            Me.LanguageListForRESXFileAsync(LanguageID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LanguageListForRESXFileAsync(ByVal LanguageID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is reused after its first creation.
            If (Me.LanguageListForRESXFileOperationCompleted Is Nothing) Then
                Me.LanguageListForRESXFileOperationCompleted = AddressOf Me.OnLanguageListForRESXFileOperationCompleted
            End If
            ' The two arguments are sent in signature order.
            Me.InvokeAsync("LanguageListForRESXFile", New Object() {LanguageID, strDealerCode}, Me.LanguageListForRESXFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished call in LanguageListForRESXFileCompletedEventArgs.
        ''' </summary>
        Private Sub OnLanguageListForRESXFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageListForRESXFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler was attached at completion time.
                RaiseEvent LanguageListForRESXFileCompleted(Me, New LanguageListForRESXFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LanguageTranslationSaveFileUpload", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageTranslationSaveFileUpload(ByVal dsLanguageTranslation As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The DataSet argument is written into the request as XML along with its schema, so
            ' large translation sets make large requests. The server's verdict comes back as a
            ' single Boolean.
            Dim results() As Object = Me.Invoke("LanguageTranslationSaveFileUpload", New Object() {dsLanguageTranslation, strDealerCode})
            ' CType turns Nothing into False. A reply with no value therefore reads the same as an
            ' explicit False from the server, while a reply of True returns True.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LanguageTranslationSaveFileUploadAsync(ByVal dsLanguageTranslation As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as the caller tag.
            Me.LanguageTranslationSaveFileUploadAsync(dsLanguageTranslation, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LanguageTranslationSaveFileUploadAsync(ByVal dsLanguageTranslation As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set up once and shared by all later upload calls.
            If (Me.LanguageTranslationSaveFileUploadOperationCompleted Is Nothing) Then
                Me.LanguageTranslationSaveFileUploadOperationCompleted = AddressOf Me.OnLanguageTranslationSaveFileUploadOperationCompleted
            End If
            ' The DataSet and dealer code go out in the same order as in the blocking call.
            Me.InvokeAsync("LanguageTranslationSaveFileUpload", New Object() {dsLanguageTranslation, strDealerCode}, Me.LanguageTranslationSaveFileUploadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the upload outcome as LanguageTranslationSaveFileUploadCompletedEventArgs.
        ''' </summary>
        Private Sub OnLanguageTranslationSaveFileUploadOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageTranslationSaveFileUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed upload shows up through Error in the args, not as a thrown exception.
                RaiseEvent LanguageTranslationSaveFileUploadCompleted(Me, New LanguageTranslationSaveFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReferenceDataTranslationSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReferenceDataTranslationSelect(ByVal TableName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' TableName is sent as plain text. Nothing in this method checks it, so the value is
            ' used exactly as the caller gives it.
            Dim results() As Object = Me.Invoke("ReferenceDataTranslationSelect", New Object() {TableName, strDealerCode})
            ' The selected rows come back as a DataSet, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReferenceDataTranslationSelectAsync(ByVal TableName As String, ByVal strDealerCode As String)
            ' Starts the call without a userState tag.
            Me.ReferenceDataTranslationSelectAsync(TableName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReferenceDataTranslationSelectAsync(ByVal TableName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created lazily and reused.
            If (Me.ReferenceDataTranslationSelectOperationCompleted Is Nothing) Then
                Me.ReferenceDataTranslationSelectOperationCompleted = AddressOf Me.OnReferenceDataTranslationSelectOperationCompleted
            End If
            ' The table name goes first, then the dealer code, matching the blocking call.
            Me.InvokeAsync("ReferenceDataTranslationSelect", New Object() {TableName, strDealerCode}, Me.ReferenceDataTranslationSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the finished select into ReferenceDataTranslationSelectCompletedEventArgs.
        ''' </summary>
        Private Sub OnReferenceDataTranslationSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReferenceDataTranslationSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the caller's userState back to identify the request.
                RaiseEvent ReferenceDataTranslationSelectCompleted(Me, New ReferenceDataTranslationSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReferenceTableList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReferenceTableList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke always takes an argument array, so even this single value is wrapped in a
            ' one-element Object array.
            Dim results() As Object = Me.Invoke("ReferenceTableList", New Object() {strDealerCode})
            ' Element 0 is the list DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReferenceTableListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ReferenceTableListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReferenceTableListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance.
            If (Me.ReferenceTableListOperationCompleted Is Nothing) Then
                Me.ReferenceTableListOperationCompleted = AddressOf Me.OnReferenceTableListOperationCompleted
            End If
            ' A one-element array, just like the blocking call.
            Me.InvokeAsync("ReferenceTableList", New Object() {strDealerCode}, Me.ReferenceTableListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the table-list result as ReferenceTableListCompletedEventArgs.
        ''' </summary>
        Private Sub OnReferenceTableListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReferenceTableListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Skipped entirely if no handler was attached.
                RaiseEvent ReferenceTableListCompleted(Me, New ReferenceTableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReferenceDataTranslationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReferenceDataTranslationSave(ByVal dsReferenceDataInEnglish As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The DataSet travels as XML with its schema, and the reply is a single Boolean.
            Dim results() As Object = Me.Invoke("ReferenceDataTranslationSave", New Object() {dsReferenceDataInEnglish, strDealerCode})
            ' As with the upload save, a missing reply value becomes False through CType, so False
            ' alone does not show whether the server actually rejected the save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReferenceDataTranslationSaveAsync(ByVal dsReferenceDataInEnglish As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState, so completion args for calls started here carry no
            ' caller tag.
            Me.ReferenceDataTranslationSaveAsync(dsReferenceDataInEnglish, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
