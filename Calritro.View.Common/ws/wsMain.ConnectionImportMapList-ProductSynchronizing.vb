' Calls operations of a SOAP web service from the client side: each operation has a blocking
' function that sends its arguments and casts the reply, and a pair of asynchronous overloads that
' start the call and later raise a completion event. The blocking functions pass Invoke the
' operation name and an argument array in parameter order, and Invoke returns an object array
' whose first element is the reply value. The overloads without userState pass Nothing to the
' overload that takes it. That overload creates a completion delegate on first use, stores it in a
' per-operation field and hands it to InvokeAsync. When the call ends, the delegate's target wraps
' the framework's InvokeCompletedEventArgs in an operation-specific argument and raises the
' matching event, but only if a handler is attached.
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
        ''' Starts SupplierConfigurationList without blocking. InvokeAsync uses the operation name
        ''' string to find the SOAP metadata of the attributed method with that name in this class,
        ''' so the string and that method must be renamed together. The three values must stay in
        ''' that method's parameter order.
        ''' </summary>
        Public Overloads Sub SupplierConfigurationListAsync(ByVal SupplierId As Integer, ByVal ConfigId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The null check makes the delegate field lazily initialised, so one delegate is built
            ' and then reused by every later call of this operation.
            If (Me.SupplierConfigurationListOperationCompleted Is Nothing) Then
                Me.SupplierConfigurationListOperationCompleted = AddressOf Me.OnSupplierConfigurationListOperationCompleted
            End If
            ' userState is handed back unchanged in the completion arguments, so a handler can
            ' tell overlapping calls apart. The framework keys outstanding calls by this object,
            ' so two simultaneous calls that share the same non-Nothing state are rejected.
            Me.InvokeAsync("SupplierConfigurationList", New Object() {SupplierId, ConfigId, strDealerCode}, Me.SupplierConfigurationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeds, fails with a fault or is
        ''' cancelled. arg is the InvokeCompletedEventArgs built by the framework, which is why the
        ''' cast below works.
        ''' </summary>
        Private Sub OnSupplierConfigurationListOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate, so with no subscriber the reply is dropped
            ' without raising the event.
            If (Not (Me.SupplierConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as they are. A fault
                ' arrives in Error rather than as a thrown exception, so handlers must check Error
                ' and Cancelled before reading the result.
                RaiseEvent SupplierConfigurationListCompleted(Me, New SupplierConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped parameter style puts one element named after the operation,
        ''' in the request namespace, into the body. Each argument becomes a child element named
        ''' after its VB parameter, so renaming a parameter changes what is sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionImportMapList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionImportMapList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply or a fault arrives, and a SOAP
            ' fault surfaces here as an exception. The returned array has the return value at
            ' index 0.
            Dim results() As Object = Me.Invoke("ConnectionImportMapList", New Object() {strDealerCode})
            ' CType only casts here: the deserialised reply must already be a DataSet, otherwise
            ' an InvalidCastException is thrown.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with Nothing as userState, so only
        ''' Nothing-state calls can overlap freely.
        ''' </summary>
        Public Overloads Sub ConnectionImportMapListAsync(ByVal strDealerCode As String)
            Me.ConnectionImportMapListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous call has no attribute of its own. It reaches the SOAP action and
        ''' namespaces through the operation name, which points at the attributed
        ''' ConnectionImportMapList function above.
        ''' </summary>
        Public Overloads Sub ConnectionImportMapListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionImportMapListOperationCompleted Is Nothing) Then
                Me.ConnectionImportMapListOperationCompleted = AddressOf Me.OnConnectionImportMapListOperationCompleted
            End If
            ' Returns at once. The outcome reaches callers only through the
            ' ConnectionImportMapListCompleted event raised by the handler below.
            Me.InvokeAsync("ConnectionImportMapList", New Object() {strDealerCode}, Me.ConnectionImportMapListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the handler for SupplierConfigurationList. Only the event raised and the
        ''' argument type built differ, so each operation needs its own copy.
        ''' </summary>
        Private Sub OnConnectionImportMapListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionImportMapListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific argument type gives handlers a typed view of
                ' invokeArgs.Results instead of the raw object array.
                RaiseEvent ConnectionImportMapListCompleted(Me, New ConnectionImportMapListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as ConnectionImportMapList, a dealer code in and a DataSet out. Only the SOAP
        ''' action, the Invoke string and the method name differ, and these three must change
        ''' together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MapEventTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MapEventTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-element array, because the operation takes only the dealer code.
            Dim results() As Object = Me.Invoke("MapEventTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub MapEventTypeListAsync(ByVal strDealerCode As String)
            Me.MapEventTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The MapEventTypeList delegate field is separate from the other operations' fields, so
        ''' each operation's completions reach only its own handler and event.
        ''' </summary>
        Public Overloads Sub MapEventTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.MapEventTypeListOperationCompleted Is Nothing) Then
                Me.MapEventTypeListOperationCompleted = AddressOf Me.OnMapEventTypeListOperationCompleted
            End If
            Me.InvokeAsync("MapEventTypeList", New Object() {strDealerCode}, Me.MapEventTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MapEventTypeListCompleted only when at least one handler is attached.
        ''' </summary>
        Private Sub OnMapEventTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.MapEventTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MapEventTypeListCompleted(Me, New MapEventTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value carries an XmlElement attribute with the base64Binary data type, so the
        ''' reply element's text is decoded from base64 into a byte array. What those bytes hold is
        ''' decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofReviewPendingList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofReviewPendingList(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Nine arguments, sent in declaration order. The two Date values are serialised as XML
            ' dateTime and the Boolean as an XML boolean.
            Dim results() As Object = Me.Invoke("ProofReviewPendingList", New Object() {iSiteID, iEmployeeID, iReviewStatusID, dtSaleFromDate, dtSaleToDate, iChannelID, bShowOnlyInAdequate, strDealerCode, iProofQualityID})
            ' Casts to Byte(). An absent or nil reply would leave Nothing here rather than an
            ' empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards all nine values unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProofReviewPendingListAsync(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer)
            Me.ProofReviewPendingListAsync(iSiteID, iEmployeeID, iReviewStatusID, dtSaleFromDate, dtSaleToDate, iChannelID, bShowOnlyInAdequate, strDealerCode, iProofQualityID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array built here must list the values in exactly the same order as the
        ''' blocking function above, because both calls resolve to the same operation metadata.
        ''' </summary>
        Public Overloads Sub ProofReviewPendingListAsync(ByVal iSiteID As Integer, ByVal iEmployeeID As Integer, ByVal iReviewStatusID As Integer, ByVal dtSaleFromDate As Date, ByVal dtSaleToDate As Date, ByVal iChannelID As Integer, ByVal bShowOnlyInAdequate As Boolean, ByVal strDealerCode As String, ByVal iProofQualityID As Integer, ByVal userState As Object)
            If (Me.ProofReviewPendingListOperationCompleted Is Nothing) Then
                Me.ProofReviewPendingListOperationCompleted = AddressOf Me.OnProofReviewPendingListOperationCompleted
            End If
            Me.InvokeAsync("ProofReviewPendingList", New Object() {iSiteID, iEmployeeID, iReviewStatusID, dtSaleFromDate, dtSaleToDate, iChannelID, bShowOnlyInAdequate, strDealerCode, iProofQualityID}, Me.ProofReviewPendingListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion in ProofReviewPendingListCompletedEventArgs so handlers receive
        ''' the byte array typed.
        ''' </summary>
        Private Sub OnProofReviewPendingListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofReviewPendingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofReviewPendingListCompleted(Me, New ProofReviewPendingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the service's Boolean reply. sProofComment is the only free-text argument, and
        ''' bManager is sent as an XML boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofReviewStatusUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofReviewStatusUpdate(ByVal iConnectionID As Integer, ByVal iProofReviewStatusID As Integer, ByVal iProofQualityID As Integer, ByVal sProofComment As String, ByVal dtUpdatedDate As Date, ByVal iUpdatedEmployeeID As Integer, ByVal bManager As Boolean, ByVal strDealerCode As String) As Boolean
            ' Eight arguments, in the order the parameters are declared.
            Dim results() As Object = Me.Invoke("ProofReviewStatusUpdate", New Object() {iConnectionID, iProofReviewStatusID, iProofQualityID, sProofComment, dtUpdatedDate, iUpdatedEmployeeID, bManager, strDealerCode})
            ' If the reply value is Nothing, VB converts it to False, so callers cannot tell a
            ' missing reply from a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub ProofReviewStatusUpdateAsync(ByVal iConnectionID As Integer, ByVal iProofReviewStatusID As Integer, ByVal iProofQualityID As Integer, ByVal sProofComment As String, ByVal dtUpdatedDate As Date, ByVal iUpdatedEmployeeID As Integer, ByVal bManager As Boolean, ByVal strDealerCode As String)
            Me.ProofReviewStatusUpdateAsync(iConnectionID, iProofReviewStatusID, iProofQualityID, sProofComment, dtUpdatedDate, iUpdatedEmployeeID, bManager, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy creation of the delegate field as the other operations, then a non-blocking
        ''' send of the eight values.
        ''' </summary>
        Public Overloads Sub ProofReviewStatusUpdateAsync(ByVal iConnectionID As Integer, ByVal iProofReviewStatusID As Integer, ByVal iProofQualityID As Integer, ByVal sProofComment As String, ByVal dtUpdatedDate As Date, ByVal iUpdatedEmployeeID As Integer, ByVal bManager As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProofReviewStatusUpdateOperationCompleted Is Nothing) Then
                Me.ProofReviewStatusUpdateOperationCompleted = AddressOf Me.OnProofReviewStatusUpdateOperationCompleted
            End If
            Me.InvokeAsync("ProofReviewStatusUpdate", New Object() {iConnectionID, iProofReviewStatusID, iProofQualityID, sProofComment, dtUpdatedDate, iUpdatedEmployeeID, bManager, strDealerCode}, Me.ProofReviewStatusUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome reaches handlers inside the event arguments, not as a return value.
        ''' </summary>
        Private Sub OnProofReviewStatusUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProofReviewStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProofReviewStatusUpdateCompleted(Me, New ProofReviewStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A DataSet travels in both directions. dsChanges is serialised into the request and the
        ''' reply is deserialised into a new DataSet, so the caller's dsChanges is not updated by
        ''' the call and the returned DataSet has to be used.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCreditCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCreditCheck(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges goes first and the dealer code second, matching the parameter order.
            Dim results() As Object = Me.Invoke("SaveCreditCheck", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub SaveCreditCheckAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveCreditCheckAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same DataSet object may be changed by the caller after this returns but before it is
        ''' serialised, so it should be left alone until the completion event fires.
        ''' </summary>
        Public Overloads Sub SaveCreditCheckAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveCreditCheckOperationCompleted Is Nothing) Then
                Me.SaveCreditCheckOperationCompleted = AddressOf Me.OnSaveCreditCheckOperationCompleted
            End If
            Me.InvokeAsync("SaveCreditCheck", New Object() {dsChanges, strDealerCode}, Me.SaveCreditCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaveCreditCheckCompleted with the reply DataSet, or with the fault in Error.
        ''' </summary>
        Private Sub OnSaveCreditCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCreditCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCreditCheckCompleted(Me, New SaveCreditCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an integer id plus the dealer code and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCheckList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditCheckList(ByVal CreditCheckID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The id is sent as an XML int. Any Integer value, including zero or negative, is
            ' passed through as it is.
            Dim results() As Object = Me.Invoke("CreditCheckList", New Object() {CreditCheckID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub CreditCheckListAsync(ByVal CreditCheckID As Integer, ByVal strDealerCode As String)
            Me.CreditCheckListAsync(CreditCheckID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily sets up the CreditCheckList completion delegate, then starts the send.
        ''' </summary>
        Public Overloads Sub CreditCheckListAsync(ByVal CreditCheckID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CreditCheckListOperationCompleted Is Nothing) Then
                Me.CreditCheckListOperationCompleted = AddressOf Me.OnCreditCheckListOperationCompleted
            End If
            Me.InvokeAsync("CreditCheckList", New Object() {CreditCheckID, strDealerCode}, Me.CreditCheckListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CreditCheckListCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnCreditCheckListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreditCheckListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditCheckListCompleted(Me, New CreditCheckListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the dealer code and returns a DataSet, the same shape as
        ''' ConnectionImportMapList and MapEventTypeList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCheckStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditCheckStatusList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A single-element argument array, as with the other single-parameter operations.
            Dim results() As Object = Me.Invoke("CreditCheckStatusList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub CreditCheckStatusListAsync(ByVal strDealerCode As String)
            Me.CreditCheckStatusListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts CreditCheckStatusList without blocking and routes its completion through its own
        ''' delegate field.
        ''' </summary>
        Public Overloads Sub CreditCheckStatusListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CreditCheckStatusListOperationCompleted Is Nothing) Then
                Me.CreditCheckStatusListOperationCompleted = AddressOf Me.OnCreditCheckStatusListOperationCompleted
            End If
            Me.InvokeAsync("CreditCheckStatusList", New Object() {strDealerCode}, Me.CreditCheckStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CreditCheckStatusListCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnCreditCheckStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreditCheckStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditCheckStatusListCompleted(Me, New CreditCheckStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than a number, so callers must convert the result themselves if
        ''' they need an integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetPropositionID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPropositionID(ByVal iProductID As Integer, ByVal strDealerCode As String) As String
            ' The product id and dealer code, in that order.
            Dim results() As Object = Me.Invoke("GetPropositionID", New Object() {iProductID, strDealerCode})
            ' A String cast leaves Nothing as Nothing, so callers should allow for a missing
            ' value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub GetPropositionIDAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.GetPropositionIDAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same two values as the blocking call, in the same order.
        ''' </summary>
        Public Overloads Sub GetPropositionIDAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetPropositionIDOperationCompleted Is Nothing) Then
                Me.GetPropositionIDOperationCompleted = AddressOf Me.OnGetPropositionIDOperationCompleted
            End If
            Me.InvokeAsync("GetPropositionID", New Object() {iProductID, strDealerCode}, Me.GetPropositionIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetPropositionIDCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnGetPropositionIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPropositionIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPropositionIDCompleted(Me, New GetPropositionIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same signature as GetPropositionID, so mixing up the two names compiles without
        ''' error and silently calls the other operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetDeviceorTariffID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeviceorTariffID(ByVal iProductID As Integer, ByVal strDealerCode As String) As String
            ' The operation name string is the only thing that sets this call apart from
            ' GetPropositionID.
            Dim results() As Object = Me.Invoke("GetDeviceorTariffID", New Object() {iProductID, strDealerCode})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub GetDeviceorTariffIDAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.GetDeviceorTariffIDAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily sets up the GetDeviceorTariffID completion delegate, then sends.
        ''' </summary>
        Public Overloads Sub GetDeviceorTariffIDAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetDeviceorTariffIDOperationCompleted Is Nothing) Then
                Me.GetDeviceorTariffIDOperationCompleted = AddressOf Me.OnGetDeviceorTariffIDOperationCompleted
            End If
            Me.InvokeAsync("GetDeviceorTariffID", New Object() {iProductID, strDealerCode}, Me.GetDeviceorTariffIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDeviceorTariffIDCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnGetDeviceorTariffIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeviceorTariffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDeviceorTariffIDCompleted(Me, New GetDeviceorTariffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three integer ids, a String array and the dealer code. The array is serialised as a
        ''' wrapper element named after the parameter, so its spelling is part of the wire format
        ''' and must be kept as it is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Get3IDs", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get3IDs(ByVal iproposition As Integer, ByVal itariffId As Integer, ByVal ihandsetid As Integer, ByVal addtions() As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array goes fourth, between the handset id and the dealer code, matching the
            ' parameter order.
            Dim results() As Object = Me.Invoke("Get3IDs", New Object() {iproposition, itariffId, ihandsetid, addtions, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all five values and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub Get3IDsAsync(ByVal iproposition As Integer, ByVal itariffId As Integer, ByVal ihandsetid As Integer, ByVal addtions() As String, ByVal strDealerCode As String)
            Me.Get3IDsAsync(iproposition, itariffId, ihandsetid, addtions, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other operations. The String array is passed by
        ''' reference and only read when the request is serialised, so changing it before then
        ''' changes what is sent.
        ''' </summary>
        Public Overloads Sub Get3IDsAsync(ByVal iproposition As Integer, ByVal itariffId As Integer, ByVal ihandsetid As Integer, ByVal addtions() As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.Get3IDsOperationCompleted Is Nothing) Then
                Me.Get3IDsOperationCompleted = AddressOf Me.OnGet3IDsOperationCompleted
            End If
            Me.InvokeAsync("Get3IDs", New Object() {iproposition, itariffId, ihandsetid, addtions, strDealerCode}, Me.Get3IDsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Get3IDsCompleted with the DataSet reply when a handler is attached.
        ''' </summary>
        Private Sub OnGet3IDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get3IDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get3IDsCompleted(Me, New Get3IDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SynchronisingID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SynchronisingID() As Integer
            ' New Object(-1) {} is a zero-length array, because an upper bound of -1 means no
            ' elements. Invoke still needs an array even when there are no parameters.
            Dim results() As Object = Me.Invoke("SynchronisingID", New Object(-1) {})
            ' A Nothing reply converts to 0, so callers cannot tell zero from an absent value.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub SynchronisingIDAsync()
            Me.SynchronisingIDAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same empty argument array through InvokeAsync.
        ''' </summary>
        Public Overloads Sub SynchronisingIDAsync(ByVal userState As Object)
            If (Me.SynchronisingIDOperationCompleted Is Nothing) Then
                Me.SynchronisingIDOperationCompleted = AddressOf Me.OnSynchronisingIDOperationCompleted
            End If
            Me.InvokeAsync("SynchronisingID", New Object(-1) {}, Me.SynchronisingIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SynchronisingIDCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSynchronisingIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.SynchronisingIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SynchronisingIDCompleted(Me, New SynchronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SynchronizingID is ByRef: it is sent in the request, and the value the service returns
        ''' for it overwrites the caller's variable. The Integer return value is separate from it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSynchronizing(ByVal DSConsideredProduct As System.Data.DataSet, ByVal DSProductType As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal RepositoryURL As String, ByVal FinacialDetailFrom As Date, ByVal Latest As Boolean, ByVal RepositoryCode As String, ByVal DealerCode As String, ByRef SynchronizingID As Integer, ByVal IsSynchronizeWithRRP As Boolean, ByVal iSiteID As Integer) As Integer
            ' The eleven values must stay in declaration order. SynchronizingID goes ninth with
            ' its current value.
            Dim results() As Object = Me.Invoke("ProductSynchronizing", New Object() {DSConsideredProduct, DSProductType, EmployeeID, RepositoryURL, FinacialDetailFrom, Latest, RepositoryCode, DealerCode, SynchronizingID, IsSynchronizeWithRRP, iSiteID})
            ' Invoke puts the return value at index 0 and then the ByRef values in declaration
            ' order, so index 1 is SynchronizingID. Adding another ByRef parameter ahead of it
            ' would shift this index.
            SynchronizingID = CType(results(1),Integer)
            ' The return value is read last, after the ByRef write-back. A Nothing reply becomes
            ' 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The asynchronous overloads take SynchronizingID ByVal, because a call that returns at
        ''' once cannot write back to the caller's variable later. The updated value comes back in
        ''' the completion's Results after the return value, as in the blocking call.
        ''' </summary>
        Public Overloads Sub ProductSynchronizingAsync(ByVal DSConsideredProduct As System.Data.DataSet, ByVal DSProductType As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal RepositoryURL As String, ByVal FinacialDetailFrom As Date, ByVal Latest As Boolean, ByVal RepositoryCode As String, ByVal DealerCode As String, ByVal SynchronizingID As Integer, ByVal IsSynchronizeWithRRP As Boolean, ByVal iSiteID As Integer)
            Me.ProductSynchronizingAsync(DSConsideredProduct, DSProductType, EmployeeID, RepositoryURL, FinacialDetailFrom, Latest, RepositoryCode, DealerCode, SynchronizingID, IsSynchronizeWithRRP, iSiteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same eleven-value array as the blocking call and routes the completion
        ''' through the ProductSynchronizing delegate field.
        ''' </summary>
        Public Overloads Sub ProductSynchronizingAsync(ByVal DSConsideredProduct As System.Data.DataSet, ByVal DSProductType As System.Data.DataSet, ByVal EmployeeID As Integer, ByVal RepositoryURL As String, ByVal FinacialDetailFrom As Date, ByVal Latest As Boolean, ByVal RepositoryCode As String, ByVal DealerCode As String, ByVal SynchronizingID As Integer, ByVal IsSynchronizeWithRRP As Boolean, ByVal iSiteID As Integer, ByVal userState As Object)
            If (Me.ProductSynchronizingOperationCompleted Is Nothing) Then
                Me.ProductSynchronizingOperationCompleted = AddressOf Me.OnProductSynchronizingOperationCompleted
            End If
            ' Nothing is written back here. Callers must read the new SynchronizingID from the
            ' completion results, not from the variable they passed in.
            Me.InvokeAsync("ProductSynchronizing", New Object() {DSConsideredProduct, DSProductType, EmployeeID, RepositoryURL, FinacialDetailFrom, Latest, RepositoryCode, DealerCode, SynchronizingID, IsSynchronizeWithRRP, iSiteID}, Me.ProductSynchronizingOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
