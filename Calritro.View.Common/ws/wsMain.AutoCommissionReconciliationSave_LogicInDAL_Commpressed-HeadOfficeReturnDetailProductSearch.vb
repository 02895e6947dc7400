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
        ''' Sends ten remote operations of one SOAP web service through the base class's Invoke.
        ''' Each method packs its arguments into an Object array in the service's parameter order
        ''' and casts slot 0 of the reply, plus the later slots for ByRef values, back to typed
        ''' results. Nine operations also have an event-based async form. Its short overload
        ''' forwards with a Nothing userState. The full overload binds a per-operation
        ''' SendOrPostCallback field to a private handler on first use and then calls InvokeAsync.
        ''' That handler wraps the base class's InvokeCompletedEventArgs in an operation-specific
        ''' args object and raises the matching Completed event. The callback fields are the only
        ''' state that links a start method to its handler.
        ''' </summary>
        Private AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set by ReturnItemValidateAsync on its first call and then kept for the life of this
        ''' proxy instance. It is the SendOrPostCallback that InvokeAsync posts back to when a
        ''' validation call finishes.
        ''' </summary>
        Private ReturnItemValidateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the status-list callback once the first async status-list call has been made. The
        ''' blocking HeadOfficeReturnStatusList never reads it.
        ''' </summary>
        Private HeadOfficeReturnStatusListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Plays the same role for the reason-list operation. A Nothing value only means that no
        ''' async reason-list call has been started yet on this instance.
        ''' </summary>
        Private HeadOfficeReturnReasonListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the basic return search. It is kept apart from the advanced search field
        ''' below, so each search raises its own completed event.
        ''' </summary>
        Private HeadOfficeReturnSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the advanced search. HeadOfficeReturnAdvancedSearchAsync fills it before
        ''' its first InvokeAsync.
        ''' </summary>
        Private HeadOfficeReturnAdvancedSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback read only by UpdateReceivingStatusAsync and handed by it to InvokeAsync.
        ''' </summary>
        Private UpdateReceivingStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for selecting a single return by ID. On first use it is bound to
        ''' OnHeadOfficeReturnSelectOperationCompleted.
        ''' </summary>
        Private HeadOfficeReturnSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the update operation. There is no such field for the detail product search,
        ''' because that operation has no async form in this class.
        ''' </summary>
        Private HeadOfficeReturnUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoCommissionReconciliationSave_Logic"& _ 
            "InDAL_Commpressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoCommissionReconciliationSave_LogicInDAL_Commpressed(ByVal mdsConfiguration As System.Data.DataSet, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrData() As Byte, ByVal mdsLookup As System.Data.DataSet, ByRef mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByRef dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByRef bImportSuccess As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array order must match the service's parameter order exactly, because the SOAP
            ' message is built by position and not by name. The ByRef arguments are sent with
            ' their current values and are then overwritten from the reply.
            Dim results() As Object = Me.Invoke("AutoCommissionReconciliationSave_LogicInDAL_Commpressed", New Object() {mdsConfiguration, arrData, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, dCommissionDueForPeriod, bIsClawback, bImportSuccess, miPhoneNoLength, bIsPhoneNoStartwithZero})
            ' In the reply, slot 0 holds the return value and the ByRef parameters follow in
            ' declared order: statement, amount due, then success flag. Reordering or adding a
            ' ByRef parameter shifts these indexes.
            mdsCommissionStatement = CType(results(1),System.Data.DataSet)
            ' This is written back only after Invoke returns normally. If Invoke throws,
            ' dCommissionDueForPeriod and the other ByRef arguments keep the values the caller
            ' passed in.
            dCommissionDueForPeriod = CType(results(2),Decimal)
            ' The three write-backs run one after another. If this cast fails, the statement and
            ' the amount have already been replaced while bImportSuccess keeps its old value.
            bImportSuccess = CType(results(3),Boolean)
            ' The result is sent as base64 text, as is arrData. Every 3 bytes become 4 characters,
            ' so a 300,000 byte payload travels as about 400,000 characters each way.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(ByVal mdsConfiguration As System.Data.DataSet, ByVal arrData() As Byte, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal bImportSuccess As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean)
            ' The ref-style values are ByVal here, so an async caller's variables are never
            ' updated. The updated statement, amount and flag arrive only through the completed
            ' event's results.
            Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(mdsConfiguration, arrData, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, dCommissionDueForPeriod, bIsClawback, bImportSuccess, miPhoneNoLength, bIsPhoneNoStartwithZero, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(ByVal mdsConfiguration As System.Data.DataSet, ByVal arrData() As Byte, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal bImportSuccess As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first async call and reused for every later
            ' call, so all calls of this operation share one completion handler.
            If (Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance. The completed event is therefore
                ' raised on the same proxy object whose async method was called, even when several
                ' proxies exist.
                Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted = AddressOf Me.OnAutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted
            End If
            ' This returns at once. Faults and cancellation are not thrown here; they reach the
            ' completed event as Error or Cancelled.
            Me.InvokeAsync("AutoCommissionReconciliationSave_LogicInDAL_Commpressed", New Object() {mdsConfiguration, arrData, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, dCommissionDueForPeriod, bIsClawback, bImportSuccess, miPhoneNoLength, bIsPhoneNoStartwithZero}, Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler runs through the SendOrPostCallback captured by the event-based
        ''' async pattern. In a UI application, subscribers therefore run on the thread that started
        ''' the call.
        ''' </summary>
        Private Sub OnAutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted(ByVal arg As Object)
            ' This tests the event's hidden backing field. With no subscriber, the result and any
            ' error of the call are dropped silently.
            If (Not (Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompletedEvent) Is Nothing) Then
                ' arg is typed as Object because SendOrPostCallback takes Object. The cast runs
                ' only after a subscriber is known, so with no subscriber nothing is unpacked.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState is passed back unchanged so that a caller running several calls at
                ' once can tell which one completed.
                RaiseEvent AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompleted(Me, New AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnItemValidate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnItemValidate(ByVal ds As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This is a blocking call. A fault raised by the service surfaces here as an exception
            ' rather than as an empty DataSet.
            Dim results() As Object = Me.Invoke("ReturnItemValidate", New Object() {ds, SiteID, strDealerCode})
            ' If slot 0 comes back as Nothing, CType passes Nothing through without an error. A
            ' caller should test the returned DataSet before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnItemValidateAsync(ByVal ds As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' This overload always passes Nothing as userState. The base class tracks outstanding
            ' calls by their userState and needs a distinct one for each call in flight. Starting
            ' a second call this way on the same instance before the first completes is therefore
            ' rejected.
            Me.ReturnItemValidateAsync(ds, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnItemValidateAsync(ByVal ds As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The check runs on every call, but the assignment runs only on the first. The
            ' delegate is allocated once per proxy instance rather than once per request.
            If (Me.ReturnItemValidateOperationCompleted Is Nothing) Then
                ' The handler is private, so subscribers see only the ReturnItemValidateCompleted
                ' event that it raises.
                Me.ReturnItemValidateOperationCompleted = AddressOf Me.OnReturnItemValidateOperationCompleted
            End If
            ' The array must list ds, SiteID and strDealerCode in the same order as the blocking
            ' ReturnItemValidate above. Changing one array without the other sends mismatched
            ' values.
            Me.InvokeAsync("ReturnItemValidate", New Object() {ds, SiteID, strDealerCode}, Me.ReturnItemValidateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This follows the same rule as the other handlers. When nothing is subscribed, a
        ''' validation result or failure from an async call is lost.
        ''' </summary>
        Private Sub OnReturnItemValidateOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached. The test is cheap
            ' and skips building an args object that nobody would read.
            If (Not (Me.ReturnItemValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on in that order. A
                ' subscriber reads the validated DataSet, or the fault, from the new args rather
                ' than from arg.
                RaiseEvent ReturnItemValidateCompleted(Me, New ReturnItemValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnStatusList(ByVal HeadOfficeReturnStatusID As Short, ByVal strDealerCode As String) As System.Data.DataSet
            ' The status ID is a Short here while the search methods take an Integer for the same
            ' name. Only values from -32768 to 32767 can be passed to this call.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnStatusList", New Object() {HeadOfficeReturnStatusID, strDealerCode})
            ' With no ByRef parameters, the reply array holds only the return value, so slot 0 is
            ' the status list.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnStatusListAsync(ByVal HeadOfficeReturnStatusID As Short, ByVal strDealerCode As String)
            ' The conversion to Short is checked. A caller passing an Integer such as 40000
            ' compiles under Option Strict Off but fails with an overflow before this line runs.
            Me.HeadOfficeReturnStatusListAsync(HeadOfficeReturnStatusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnStatusListAsync(ByVal HeadOfficeReturnStatusID As Short, ByVal strDealerCode As String, ByVal userState As Object)
            ' A status-list call creates only this operation's delegate. Callback fields for
            ' operations not yet called asynchronously stay Nothing.
            If (Me.HeadOfficeReturnStatusListOperationCompleted Is Nothing) Then
                Me.HeadOfficeReturnStatusListOperationCompleted = AddressOf Me.OnHeadOfficeReturnStatusListOperationCompleted
            End If
            ' InvokeAsync finds the SOAP description through the name string, which is the name of
            ' the attributed blocking method. The string must stay equal to that method's name,
            ' and the boxed Short must match that method's Short parameter.
            Me.InvokeAsync("HeadOfficeReturnStatusList", New Object() {HeadOfficeReturnStatusID, strDealerCode}, Me.HeadOfficeReturnStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async status-list call finishes, whether it succeeded, faulted or was
        ''' cancelled. It raises HeadOfficeReturnStatusListCompleted only if someone is listening.
        ''' </summary>
        Private Sub OnHeadOfficeReturnStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fault from the service is not rethrown here. It travels in the Error property,
                ' so a subscriber must check Error before relying on the result.
                RaiseEvent HeadOfficeReturnStatusListCompleted(Me, New HeadOfficeReturnStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnReasonList(ByVal HeadOfficeReturnReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument order must stay reason ID, then dealer code, to match the service's
            ' wrapped request.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnReasonList", New Object() {HeadOfficeReturnReasonID, strDealerCode})
            ' Slot 0 is the reason-list DataSet for the given reason ID and dealer code. Neither
            ' argument is written back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnReasonListAsync(ByVal HeadOfficeReturnReasonID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState. A caller that needs to match replies to requests
            ' must use the overload below.
            Me.HeadOfficeReturnReasonListAsync(HeadOfficeReturnReasonID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnReasonListAsync(ByVal HeadOfficeReturnReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HeadOfficeReturnReasonListOperationCompleted Is Nothing) Then
                ' Binding to OnHeadOfficeReturnReasonListOperationCompleted ties this reply to the
                ' reason-list event and its args type.
                Me.HeadOfficeReturnReasonListOperationCompleted = AddressOf Me.OnHeadOfficeReturnReasonListOperationCompleted
            End If
            Me.InvokeAsync("HeadOfficeReturnReasonList", New Object() {HeadOfficeReturnReasonID, strDealerCode}, Me.HeadOfficeReturnReasonListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the reason-list call. It passes the reply on without looking at
        ''' the DataSet.
        ''' </summary>
        Private Sub OnHeadOfficeReturnReasonListOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnReasonListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call still raises this event, with Cancelled set. A subscriber
                ' should not read a list from such a result.
                RaiseEvent HeadOfficeReturnReasonListCompleted(Me, New HeadOfficeReturnReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnSearch(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument order must match the service: return ID, reference, return site,
            ' supplier, status, trackable item, dealer code. Swapping two Integer arguments still
            ' compiles but sends the wrong filters.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnSearch", New Object() {HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, iTrackableItemID, strDealerCode})
            ' The search result comes back as a DataSet in slot 0. None of the seven filters is
            ' written back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String)
            ' The seven filters are copied unchanged into the full overload. Only a userState of
            ' Nothing is added.
            Me.HeadOfficeReturnSearchAsync(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, iTrackableItemID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal iTrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HeadOfficeReturnSearchOperationCompleted Is Nothing) Then
                Me.HeadOfficeReturnSearchOperationCompleted = AddressOf Me.OnHeadOfficeReturnSearchOperationCompleted
            End If
            ' The seven values must follow the order of the blocking HeadOfficeReturnSearch, with
            ' iTrackableItemID before strDealerCode. The advanced search has no trackable item
            ' argument, so the two argument lists differ in shape.
            Me.InvokeAsync("HeadOfficeReturnSearch", New Object() {HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, iTrackableItemID, strDealerCode}, Me.HeadOfficeReturnSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the basic search. It is reached only through the callback given
        ''' to InvokeAsync, so blocking searches never pass through it.
        ''' </summary>
        Private Sub OnHeadOfficeReturnSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type is specific to the basic search, so a subscriber here never
                ' receives advanced search results.
                RaiseEvent HeadOfficeReturnSearchCompleted(Me, New HeadOfficeReturnSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnAdvancedSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnAdvancedSearch(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date) As System.Data.DataSet
            ' Fromdate and ToDate are value types, so they are always sent. An unset Date goes out
            ' as its default value rather than being left off the request.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnAdvancedSearch", New Object() {HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, strDealerCode, Product, Fromdate, ToDate})
            ' Only slot 0 is read. The nine search values, the two dates included, are inputs
            ' only.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnAdvancedSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date)
            ' Fromdate and ToDate are Date values passed ByVal. Changing the caller's variables
            ' afterwards cannot affect a call that has already started.
            Me.HeadOfficeReturnAdvancedSearchAsync(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, strDealerCode, Product, Fromdate, ToDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnAdvancedSearchAsync(ByVal HeadOfficeReturnID As Integer, ByVal Reference As String, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal HeadOfficeReturnStatusID As Integer, ByVal strDealerCode As String, ByVal Product As String, ByVal Fromdate As Date, ByVal ToDate As Date, ByVal userState As Object)
            If (Me.HeadOfficeReturnAdvancedSearchOperationCompleted Is Nothing) Then
                ' From here on, every advanced search on this instance reuses this delegate.
                Me.HeadOfficeReturnAdvancedSearchOperationCompleted = AddressOf Me.OnHeadOfficeReturnAdvancedSearchOperationCompleted
            End If
            ' The nine search values are packed in the same order as in the blocking call. Both
            ' lists must change together.
            Me.InvokeAsync("HeadOfficeReturnAdvancedSearch", New Object() {HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, strDealerCode, Product, Fromdate, ToDate}, Me.HeadOfficeReturnAdvancedSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the advanced search. Its args type is separate from the basic
        ''' search's, so the two searches never share a result event.
        ''' </summary>
        Private Sub OnHeadOfficeReturnAdvancedSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnAdvancedSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned unchanged, so a caller running both date ranges at once
                ' can match each DataSet to its request.
                RaiseEvent HeadOfficeReturnAdvancedSearchCompleted(Me, New HeadOfficeReturnAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateReceivingStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateReceivingStatus(ByVal HeadOfficeReturnID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The employee ID is sent alongside the return ID. Swapping these two Integer
            ' arguments compiles but updates the wrong record.
            Dim results() As Object = Me.Invoke("UpdateReceivingStatus", New Object() {HeadOfficeReturnID, UpdatedEmployeeID, strDealerCode})
            ' The service answers with a DataSet rather than a flag. The caller learns the outcome
            ' from its contents, or from an exception raised by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateReceivingStatusAsync(ByVal HeadOfficeReturnID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards the return ID, the employee ID and the dealer code in the same order, with
            ' a Nothing userState.
            Me.UpdateReceivingStatusAsync(HeadOfficeReturnID, UpdatedEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateReceivingStatusAsync(ByVal HeadOfficeReturnID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own callback field. Pointing this at another operation's
            ' handler would raise the wrong completed event with the wrong result type.
            If (Me.UpdateReceivingStatusOperationCompleted Is Nothing) Then
                Me.UpdateReceivingStatusOperationCompleted = AddressOf Me.OnUpdateReceivingStatusOperationCompleted
            End If
            ' The userState given here comes back as UserState in the completed args. This lets
            ' the caller match each reply to the HeadOfficeReturnID it sent.
            Me.InvokeAsync("UpdateReceivingStatus", New Object() {HeadOfficeReturnID, UpdatedEmployeeID, strDealerCode}, Me.UpdateReceivingStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after an async receiving-status update ends. The event is raised for success, fault
        ''' and cancellation alike, and subscribers tell these apart through Error and Cancelled.
        ''' </summary>
        Private Sub OnUpdateReceivingStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateReceivingStatusCompletedEvent) Is Nothing) Then
                ' The base class builds this args object for the call started in
                ' UpdateReceivingStatusAsync. Only its four properties are carried on.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateReceivingStatusCompleted(Me, New UpdateReceivingStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnSelect(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole selected return comes back as one DataSet. Callers read its tables and
            ' columns as the service defines them.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnSelect", New Object() {HeadOfficeReturnID, strDealerCode})
            ' Slot 0 carries the selected return. It is read from the reply message and is not an
            ' object the caller supplied.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnSelectAsync(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String)
            ' Forwards the return ID and dealer code with a Nothing userState.
            Me.HeadOfficeReturnSelectAsync(HeadOfficeReturnID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnSelectAsync(ByVal HeadOfficeReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HeadOfficeReturnSelectOperationCompleted Is Nothing) Then
                Me.HeadOfficeReturnSelectOperationCompleted = AddressOf Me.OnHeadOfficeReturnSelectOperationCompleted
            End If
            ' The two values are packed in the same order as in the blocking
            ' HeadOfficeReturnSelect. The name string must match that method.
            Me.InvokeAsync("HeadOfficeReturnSelect", New Object() {HeadOfficeReturnID, strDealerCode}, Me.HeadOfficeReturnSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for an async select. It performs no check on the DataSet, so an empty or missing
        ''' result reaches the subscriber as it is.
        ''' </summary>
        Private Sub OnHeadOfficeReturnSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The selected return reaches subscribers only through this event's args. The
                ' async start method itself returns nothing.
                RaiseEvent HeadOfficeReturnSelectCompleted(Me, New HeadOfficeReturnSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The full changes DataSet is serialized into the request, so its size directly sets
            ' the message size.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is read from the reply. dsChanges is ByVal and is never
            ' assigned, so any changes the service makes appear only in the return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards dsChanges and the dealer code with a Nothing userState.
            Me.HeadOfficeReturnUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HeadOfficeReturnUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' This follows the same lazy creation as the other operations. The delegate field
            ' stays Nothing until the first async update.
            If (Me.HeadOfficeReturnUpdateOperationCompleted Is Nothing) Then
                Me.HeadOfficeReturnUpdateOperationCompleted = AddressOf Me.OnHeadOfficeReturnUpdateOperationCompleted
            End If
            ' dsChanges and strDealerCode go in the same order as in the blocking update. The
            ' reply DataSet reaches subscribers through HeadOfficeReturnUpdateCompleted, not
            ' through dsChanges.
            Me.InvokeAsync("HeadOfficeReturnUpdate", New Object() {dsChanges, strDealerCode}, Me.HeadOfficeReturnUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for an async update. A caller that needs to know the update was applied must
        ''' have a handler attached by the time the reply arrives, and subscribing before the call
        ''' is the sure way to do that.
        ''' </summary>
        Private Sub OnHeadOfficeReturnUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.HeadOfficeReturnUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error set here means the service reported a fault or the request failed.
                ' Cancelled set means the call was cancelled before its result was used.
                RaiseEvent HeadOfficeReturnUpdateCompleted(Me, New HeadOfficeReturnUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnDetailProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HeadOfficeReturnDetailProductSearch(ByVal HeadOfficeReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' This operation is called here only in blocking form, so the calling thread waits
            ' until the service replies or the request times out.
            Dim results() As Object = Me.Invoke("HeadOfficeReturnDetailProductSearch", New Object() {HeadOfficeReturnID, ReturnSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode})
            ' The DataSet is the only value taken from the reply. bReturnedProductsOnly and the
            ' other ten filters are one-way inputs, sent in the order listed in the array above.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
