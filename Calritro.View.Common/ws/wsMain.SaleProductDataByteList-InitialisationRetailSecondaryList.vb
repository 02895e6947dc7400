' Calls remote SOAP operations that load sale, sale order and retail initialisation data,
' returning either a DataSet or a byte array decoded from a base64 element. Each operation has a
' blocking function that passes its arguments positionally to Invoke and casts the first result
' element. It also has a pair of Async subs, where the shorter one forwards with a Nothing user
' state. The longer Async sub creates a completion delegate on first use, keeps it on the instance
' and hands it to InvokeAsync, whose callback turns the library's InvokeCompletedEventArgs into an
' operation-specific event argument and raises the matching Completed event. Request element,
' namespace and SOAP action come from the attribute above each blocking function, and the async
' path reaches that mapping through the same operation name string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sends ProductID, CountryID, SiteID and DealerCode wrapped in a SaleProductDataByteList
        ''' element and returns the response element decoded from base64 into a byte array. The
        ''' bytes are handed back untouched, so interpreting them is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleProductDataByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleProductDataByteList(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The Object array is matched to the method's parameters by position, so its order
            ' must follow the signature exactly; swapping two Integer IDs here would still
            ' serialise but send each value under the other's element name.
            Dim results() As Object = Me.Invoke("SaleProductDataByteList", New Object() {ProductID, CountryID, SiteID, DealerCode})
            ' Element zero is the return value because the operation has no ByRef parameters; a
            ' Nothing result passes through CType unchanged rather than throwing, and a SOAP fault
            ' surfaces as an exception from Invoke before this line runs.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passing Nothing as user state means handlers of SaleProductDataByteListCompleted cannot
        ''' use UserState to tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub SaleProductDataByteListAsync(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String)
            Me.SaleProductDataByteListAsync(ProductID, CountryID, SiteID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives later through SaleProductDataByteListCompleted, so
        ''' handlers should be attached before calling or the result is lost.
        ''' </summary>
        Public Overloads Sub SaleProductDataByteListAsync(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The completion delegate is built on the first async call and then kept in the field,
            ' so later calls reuse one delegate instead of allocating a new one each time.
            If (Me.SaleProductDataByteListOperationCompleted Is Nothing) Then
                Me.SaleProductDataByteListOperationCompleted = AddressOf Me.OnSaleProductDataByteListOperationCompleted
            End If
            ' The name string must equal the one used by the blocking method, since InvokeAsync
            ' looks up the SOAP mapping by that name; userState comes back unchanged in the event
            ' arguments.
            Me.InvokeAsync("SaleProductDataByteList", New Object() {ProductID, CountryID, SiteID, DealerCode}, Me.SaleProductDataByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion state as a plain Object because the callback delegate takes a
        ''' single Object argument.
        ''' </summary>
        Private Sub OnSaleProductDataByteListOperationCompleted(ByVal arg As Object)
            ' Visual Basic backs each event with a hidden field named with an Event suffix;
            ' testing it skips building event arguments when nobody is subscribed, in which case
            ' the call's outcome is simply discarded.
            If (Not (Me.SaleProductDataByteListCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies an InvokeCompletedEventArgs to its callback, so this cast
                ' holds for calls started by the Async sub above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across, so a failed or
                ' cancelled call still raises the event and handlers must check Error and
                ' Cancelled before reading the result.
                RaiseEvent SaleProductDataByteListCompleted(Me, New SaleProductDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes CountryID, SiteID, ProductID in that order, unlike SaleProductDataByteList which
        ''' puts ProductID first; positional callers mixing the two can pass IDs into the wrong
        ''' slots without any compile error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleInitialDataByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleInitialDataByteList(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ActiveOnly travels as a boolean element between ProductID and strDealerCode,
            ' matching the signature order that Invoke relies on.
            Dim results() As Object = Me.Invoke("SaleInitialDataByteList", New Object() {CountryID, SiteID, ProductID, ActiveOnly, strDealerCode})
            ' The base64Binary attribute on the return type makes the serializer decode the
            ' response text into this byte array before the cast.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so completions of overlapping calls carry no
        ''' distinguishing token.
        ''' </summary>
        Public Overloads Sub SaleInitialDataByteListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String)
            Me.SaleInitialDataByteListAsync(CountryID, SiteID, ProductID, ActiveOnly, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same five values as the blocking call plus userState, which is passed through to
        ''' SaleInitialDataByteListCompleted.
        ''' </summary>
        Public Overloads Sub SaleInitialDataByteListAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Built once and then reused for every later SaleInitialDataByteList async call on
            ' this instance.
            If (Me.SaleInitialDataByteListOperationCompleted Is Nothing) Then
                Me.SaleInitialDataByteListOperationCompleted = AddressOf Me.OnSaleInitialDataByteListOperationCompleted
            End If
            ' Uses the same operation name as the blocking method so both paths share one SOAP
            ' action and request element.
            Me.InvokeAsync("SaleInitialDataByteList", New Object() {CountryID, SiteID, ProductID, ActiveOnly, strDealerCode}, Me.SaleInitialDataByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleInitialDataByteListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the response of the async call is dropped here.
            If (Not (Me.SaleInitialDataByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument type is specific to this operation, so handlers receive its
                ' result typed for the byte array rather than as an untyped Results array.
                RaiseEvent SaleInitialDataByteListCompleted(Me, New SaleInitialDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet rebuilt by the serializer from the response; bShowRetailReturn is sent
        ''' as a boolean alongside the order ID and dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListForRetailReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDataListForRetailReturn(ByVal SaleOrderID As Integer, ByVal bShowRetailReturn As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order SaleOrderID, bShowRetailReturn, strDealerCode must stay aligned with
            ' the signature.
            Dim results() As Object = Me.Invoke("SaleOrderDataListForRetailReturn", New Object() {SaleOrderID, bShowRetailReturn, strDealerCode})
            ' The DataSet arrives as element zero; callers get Nothing rather than an exception if
            ' the result element is absent and deserialises to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorter overload that forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaleOrderDataListForRetailReturnAsync(ByVal SaleOrderID As Integer, ByVal bShowRetailReturn As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderDataListForRetailReturnAsync(SaleOrderID, bShowRetailReturn, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result is delivered through SaleOrderDataListForRetailReturnCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderDataListForRetailReturnAsync(ByVal SaleOrderID As Integer, ByVal bShowRetailReturn As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is filled on first use and reused afterwards.
            If (Me.SaleOrderDataListForRetailReturnOperationCompleted Is Nothing) Then
                Me.SaleOrderDataListForRetailReturnOperationCompleted = AddressOf Me.OnSaleOrderDataListForRetailReturnOperationCompleted
            End If
            ' The operation name ties the async call to the attributes on
            ' SaleOrderDataListForRetailReturn.
            Me.InvokeAsync("SaleOrderDataListForRetailReturn", New Object() {SaleOrderID, bShowRetailReturn, strDealerCode}, Me.SaleOrderDataListForRetailReturnOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDataListForRetailReturnOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.SaleOrderDataListForRetailReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are carried over so handlers can distinguish a failure from
                ' an empty DataSet.
                RaiseEvent SaleOrderDataListForRetailReturnCompleted(Me, New SaleOrderDataListForRetailReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same two inputs as SaleOrderDataList but returns the order data as
        ''' base64-decoded bytes instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDataByteList(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Dispatched by the name SaleOrderDataByteList, which is this overload's message name;
            ' the three-argument overload below is reached through a different name.
            Dim results() As Object = Me.Invoke("SaleOrderDataByteList", New Object() {SaleOrderID, strDealerCode})
            ' A Nothing result is passed through unchanged by CType.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaleOrderDataByteListAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderDataByteListAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through SaleOrderDataByteListCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderDataByteListAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the delegate and stores it for reuse.
            If (Me.SaleOrderDataByteListOperationCompleted Is Nothing) Then
                Me.SaleOrderDataByteListOperationCompleted = AddressOf Me.OnSaleOrderDataByteListOperationCompleted
            End If
            ' Passes the two arguments in signature order together with the cached callback.
            Me.InvokeAsync("SaleOrderDataByteList", New Object() {SaleOrderID, strDealerCode}, Me.SaleOrderDataByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDataByteListOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when nothing is subscribed.
            If (Not (Me.SaleOrderDataByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are forwarded so handlers see errors and
                ' cancellation.
                RaiseEvent SaleOrderDataByteListCompleted(Me, New SaleOrderDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as SaleOrderDataByteList, but the response is deserialised into a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDataList(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name must match the message name of this overload, not the three-argument one.
            Dim results() As Object = Me.Invoke("SaleOrderDataList", New Object() {SaleOrderID, strDealerCode})
            ' Element zero holds the DataSet; a fault is raised as an exception by Invoke instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaleOrderDataListAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderDataListAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result is reported through SaleOrderDataListCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderDataListAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate created on first use and reused on later calls.
            If (Me.SaleOrderDataListOperationCompleted Is Nothing) Then
                Me.SaleOrderDataListOperationCompleted = AddressOf Me.OnSaleOrderDataListOperationCompleted
            End If
            ' Same message name as the blocking call, so both share the SOAP mapping.
            Me.InvokeAsync("SaleOrderDataList", New Object() {SaleOrderID, strDealerCode}, Me.SaleOrderDataListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDataListOperationCompleted(ByVal arg As Object)
            ' The result is discarded if no handler is attached.
            If (Not (Me.SaleOrderDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before using the DataSet.
                RaiseEvent SaleOrderDataListCompleted(Me, New SaleOrderDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bForB2BConnecting is sent as a boolean between the order ID and the dealer code; the
        ''' response is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListForB2BConnecting", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDataListForB2BConnecting(ByVal SaleOrderID As Integer, ByVal bForB2BConnecting As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order of the three values must match the signature because Invoke maps them by
            ' position.
            Dim results() As Object = Me.Invoke("SaleOrderDataListForB2BConnecting", New Object() {SaleOrderID, bForB2BConnecting, strDealerCode})
            ' Returns element zero cast to DataSet; Nothing passes through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaleOrderDataListForB2BConnectingAsync(ByVal SaleOrderID As Integer, ByVal bForB2BConnecting As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderDataListForB2BConnectingAsync(SaleOrderID, bForB2BConnecting, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through SaleOrderDataListForB2BConnectingCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderDataListForB2BConnectingAsync(ByVal SaleOrderID As Integer, ByVal bForB2BConnecting As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is made once and kept in the field.
            If (Me.SaleOrderDataListForB2BConnectingOperationCompleted Is Nothing) Then
                Me.SaleOrderDataListForB2BConnectingOperationCompleted = AddressOf Me.OnSaleOrderDataListForB2BConnectingOperationCompleted
            End If
            ' The operation name links this call to the attributes on the blocking function.
            Me.InvokeAsync("SaleOrderDataListForB2BConnecting", New Object() {SaleOrderID, bForB2BConnecting, strDealerCode}, Me.SaleOrderDataListForB2BConnectingOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDataListForB2BConnectingOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing listens.
            If (Not (Me.SaleOrderDataListForB2BConnectingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the library's completion values in the operation-specific event argument
                ' type.
                RaiseEvent SaleOrderDataListForB2BConnectingCompleted(Me, New SaleOrderDataListForB2BConnectingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overloads the two-argument SaleOrderDataByteList with a ChannelID. Since both share one
        ''' VB name, MessageName gives this one the name SaleOrderDataByteList1, while the request,
        ''' response and result element names are set explicitly to the WithoutTrackables forms the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataByteListWithoutTrackables", RequestElementName:="SaleOrderDataByteListWithoutTrackables", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderDataByteListWithoutTrackablesResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderDataByteList1")>  _
        Public Function SaleOrderDataByteList(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderDataByteListWithoutTrackablesResult", DataType:="base64Binary")> Byte()
            ' Invoke finds the SOAP mapping by message name, so this string must be
            ' SaleOrderDataByteList1, matching the WebMethod attribute rather than the VB method
            ' name.
            Dim results() As Object = Me.Invoke("SaleOrderDataByteList1", New Object() {SaleOrderID, strDealerCode, ChannelID})
            ' The result element is named SaleOrderDataByteListWithoutTrackablesResult by the
            ' return attribute, and its base64 content is decoded into this byte array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The Async subs carry the 1 suffix so they stay distinct from SaleOrderDataByteListAsync,
        ''' whose (Integer, String, Object) overload would also accept an Integer third argument.
        ''' </summary>
        Public Overloads Sub SaleOrderDataByteList1Async(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
            Me.SaleOrderDataByteList1Async(SaleOrderID, strDealerCode, ChannelID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result is delivered through SaleOrderDataByteList1Completed, not the event of the
        ''' two-argument overload.
        ''' </summary>
        Public Overloads Sub SaleOrderDataByteList1Async(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer, ByVal userState As Object)
            ' Uses its own delegate field, so completions of the two SaleOrderDataByteList
            ' overloads never share a callback.
            If (Me.SaleOrderDataByteList1OperationCompleted Is Nothing) Then
                Me.SaleOrderDataByteList1OperationCompleted = AddressOf Me.OnSaleOrderDataByteList1OperationCompleted
            End If
            ' Same message name string as the blocking overload, with ChannelID last as in the
            ' signature.
            Me.InvokeAsync("SaleOrderDataByteList1", New Object() {SaleOrderID, strDealerCode, ChannelID}, Me.SaleOrderDataByteList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDataByteList1OperationCompleted(ByVal arg As Object)
            ' Without a subscriber the response is dropped.
            If (Not (Me.SaleOrderDataByteList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state to
                ' SaleOrderDataByteList1Completed.
                RaiseEvent SaleOrderDataByteList1Completed(Me, New SaleOrderDataByteList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet counterpart of the ChannelID byte overload; MessageName SaleOrderDataList1
        ''' separates it from the two-argument SaleOrderDataList, and the element names point to the
        ''' WithoutTrackables operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDataListWithoutTrackables", RequestElementName:="SaleOrderDataListWithoutTrackables", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SaleOrderDataListWithoutTrackablesResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderDataList1")>  _
        Public Function SaleOrderDataList(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderDataListWithoutTrackablesResult")> System.Data.DataSet
            ' The string must match MessageName SaleOrderDataList1 for Invoke to find this
            ' overload's mapping.
            Dim results() As Object = Me.Invoke("SaleOrderDataList1", New Object() {SaleOrderID, strDealerCode, ChannelID})
            ' The return attribute renames the result element to
            ' SaleOrderDataListWithoutTrackablesResult, which is what is read as element zero
            ' here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Suffixed name avoids clashing with the Object-typed userState overload of
        ''' SaleOrderDataListAsync.
        ''' </summary>
        Public Overloads Sub SaleOrderDataList1Async(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
            Me.SaleOrderDataList1Async(SaleOrderID, strDealerCode, ChannelID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through SaleOrderDataList1Completed.
        ''' </summary>
        Public Overloads Sub SaleOrderDataList1Async(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer, ByVal userState As Object)
            ' Separate cached delegate from the two-argument SaleOrderDataList path.
            If (Me.SaleOrderDataList1OperationCompleted Is Nothing) Then
                Me.SaleOrderDataList1OperationCompleted = AddressOf Me.OnSaleOrderDataList1OperationCompleted
            End If
            ' ChannelID travels last, matching the signature order.
            Me.InvokeAsync("SaleOrderDataList1", New Object() {SaleOrderID, strDealerCode, ChannelID}, Me.SaleOrderDataList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDataList1OperationCompleted(ByVal arg As Object)
            ' No event is raised when nobody is subscribed.
            If (Not (Me.SaleOrderDataList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before reading the DataSet.
                RaiseEvent SaleOrderDataList1Completed(Me, New SaleOrderDataList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends EmployeeID, SiteID, ApplicationId and dealer code and returns a DataSet; the
        ''' Primary, PrimaryByteList and Secondary variants below take the same four values in the
        ''' same order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitialisationRetailList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positional argument array; keep it aligned with the signature.
            Dim results() As Object = Me.Invoke("InitialisationRetailList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode})
            ' Returns element zero as a DataSet; Nothing passes through CType.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InitialisationRetailListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            Me.InitialisationRetailListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result is delivered through InitialisationRetailListCompleted.
        ''' </summary>
        Public Overloads Sub InitialisationRetailListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate created on the first async call and reused afterwards.
            If (Me.InitialisationRetailListOperationCompleted Is Nothing) Then
                Me.InitialisationRetailListOperationCompleted = AddressOf Me.OnInitialisationRetailListOperationCompleted
            End If
            ' Operation name shared with the blocking function so both use the same SOAP mapping.
            Me.InvokeAsync("InitialisationRetailList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode}, Me.InitialisationRetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInitialisationRetailListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached.
            If (Not (Me.InitialisationRetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes all four completion values into the typed event argument.
                RaiseEvent InitialisationRetailListCompleted(Me, New InitialisationRetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as InitialisationRetailList, sent to a separate operation that returns its
        ''' own DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailPrimaryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitialisationRetailPrimaryList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four values go in signature order.
            Dim results() As Object = Me.Invoke("InitialisationRetailPrimaryList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode})
            ' A fault surfaces from Invoke as an exception; otherwise element zero is cast to
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InitialisationRetailPrimaryListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            Me.InitialisationRetailPrimaryListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through InitialisationRetailPrimaryListCompleted.
        ''' </summary>
        Public Overloads Sub InitialisationRetailPrimaryListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate built once and kept for later calls.
            If (Me.InitialisationRetailPrimaryListOperationCompleted Is Nothing) Then
                Me.InitialisationRetailPrimaryListOperationCompleted = AddressOf Me.OnInitialisationRetailPrimaryListOperationCompleted
            End If
            ' Uses the same name as the blocking method to reach the same SOAP action.
            Me.InvokeAsync("InitialisationRetailPrimaryList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode}, Me.InitialisationRetailPrimaryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInitialisationRetailPrimaryListOperationCompleted(ByVal arg As Object)
            ' No event arguments are built without a subscriber.
            If (Not (Me.InitialisationRetailPrimaryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive Error and Cancelled alongside the result.
                RaiseEvent InitialisationRetailPrimaryListCompleted(Me, New InitialisationRetailPrimaryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte-array form of InitialisationRetailPrimaryList with identical inputs; the response
        ''' is base64-decoded and returned undeserialised.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailPrimaryByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitialisationRetailPrimaryByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Argument array mirrors the signature order.
            Dim results() As Object = Me.Invoke("InitialisationRetailPrimaryByteList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode})
            ' Element zero holds the decoded bytes; Nothing passes through unchanged.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InitialisationRetailPrimaryByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            Me.InitialisationRetailPrimaryByteListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result arrives through InitialisationRetailPrimaryByteListCompleted.
        ''' </summary>
        Public Overloads Sub InitialisationRetailPrimaryByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate.
            If (Me.InitialisationRetailPrimaryByteListOperationCompleted Is Nothing) Then
                Me.InitialisationRetailPrimaryByteListOperationCompleted = AddressOf Me.OnInitialisationRetailPrimaryByteListOperationCompleted
            End If
            ' Same operation name as the blocking call.
            Me.InvokeAsync("InitialisationRetailPrimaryByteList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode}, Me.InitialisationRetailPrimaryByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInitialisationRetailPrimaryByteListOperationCompleted(ByVal arg As Object)
            ' Outcome is discarded when no handler is attached.
            If (Not (Me.InitialisationRetailPrimaryByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the library's completion values into the operation's event argument.
                RaiseEvent InitialisationRetailPrimaryByteListCompleted(Me, New InitialisationRetailPrimaryByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third initialisation operation with the same four inputs, returning a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitialisationRetailSecondaryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitialisationRetailSecondaryList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Values are sent in signature order.
            Dim results() As Object = Me.Invoke("InitialisationRetailSecondaryList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode})
            ' Returns element zero cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InitialisationRetailSecondaryListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            Me.InitialisationRetailSecondaryListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and passes userState through to the completion
        ''' callback.
        ''' </summary>
        Public Overloads Sub InitialisationRetailSecondaryListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set on first use and reused for later calls.
            If (Me.InitialisationRetailSecondaryListOperationCompleted Is Nothing) Then
                Me.InitialisationRetailSecondaryListOperationCompleted = AddressOf Me.OnInitialisationRetailSecondaryListOperationCompleted
            End If
            ' Same operation name as InitialisationRetailSecondaryList, so both paths share its
            ' SOAP attributes.
            Me.InvokeAsync("InitialisationRetailSecondaryList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode}, Me.InitialisationRetailSecondaryListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
