' Adds a set of remote operations to the partial SOAP client class: scheduling a file-store job,
' saving file-store settings, listing and saving product and handset/tariff staff commission
' records and staff commission details, and fetching a GP breakdown report. Each operation has a
' blocking function that packs its arguments into an object array for the inherited Invoke and
' casts the first reply element to the return type. Each also has a pair of async overloads that
' start the same request through InvokeAsync and return at once. Each async reply comes back
' through a per-operation callback delegate, created on first use, which wraps the completion data
' and raises that operation's Completed event. All requests share the client's inherited settings
' such as Url, credentials and timeout.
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
        ''' The action string is split by a line continuation and joined with &amp;, so both pieces
        ''' form one SOAPAction value that the server uses to route the call. A stray character at
        ''' the join would send a different action. With wrapped literal style the body is one
        ''' element named after the method, holding a child element per parameter named exactly as
        ''' that parameter, so renaming a parameter changes what the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCustomerCommunicationHistoryFi"& _ 
            "leStoreJob", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCustomerCommunicationHistoryFileStoreJob(ByVal jobStartTime As Date, ByVal iEmployeeID As Integer, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strCategoryName As String, ByVal strJobName As String, ByVal strDescription As String, ByVal strStepName As String, ByVal strCommand As String, ByVal strScheduleName As String, ByVal strDealerCode As String) As Boolean
            ' Invoke finds this method's SOAP metadata by the name string and writes the array by
            ' position against the signature, so all eleven values must stay in signature order.
            ' The call blocks until the reply arrives. A SOAP fault or transport failure surfaces
            ' as an exception, not as a False result.
            Dim results() As Object = Me.Invoke("SaveCustomerCommunicationHistoryFileStoreJob", New Object() {jobStartTime, iEmployeeID, blnEnable, bRunNow, strCategoryName, strJobName, strDescription, strStepName, strCommand, strScheduleName, strDealerCode})
            ' The reply's return value is the first element of results. Under Option Strict Off,
            ' CType converts it to Boolean, and a Nothing there would become False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the request with Nothing as userState, so the Completed handler sees Nothing as
        ''' UserState and cannot tell apart several calls started this way at the same time.
        ''' </summary>
        Public Overloads Sub SaveCustomerCommunicationHistoryFileStoreJobAsync(ByVal jobStartTime As Date, ByVal iEmployeeID As Integer, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strCategoryName As String, ByVal strJobName As String, ByVal strDescription As String, ByVal strStepName As String, ByVal strCommand As String, ByVal strScheduleName As String, ByVal strDealerCode As String)
            Me.SaveCustomerCommunicationHistoryFileStoreJobAsync(jobStartTime, iEmployeeID, blnEnable, bRunNow, strCategoryName, strJobName, strDescription, strStepName, strCommand, strScheduleName, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveCustomerCommunicationHistoryFileStoreJobAsync(ByVal jobStartTime As Date, ByVal iEmployeeID As Integer, ByVal blnEnable As Boolean, ByVal bRunNow As Boolean, ByVal strCategoryName As String, ByVal strJobName As String, ByVal strDescription As String, ByVal strStepName As String, ByVal strCommand As String, ByVal strScheduleName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept in the field, so
            ' every later call reuses the same instance.
            If (Me.SaveCustomerCommunicationHistoryFileStoreJobOperationCompleted Is Nothing) Then
                Me.SaveCustomerCommunicationHistoryFileStoreJobOperationCompleted = AddressOf Me.OnSaveCustomerCommunicationHistoryFileStoreJobOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is posted to the callback through the
            ' synchronization context that was current when the call started, so a call made on a
            ' UI thread completes on that thread. A non-Nothing userState still tied to a pending
            ' call is rejected, so concurrent calls each need their own token.
            Me.InvokeAsync("SaveCustomerCommunicationHistoryFileStoreJob", New Object() {jobStartTime, iEmployeeID, blnEnable, bRunNow, strCategoryName, strJobName, strDescription, strStepName, strCommand, strScheduleName, strDealerCode}, Me.SaveCustomerCommunicationHistoryFileStoreJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCustomerCommunicationHistoryFileStoreJobOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to the Completed event, the reply, including any error it
            ' carries, is dropped here without notice.
            If (Not (Me.SaveCustomerCommunicationHistoryFileStoreJobCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, which is why
                ' the cast from Object holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw reply array, not the Boolean itself. When the call failed or
                ' was cancelled, Error is set or Cancelled is True instead, so handlers should
                ' check those before reading a result.
                RaiseEvent SaveCustomerCommunicationHistoryFileStoreJobCompleted(Me, New SaveCustomerCommunicationHistoryFileStoreJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The server matches the request by this action value and namespace pair. Both must stay
        ''' identical to what the service publishes, or the call fails to bind on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FileStoreSettingsSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FileStoreSettingsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' A DataSet is written as XML together with its schema, and the row states travel with
            ' it. This lets the server tell added rows from modified and deleted ones in
            ' dsChanges.
            Dim results() As Object = Me.Invoke("FileStoreSettingsSave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a new object built from the reply XML, not the dsChanges
            ' instance passed in. Values set by the server must therefore be read from this
            ' result. A Nothing reply element comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub FileStoreSettingsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, the same way as the other parameterless async
            ' overloads.
            Me.FileStoreSettingsSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub FileStoreSettingsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FileStoreSettingsSaveOperationCompleted Is Nothing) Then
                Me.FileStoreSettingsSaveOperationCompleted = AddressOf Me.OnFileStoreSettingsSaveOperationCompleted
            End If
            ' The async path looks up the same SOAP metadata by the name string as the blocking
            ' FileStoreSettingsSave. This array must therefore match that function's parameters in
            ' order and count.
            Me.InvokeAsync("FileStoreSettingsSave", New Object() {dsChanges, strDealerCode}, Me.FileStoreSettingsSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnFileStoreSettingsSaveOperationCompleted(ByVal arg As Object)
            ' With no subscriber the saved DataSet returned by the server is simply discarded.
            If (Not (Me.FileStoreSettingsSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The framework's completion data is copied field by field into the
                ' operation-specific event args, so handlers get one type per operation.
                RaiseEvent FileStoreSettingsSaveCompleted(Me, New FileStoreSettingsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same action, namespace and wrapped literal settings as the other calls in this
        ''' class. Only the method name in the action differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductStaffCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductStaffCommissionList(ByVal iProductStaffCommissionID As Integer, ByVal iProductID As Integer, ByVal strProductFreeTextSearch As String, ByVal iProductDepartmentID As Integer, ByVal iProductCategoryID As Integer, ByVal dtEffectiveDateAsAt As Date, ByVal bActiveProductsOnly As Boolean, ByVal bShowHistory As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Integer IDs, the date and both flags are value types and are always written into the
            ' request, even at 0, the default Date or False. Whether such a value means "no
            ' filter" is decided by the server. In this array bActiveProductsOnly comes before
            ' bShowHistory.
            Dim results() As Object = Me.Invoke("ProductStaffCommissionList", New Object() {iProductStaffCommissionID, iProductID, strProductFreeTextSearch, iProductDepartmentID, iProductCategoryID, dtEffectiveDateAsAt, bActiveProductsOnly, bShowHistory, strDealerCode})
            ' Casts the first reply element to DataSet. A reply without a DataSet yields Nothing,
            ' so callers should test for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductStaffCommissionListAsync(ByVal iProductStaffCommissionID As Integer, ByVal iProductID As Integer, ByVal strProductFreeTextSearch As String, ByVal iProductDepartmentID As Integer, ByVal iProductCategoryID As Integer, ByVal dtEffectiveDateAsAt As Date, ByVal bActiveProductsOnly As Boolean, ByVal bShowHistory As Boolean, ByVal strDealerCode As String)
            ' Passes all nine filters through unchanged, adding Nothing as userState.
            Me.ProductStaffCommissionListAsync(iProductStaffCommissionID, iProductID, strProductFreeTextSearch, iProductDepartmentID, iProductCategoryID, dtEffectiveDateAsAt, bActiveProductsOnly, bShowHistory, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ProductStaffCommissionListAsync(ByVal iProductStaffCommissionID As Integer, ByVal iProductID As Integer, ByVal strProductFreeTextSearch As String, ByVal iProductDepartmentID As Integer, ByVal iProductCategoryID As Integer, ByVal dtEffectiveDateAsAt As Date, ByVal bActiveProductsOnly As Boolean, ByVal bShowHistory As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' This field is separate from every other operation's delegate, so each operation
            ' keeps its own lazily created callback.
            If (Me.ProductStaffCommissionListOperationCompleted Is Nothing) Then
                Me.ProductStaffCommissionListOperationCompleted = AddressOf Me.OnProductStaffCommissionListOperationCompleted
            End If
            ' The filter array is captured at this call. Its order mirrors the blocking
            ' ProductStaffCommissionList exactly, because both paths resolve the same method
            ' metadata.
            Me.InvokeAsync("ProductStaffCommissionList", New Object() {iProductStaffCommissionID, iProductID, strProductFreeTextSearch, iProductDepartmentID, iProductCategoryID, dtEffectiveDateAsAt, bActiveProductsOnly, bShowHistory, strDealerCode}, Me.ProductStaffCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductStaffCommissionListOperationCompleted(ByVal arg As Object)
            ' Without a Completed subscriber the listed DataSet is lost, because nothing else
            ' keeps the reply.
            If (Not (Me.ProductStaffCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductStaffCommissionListCompleted(Me, New ProductStaffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and the wrapped element name both come from the method name. Renaming the
        ''' function alone would still leave it bound to this action string, but the request wrapper
        ''' element would change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductStaffCommissionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductStaffCommissionSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is sent whole with its schema, so the request grows with every row it
            ' holds, changed or not.
            Dim results() As Object = Me.Invoke("ProductStaffCommissionSave", New Object() {dsSource, strDealerCode})
            ' As with the other save calls, the result is a separate DataSet from the reply, not
            ' dsSource updated in place.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductStaffCommissionSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ProductStaffCommissionSaveAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same pattern as the other save operations: a lazy delegate, then a non-blocking
        ''' request.
        ''' </summary>
        Public Overloads Sub ProductStaffCommissionSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductStaffCommissionSaveOperationCompleted Is Nothing) Then
                Me.ProductStaffCommissionSaveOperationCompleted = AddressOf Me.OnProductStaffCommissionSaveOperationCompleted
            End If
            ' The callback delegate stored in the field, not a new one per call, is what
            ' InvokeAsync invokes when the reply arrives.
            Me.InvokeAsync("ProductStaffCommissionSave", New Object() {dsSource, strDealerCode}, Me.ProductStaffCommissionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductStaffCommissionSaveOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached, so the event args
            ' object is built only when someone will read it.
            If (Not (Me.ProductStaffCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductStaffCommissionSaveCompleted(Me, New ProductStaffCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' These parameter names start with a capital letter, unlike most others in this class. XML
        ''' element names are case-sensitive, so the wrapped request carries these exact names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffStaffCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffStaffCommissionList(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDateAsAt As Date, ByVal bShowHistory As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values in signature order: the record ID, the handset ID, the tariff ID, the
            ' effective date, the history flag and the dealer code. Swapping HandsetID and
            ' TariffID would still compile but would send each ID under the other's element.
            Dim results() As Object = Me.Invoke("HandsetTariffStaffCommissionList", New Object() {HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectiveDateAsAt, bShowHistory, strDealerCode})
            ' The result is cast to DataSet. A Nothing reply gives Nothing rather than an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HandsetTariffStaffCommissionListAsync(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDateAsAt As Date, ByVal bShowHistory As Boolean, ByVal strDealerCode As String)
            Me.HandsetTariffStaffCommissionListAsync(HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectiveDateAsAt, bShowHistory, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffStaffCommissionListAsync(ByVal HandsetTariffStaffCommissionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal EffectiveDateAsAt As Date, ByVal bShowHistory As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffStaffCommissionListOperationCompleted Is Nothing) Then
                Me.HandsetTariffStaffCommissionListOperationCompleted = AddressOf Me.OnHandsetTariffStaffCommissionListOperationCompleted
            End If
            ' Passes the same six values plus the shared completion delegate and the caller's
            ' userState token.
            Me.InvokeAsync("HandsetTariffStaffCommissionList", New Object() {HandsetTariffStaffCommissionID, HandsetID, TariffID, EffectiveDateAsAt, bShowHistory, strDealerCode}, Me.HandsetTariffStaffCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffStaffCommissionListOperationCompleted(ByVal arg As Object)
            ' Ignores the reply when no handler is attached, so an error on this call would go
            ' unseen.
            If (Not (Me.HandsetTariffStaffCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffStaffCommissionListCompleted(Me, New HandsetTariffStaffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the same binding settings as the other operations. The action string must match
        ''' the one the service publishes for this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffStaffCommissionDetailList"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffStaffCommissionDetailList(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' In this method bShowHistory comes before bActiveProductsOnly, the reverse of
            ' ProductStaffCommissionList. The array is positional, so copying that method's order
            ' here would send the two flags under each other's elements.
            Dim results() As Object = Me.Invoke("HandsetTariffStaffCommissionDetailList", New Object() {HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, strDealerCode})
            ' Returns the reply's DataSet, or Nothing if the server sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HandsetTariffStaffCommissionDetailListAsync(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState. Callers running several detail lists at once
            ' should use the overload that takes a token.
            Me.HandsetTariffStaffCommissionDetailListAsync(HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffStaffCommissionDetailListAsync(ByVal HandsetProductCategoryID As Integer, ByVal TariffProductCategoryID As Integer, ByVal EffectedDate As Date, ByVal bShowHistory As Boolean, ByVal bActiveProductsOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandsetTariffStaffCommissionDetailListOperationCompleted Is Nothing) Then
                Me.HandsetTariffStaffCommissionDetailListOperationCompleted = AddressOf Me.OnHandsetTariffStaffCommissionDetailListOperationCompleted
            End If
            ' The category IDs and date are value types, so they are always present in the request
            ' even when left at 0 or the default Date.
            Me.InvokeAsync("HandsetTariffStaffCommissionDetailList", New Object() {HandsetProductCategoryID, TariffProductCategoryID, EffectedDate, bShowHistory, bActiveProductsOnly, strDealerCode}, Me.HandsetTariffStaffCommissionDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffStaffCommissionDetailListOperationCompleted(ByVal arg As Object)
            ' Checks for a subscriber before casting, so nothing is built when no one listens.
            If (Not (Me.HandsetTariffStaffCommissionDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffStaffCommissionDetailListCompleted(Me, New HandsetTariffStaffCommissionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffStaffCommissionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffStaffCommissionSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends dsSource with its schema and row states, and returns whatever DataSet the
            ' server builds in reply.
            Dim results() As Object = Me.Invoke("HandsetTariffStaffCommissionSave", New Object() {dsSource, strDealerCode})
            ' The cast yields a new DataSet, separate from dsSource.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HandsetTariffStaffCommissionSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            Me.HandsetTariffStaffCommissionSaveAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffStaffCommissionSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on first use only. Later calls on this client reuse the delegate.
            If (Me.HandsetTariffStaffCommissionSaveOperationCompleted Is Nothing) Then
                Me.HandsetTariffStaffCommissionSaveOperationCompleted = AddressOf Me.OnHandsetTariffStaffCommissionSaveOperationCompleted
            End If
            ' The blocking and async paths share this method name, so they must stay in step if
            ' the service signature changes.
            Me.InvokeAsync("HandsetTariffStaffCommissionSave", New Object() {dsSource, strDealerCode}, Me.HandsetTariffStaffCommissionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffStaffCommissionSaveOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply and any error are dropped.
            If (Not (Me.HandsetTariffStaffCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffStaffCommissionSaveCompleted(Me, New HandsetTariffStaffCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call and StaffCommissionDetailSave are the only two methods here that send the
        ''' cCalritroAuthenticationValue SOAP header. The framework reads the header from the member
        ''' of this class with exactly that name, so renaming that member or changing this string
        ''' drops the header from the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StaffCommissionDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StaffCommissionDetailList(ByVal StaffCommissionDetailID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal InvoiceDetailID As Integer, ByVal ConnectionComponentID As Integer, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal InvoiceDateFrom As Date, ByVal InvoiceDateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eleven values in order: six IDs, two sale-date bounds, two invoice-date bounds and
            ' the dealer code. Swapping SaleDateFrom with InvoiceDateFrom would compile but filter
            ' on the wrong range, because positions map straight to element names.
            Dim results() As Object = Me.Invoke("StaffCommissionDetailList", New Object() {StaffCommissionDetailID, SaleOrderID, InvoiceID, ConnectionID, InvoiceDetailID, ConnectionComponentID, SaleDateFrom, SaleDateTo, InvoiceDateFrom, InvoiceDateTo, strDealerCode})
            ' Returns the reply's DataSet, or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StaffCommissionDetailListAsync(ByVal StaffCommissionDetailID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal InvoiceDetailID As Integer, ByVal ConnectionComponentID As Integer, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal InvoiceDateFrom As Date, ByVal InvoiceDateTo As Date, ByVal strDealerCode As String)
            ' Forwards all eleven filters with Nothing as userState.
            Me.StaffCommissionDetailListAsync(StaffCommissionDetailID, SaleOrderID, InvoiceID, ConnectionID, InvoiceDetailID, ConnectionComponentID, SaleDateFrom, SaleDateTo, InvoiceDateFrom, InvoiceDateTo, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub StaffCommissionDetailListAsync(ByVal StaffCommissionDetailID As Integer, ByVal SaleOrderID As Integer, ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal InvoiceDetailID As Integer, ByVal ConnectionComponentID As Integer, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal InvoiceDateFrom As Date, ByVal InvoiceDateTo As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy creation as the other operations. The header handling does not change how
            ' the callback is set up.
            If (Me.StaffCommissionDetailListOperationCompleted Is Nothing) Then
                Me.StaffCommissionDetailListOperationCompleted = AddressOf Me.OnStaffCommissionDetailListOperationCompleted
            End If
            ' An async call sends the cCalritroAuthenticationValue header only because the
            ' synchronous StaffCommissionDetailList carries the SoapHeader attribute; the header
            ' value is read when this request is built.
            Me.InvokeAsync("StaffCommissionDetailList", New Object() {StaffCommissionDetailID, SaleOrderID, InvoiceID, ConnectionID, InvoiceDetailID, ConnectionComponentID, SaleDateFrom, SaleDateTo, InvoiceDateFrom, InvoiceDateTo, strDealerCode}, Me.StaffCommissionDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStaffCommissionDetailListOperationCompleted(ByVal arg As Object)
            ' Raises the event only when there is a subscriber. A rejected header would show up as
            ' Error in the event args rather than as an exception here.
            If (Not (Me.StaffCommissionDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results, error, cancelled flag and token to the operation-specific
                ' event args.
                RaiseEvent StaffCommissionDetailListCompleted(Me, New StaffCommissionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call sends the same cCalritroAuthenticationValue header as
        ''' StaffCommissionDetailList. Set that member before the call, because its value is read
        ''' each time a call is made.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StaffCommissionDetailSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StaffCommissionDetailSave(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends dsSource with its schema and row states, together with the header member's
            ' current value.
            Dim results() As Object = Me.Invoke("StaffCommissionDetailSave", New Object() {dsSource, strDealerCode})
            ' The result is a new DataSet built from the reply, not dsSource changed in place.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StaffCommissionDetailSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so concurrent saves started this way cannot be
            ' told apart in the event.
            Me.StaffCommissionDetailSaveAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub StaffCommissionDetailSaveAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StaffCommissionDetailSaveOperationCompleted Is Nothing) Then
                Me.StaffCommissionDetailSaveOperationCompleted = AddressOf Me.OnStaffCommissionDetailSaveOperationCompleted
            End If
            ' The header is read from cCalritroAuthenticationValue when this request is built, so
            ' it must be set before the call.
            Me.InvokeAsync("StaffCommissionDetailSave", New Object() {dsSource, strDealerCode}, Me.StaffCommissionDetailSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnStaffCommissionDetailSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, both the saved DataSet and any fault from the server are
            ' discarded.
            If (Not (Me.StaffCommissionDetailSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StaffCommissionDetailSaveCompleted(Me, New StaffCommissionDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike StaffCommissionDetailList and StaffCommissionDetailSave, this method has no
        ''' SoapHeader attribute, so its request carries no authentication header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StaffCommissionGPBreakDownReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StaffCommissionGPBreakDownReport(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iViewMode As Integer, ByVal iEmployeeID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven values in order: the date range, iViewMode, two separate employee IDs, the
            ' product ID and the dealer code. iEmployeeID and iLogedInEmployeeID are both Integer,
            ' so swapping them compiles but sends each under the other's element. iViewMode is
            ' sent as a plain number and is not checked here.
            Dim results() As Object = Me.Invoke("StaffCommissionGPBreakDownReport", New Object() {dtFromDate, dtToDate, iViewMode, iEmployeeID, iLogedInEmployeeID, iProductID, strDealerCode})
            ' Returns the report DataSet from the first reply element, or Nothing if the server
            ' sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub StaffCommissionGPBreakDownReportAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iViewMode As Integer, ByVal iEmployeeID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, like the other parameterless async overloads.
            Me.StaffCommissionGPBreakDownReportAsync(dtFromDate, dtToDate, iViewMode, iEmployeeID, iLogedInEmployeeID, iProductID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub StaffCommissionGPBreakDownReportAsync(ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iViewMode As Integer, ByVal iEmployeeID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The report's callback delegate is created on the first async request and reused
            ' afterward.
            If (Me.StaffCommissionGPBreakDownReportOperationCompleted Is Nothing) Then
                Me.StaffCommissionGPBreakDownReportOperationCompleted = AddressOf Me.OnStaffCommissionGPBreakDownReportOperationCompleted
            End If
            ' Starts the report request without blocking. The reply goes to the stored callback
            ' through the synchronization context captured here, and the array keeps the same
            ' seven-value order as the blocking call.
            Me.InvokeAsync("StaffCommissionGPBreakDownReport", New Object() {dtFromDate, dtToDate, iViewMode, iEmployeeID, iLogedInEmployeeID, iProductID, strDealerCode}, Me.StaffCommissionGPBreakDownReportOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
