' Client-side proxy calls for a group of campaign operations on a remote SOAP web service. Each
' operation comes in three shapes: a blocking function that sends the request through Invoke and
' casts the reply, a pair of Async overloads that queue the same request through InvokeAsync, and
' a private callback that turns the finished call into a typed Completed event. The blocking path
' hands data straight back to the caller. The asynchronous path returns nothing and delivers its
' outcome only through the matching event. Each operation keeps one lazily built callback delegate
' in a field, reused by later async calls, and every call passes strDealerCode to the service
' unchanged.
Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute binds this method to its SOAP operation. Its first argument is sent as the
        ''' SOAPAction header. With literal use and wrapped style, the arguments travel as child
        ''' elements of one wrapper element named after the operation. That makes the VB parameter
        ''' names and their order part of the wire contract, so renaming or reordering them breaks
        ''' calls unless the service changes too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignGroupSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's metadata by the name string and serializes the array by
            ' position against the declared parameters. It then sends the request and blocks until
            ' the reply arrives. A SOAP fault or transport failure surfaces here as an exception
            ' rather than as a return value.
            Dim results() As Object = Me.Invoke("CampaignGroupSave", New Object() {dsChanges, strDealerCode})
            ' Element 0 of the reply array holds the operation's return value. If the service
            ' sends no DataSet, CType of Nothing yields Nothing, so callers must allow for a null
            ' result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload starts the call with userState Nothing, so a handler cannot tell
        ''' concurrent CampaignGroupSave calls apart by their state.
        ''' </summary>
        Public Overloads Sub CampaignGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CampaignGroupSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so later calls
            ' reuse it instead of allocating a new one each time.
            If (Me.CampaignGroupSaveOperationCompleted Is Nothing) Then
                Me.CampaignGroupSaveOperationCompleted = AddressOf Me.OnCampaignGroupSaveOperationCompleted
            End If
            ' InvokeAsync returns at once. When the request finishes, the framework calls the
            ' delegate with an InvokeCompletedEventArgs carrying the results, error, cancel flag
            ' and this userState. The same userState is what CancelAsync uses to pick out this
            ' call.
            Me.InvokeAsync("CampaignGroupSave", New Object() {dsChanges, strDealerCode}, Me.CampaignGroupSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignGroupSaveOperationCompleted(ByVal arg As Object)
            ' With no subscriber to CampaignGroupSaveCompleted, the outcome of the call is
            ' discarded without notice, including any Error.
            If (Not (Me.CampaignGroupSaveCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback the completion data boxed as Object, and this
                ' cast recovers the InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, error, cancel flag and userState are forwarded unchanged
                ' into the operation-specific event args raised to subscribers.
                RaiseEvent CampaignGroupSaveCompleted(Me, New CampaignGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' CampaignID and strDealerCode make up the whole request, and the service's DataSet
            ' comes back as element 0 of the results array.
            Dim results() As Object = Me.Invoke("CampaignList", New Object() {CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with no userState, so both overloads share
            ' one delegate field and one completion path.
            Me.CampaignListAsync(CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignListOperationCompleted Is Nothing) Then
                Me.CampaignListOperationCompleted = AddressOf Me.OnCampaignListOperationCompleted
            End If
            ' The operation name string must match the one given to Invoke, since the framework
            ' uses it to find the same SOAP metadata.
            Me.InvokeAsync("CampaignList", New Object() {CampaignID, strDealerCode}, Me.CampaignListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignListOperationCompleted(ByVal arg As Object)
            ' Completed CampaignList calls are dropped silently when nothing is subscribed to
            ' CampaignListCompleted.
            If (Not (Me.CampaignListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignListCompleted(Me, New CampaignListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaignForPreviousCustomer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCampaignForPreviousCustomer(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as CampaignGroupSave, a DataSet of changes plus the dealer code,
            ' but aimed at a separate service operation. Only the name string and SOAP action
            ' decide which server method runs.
            Dim results() As Object = Me.Invoke("SaveCampaignForPreviousCustomer", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveCampaignForPreviousCustomerAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveCampaignForPreviousCustomerAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCampaignForPreviousCustomerAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCampaignForPreviousCustomerOperationCompleted Is Nothing) Then
                Me.SaveCampaignForPreviousCustomerOperationCompleted = AddressOf Me.OnSaveCampaignForPreviousCustomerOperationCompleted
            End If
            ' The changes DataSet is placed in the request array as-is, and it is serialized when
            ' the framework builds the request.
            Me.InvokeAsync("SaveCampaignForPreviousCustomer", New Object() {dsChanges, strDealerCode}, Me.SaveCampaignForPreviousCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCampaignForPreviousCustomerOperationCompleted(ByVal arg As Object)
            ' As with the other callbacks, the result and any error are lost if no handler is
            ' attached to SaveCampaignForPreviousCustomerCompleted.
            If (Not (Me.SaveCampaignForPreviousCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCampaignForPreviousCustomerCompleted(Me, New SaveCampaignForPreviousCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the save calls above, iErrorCount is ByRef. Its current value is sent to the
        ''' service, and the value the service returns overwrites the caller's variable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaign", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCampaign(ByVal dsChanges As System.Data.DataSet, ByRef iErrorCount As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iErrorCount goes into the request array by value, so the array slot alone never
            ' updates the caller. The write-back on the next line is what makes ByRef work.
            Dim results() As Object = Me.Invoke("SaveCampaign", New Object() {dsChanges, iErrorCount, strDealerCode})
            ' ByRef values follow the return value in the results array in parameter order, so
            ' index 1 is iErrorCount. This must run before the Return. For example, a caller
            ' passing 0 whose save reports 3 errors ends up with 3 in its variable and also gets
            ' the DataSet.
            iErrorCount = CType(results(1),Integer)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async overloads take iErrorCount ByVal, so the count the service sends back never
        ''' reaches the caller's variable. It is only present in the results carried by the
        ''' SaveCampaignCompleted event.
        ''' </summary>
        Public Overloads Sub SaveCampaignAsync(ByVal dsChanges As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            Me.SaveCampaignAsync(dsChanges, iErrorCount, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCampaignAsync(ByVal dsChanges As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCampaignOperationCompleted Is Nothing) Then
                Me.SaveCampaignOperationCompleted = AddressOf Me.OnSaveCampaignOperationCompleted
            End If
            ' The request array has the same three slots in the same order as the blocking call,
            ' so the service sees identical input from both paths.
            Me.InvokeAsync("SaveCampaign", New Object() {dsChanges, iErrorCount, strDealerCode}, Me.SaveCampaignOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCampaignOperationCompleted(ByVal arg As Object)
            ' Without a SaveCampaignCompleted subscriber, both the returned DataSet and the
            ' returned error count are discarded.
            If (Not (Me.SaveCampaignCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCampaignCompleted(Me, New SaveCampaignCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte-array variant of SaveCampaign. Both the payload and the return value are marked
        ''' base64Binary, so the bytes travel as base64 text in the SOAP body. That grows them by
        ''' about a third: 300 bytes become 400 characters. The proxy does not transform the bytes,
        ''' so caller and service must agree on their format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaignCompressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCampaignCompressed(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrData() As Byte, ByRef iErrorCount As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Positions 0 to 2 match arrData, iErrorCount and strDealerCode in the signature. The
            ' XmlElement attribute on arrData governs how slot 0 is encoded.
            Dim results() As Object = Me.Invoke("SaveCampaignCompressed", New Object() {arrData, iErrorCount, strDealerCode})
            ' As in SaveCampaign, the returned error count sits at index 1 and is written back
            ' through the ByRef parameter.
            iErrorCount = CType(results(1),Integer)
            ' A missing reply yields Nothing rather than an empty array, so callers should check
            ' before reading its length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' As with SaveCampaignAsync, the error count is passed by value here, and the server's
        ''' count is only visible through the completed event.
        ''' </summary>
        Public Overloads Sub SaveCampaignCompressedAsync(ByVal arrData() As Byte, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            Me.SaveCampaignCompressedAsync(arrData, iErrorCount, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCampaignCompressedAsync(ByVal arrData() As Byte, ByVal iErrorCount As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCampaignCompressedOperationCompleted Is Nothing) Then
                Me.SaveCampaignCompressedOperationCompleted = AddressOf Me.OnSaveCampaignCompressedOperationCompleted
            End If
            ' The byte array is queued by reference in the request array, and it is encoded when
            ' the framework builds the request.
            Me.InvokeAsync("SaveCampaignCompressed", New Object() {arrData, iErrorCount, strDealerCode}, Me.SaveCampaignCompressedOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCampaignCompressedOperationCompleted(ByVal arg As Object)
            ' Results and errors from a compressed save are dropped when nothing is subscribed to
            ' SaveCampaignCompressedCompleted.
            If (Not (Me.SaveCampaignCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCampaignCompressedCompleted(Me, New SaveCampaignCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search call whose fifteen arguments are sent in signature order. The Integer, Boolean
        ''' and Date filters are value types and are always serialized, so a default such as 0,
        ''' False or an unset Date reaches the service as a real value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignSearch(ByVal CampaignID As Integer, ByVal sName As String, ByVal sCampaignCode As String, ByVal iCampaignStatusID As Integer, ByVal iCampaignChannelID As Integer, ByVal iCampaignCategoryID As Integer, ByVal iCampaignGroupID As Integer, ByVal iCallListAllocationTypeID As Integer, ByVal sManagerEmployee As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal bNotCompleted As Boolean, ByVal strOwnerName As String, ByVal iLoginUserID As Integer) As System.Data.DataSet
            ' The array order must match the parameter list exactly. Swapping iCampaignStatusID
            ' and iCampaignChannelID here would send each value under the other's element name
            ' with no compile error, because both are Integer.
            Dim results() As Object = Me.Invoke("CampaignSearch", New Object() {CampaignID, sName, sCampaignCode, iCampaignStatusID, iCampaignChannelID, iCampaignCategoryID, iCampaignGroupID, iCallListAllocationTypeID, sManagerEmployee, dtStartDate, dtEndDate, strDealerCode, bNotCompleted, strOwnerName, iLoginUserID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignSearchAsync(ByVal CampaignID As Integer, ByVal sName As String, ByVal sCampaignCode As String, ByVal iCampaignStatusID As Integer, ByVal iCampaignChannelID As Integer, ByVal iCampaignCategoryID As Integer, ByVal iCampaignGroupID As Integer, ByVal iCallListAllocationTypeID As Integer, ByVal sManagerEmployee As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal bNotCompleted As Boolean, ByVal strOwnerName As String, ByVal iLoginUserID As Integer)
            ' Passes all fifteen search values straight through and adds Nothing as the userState.
            Me.CampaignSearchAsync(CampaignID, sName, sCampaignCode, iCampaignStatusID, iCampaignChannelID, iCampaignCategoryID, iCampaignGroupID, iCallListAllocationTypeID, sManagerEmployee, dtStartDate, dtEndDate, strDealerCode, bNotCompleted, strOwnerName, iLoginUserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload takes userState as a sixteenth argument. It is not sent to the service; it
        ''' is only handed back with the completion.
        ''' </summary>
        Public Overloads Sub CampaignSearchAsync(ByVal CampaignID As Integer, ByVal sName As String, ByVal sCampaignCode As String, ByVal iCampaignStatusID As Integer, ByVal iCampaignChannelID As Integer, ByVal iCampaignCategoryID As Integer, ByVal iCampaignGroupID As Integer, ByVal iCallListAllocationTypeID As Integer, ByVal sManagerEmployee As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal bNotCompleted As Boolean, ByVal strOwnerName As String, ByVal iLoginUserID As Integer, ByVal userState As Object)
            If (Me.CampaignSearchOperationCompleted Is Nothing) Then
                Me.CampaignSearchOperationCompleted = AddressOf Me.OnCampaignSearchOperationCompleted
            End If
            ' userState stays outside the request array, so the service still receives exactly the
            ' fifteen search values.
            Me.InvokeAsync("CampaignSearch", New Object() {CampaignID, sName, sCampaignCode, iCampaignStatusID, iCampaignChannelID, iCampaignCategoryID, iCampaignGroupID, iCallListAllocationTypeID, sManagerEmployee, dtStartDate, dtEndDate, strDealerCode, bNotCompleted, strOwnerName, iLoginUserID}, Me.CampaignSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignSearchOperationCompleted(ByVal arg As Object)
            ' A finished search raises CampaignSearchCompleted only when a handler is attached;
            ' otherwise the returned DataSet is discarded.
            If (Not (Me.CampaignSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignSearchCompleted(Me, New CampaignSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCodeValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignCodeValidation(ByVal CampaignCode As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The service's DataSet is returned verbatim. How a valid or already-used code is
            ' reported inside it is decided by the service, not by this proxy.
            Dim results() As Object = Me.Invoke("CampaignCodeValidation", New Object() {CampaignCode, CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignCodeValidationAsync(ByVal CampaignCode As String, ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.CampaignCodeValidationAsync(CampaignCode, CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignCodeValidationAsync(ByVal CampaignCode As String, ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Shares the lazy delegate pattern, so the first async validation call creates the
            ' callback and later calls reuse it.
            If (Me.CampaignCodeValidationOperationCompleted Is Nothing) Then
                Me.CampaignCodeValidationOperationCompleted = AddressOf Me.OnCampaignCodeValidationOperationCompleted
            End If
            Me.InvokeAsync("CampaignCodeValidation", New Object() {CampaignCode, CampaignID, strDealerCode}, Me.CampaignCodeValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignCodeValidationOperationCompleted(ByVal arg As Object)
            ' Validation results requested asynchronously are lost unless
            ' CampaignCodeValidationCompleted has a subscriber.
            If (Not (Me.CampaignCodeValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignCodeValidationCompleted(Me, New CampaignCodeValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCodeAndNameValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignCodeAndNameValidation(ByVal CampaignCode As String, ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four values go in the order code, name, ID, dealer code. The code and name are
            ' adjacent Strings, so swapping them would compile and silently send each under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("CampaignCodeAndNameValidation", New Object() {CampaignCode, CampaignName, CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignCodeAndNameValidationAsync(ByVal CampaignCode As String, ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.CampaignCodeAndNameValidationAsync(CampaignCode, CampaignName, CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignCodeAndNameValidationAsync(ByVal CampaignCode As String, ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignCodeAndNameValidationOperationCompleted Is Nothing) Then
                Me.CampaignCodeAndNameValidationOperationCompleted = AddressOf Me.OnCampaignCodeAndNameValidationOperationCompleted
            End If
            ' The async request array must keep the same four-slot order as the blocking call
            ' above.
            Me.InvokeAsync("CampaignCodeAndNameValidation", New Object() {CampaignCode, CampaignName, CampaignID, strDealerCode}, Me.CampaignCodeAndNameValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignCodeAndNameValidationOperationCompleted(ByVal arg As Object)
            ' No subscriber to CampaignCodeAndNameValidationCompleted means the validation outcome
            ' and any error are discarded.
            If (Not (Me.CampaignCodeAndNameValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignCodeAndNameValidationCompleted(Me, New CampaignCodeAndNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignNameValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignNameValidation(ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as CampaignCodeValidation, with the name rather than the code in the
            ' first position.
            Dim results() As Object = Me.Invoke("CampaignNameValidation", New Object() {CampaignName, CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignNameValidationAsync(ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.CampaignNameValidationAsync(CampaignName, CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignNameValidationAsync(ByVal CampaignName As String, ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignNameValidationOperationCompleted Is Nothing) Then
                Me.CampaignNameValidationOperationCompleted = AddressOf Me.OnCampaignNameValidationOperationCompleted
            End If
            ' userState is kept apart from the three request values and comes back only through
            ' the completion callback.
            Me.InvokeAsync("CampaignNameValidation", New Object() {CampaignName, CampaignID, strDealerCode}, Me.CampaignNameValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignNameValidationOperationCompleted(ByVal arg As Object)
            ' Skips raising CampaignNameValidationCompleted when no handler is attached, dropping
            ' the result.
            If (Not (Me.CampaignNameValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignNameValidationCompleted(Me, New CampaignNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectAccountManagerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProspectAccountManagerList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the campaign ID and dealer code, and returns whatever DataSet the service
            ' produces, or Nothing if it sends none.
            Dim results() As Object = Me.Invoke("CampaignProspectAccountManagerList", New Object() {CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignProspectAccountManagerListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.CampaignProspectAccountManagerListAsync(CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignProspectAccountManagerListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignProspectAccountManagerListOperationCompleted Is Nothing) Then
                Me.CampaignProspectAccountManagerListOperationCompleted = AddressOf Me.OnCampaignProspectAccountManagerListOperationCompleted
            End If
            ' The completion for this list call arrives through the delegate stored in
            ' CampaignProspectAccountManagerListOperationCompleted.
            Me.InvokeAsync("CampaignProspectAccountManagerList", New Object() {CampaignID, strDealerCode}, Me.CampaignProspectAccountManagerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignProspectAccountManagerListOperationCompleted(ByVal arg As Object)
            ' The list result reaches callers only through
            ' CampaignProspectAccountManagerListCompleted, and it is discarded when that event has
            ' no subscriber.
            If (Not (Me.CampaignProspectAccountManagerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CampaignProspectAccountManagerListCompleted(Me, New CampaignProspectAccountManagerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCampaignProspectList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCampaignProspectList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same request shape as CampaignList, a campaign ID plus dealer code, routed to a
            ' different operation by name.
            Dim results() As Object = Me.Invoke("ListCampaignProspectList", New Object() {CampaignID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListCampaignProspectListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String)
            Me.ListCampaignProspectListAsync(CampaignID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ListCampaignProspectListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListCampaignProspectListOperationCompleted Is Nothing) Then
                Me.ListCampaignProspectListOperationCompleted = AddressOf Me.OnListCampaignProspectListOperationCompleted
            End If
            ' As with the other async calls, InvokeAsync returns before the service responds, so
            ' callers must wait for the Completed event to see the list.
            Me.InvokeAsync("ListCampaignProspectList", New Object() {CampaignID, strDealerCode}, Me.ListCampaignProspectListOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCampaignProspectListOperationCompleted(ByVal arg As Object)
            ' The fetched list is dropped when ListCampaignProspectListCompleted has no handler.
            If (Not (Me.ListCampaignProspectListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCampaignProspectListCompleted(Me, New ListCampaignProspectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectListByCustomerLeadID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProspectListByCustomerLeadID(ByVal OwnerID As Integer, ByVal ProspectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The request carries OwnerID and ProspectTypeID under those element names and in that
            ' order, followed by the dealer code. These three values are everything the service
            ' receives for this lookup.
            Dim results() As Object = Me.Invoke("CampaignProspectListByCustomerLeadID", New Object() {OwnerID, ProspectTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CampaignProspectListByCustomerLeadIDAsync(ByVal OwnerID As Integer, ByVal ProspectTypeID As Integer, ByVal strDealerCode As String)
            ' Starts the lookup with no userState, so concurrent lookups cannot be told apart by
            ' state in the handler.
            Me.CampaignProspectListByCustomerLeadIDAsync(OwnerID, ProspectTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CampaignProspectListByCustomerLeadIDAsync(ByVal OwnerID As Integer, ByVal ProspectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CampaignProspectListByCustomerLeadIDOperationCompleted Is Nothing) Then
                Me.CampaignProspectListByCustomerLeadIDOperationCompleted = AddressOf Me.OnCampaignProspectListByCustomerLeadIDOperationCompleted
            End If
            ' The array slots must stay aligned with the blocking version: OwnerID first, then
            ' ProspectTypeID, then strDealerCode.
            Me.InvokeAsync("CampaignProspectListByCustomerLeadID", New Object() {OwnerID, ProspectTypeID, strDealerCode}, Me.CampaignProspectListByCustomerLeadIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignProspectListByCustomerLeadIDOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to CampaignProspectListByCustomerLeadIDCompleted, the returned
            ' DataSet and any error are discarded.
            If (Not (Me.CampaignProspectListByCustomerLeadIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The framework's completion data is wrapped unchanged in the operation-specific
                ' event args, with this proxy instance as the event sender.
                RaiseEvent CampaignProspectListByCustomerLeadIDCompleted(Me, New CampaignProspectListByCustomerLeadIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
