' Client-side proxy methods for several manager search operations and a product search, each sent
' as a SOAP request to a remote web service and returning a DataSet. Each operation has the same
' three-part shape. A blocking method passes its arguments to Invoke and casts the first result.
' An Async overload without a userState forwards Nothing to the full Async overload. That overload
' builds its completion delegate on first use, then calls InvokeAsync. When the call finishes, a
' private handler wraps the InvokeCompletedEventArgs in an operation-specific event args object
' and raises the matching Completed event. Delegate fields are per instance, so each proxy object
' keeps its own callbacks.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the callback that InvokeAsync runs when a
        ''' RepairItemRecievingPendingSearchForManager call completes. It stays Nothing until the
        ''' first async call and is then reused for every later call on this proxy instance, so
        ''' there is one delegate per operation rather than one per request.
        ''' </summary>
        Private RepairItemRecievingPendingSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for RepairItemInspectionPendingSearchForManager async calls,
        ''' created on the first async call and shared by all later ones.
        ''' </summary>
        Private RepairItemInspectionPendingSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for RepairInprogressSearchForManager, filled by its Async
        ''' overload before InvokeAsync is called.
        ''' </summary>
        Private RepairInprogressSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for LoanPhoneReturnPendingSearchForManager async calls.
        ''' </summary>
        Private LoanPhoneReturnPendingSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for RepairItemCheckOutSearchForManager async calls.
        ''' </summary>
        Private RepairItemCheckOutSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for TrackableItemListForDespatchWithRange async calls.
        ''' </summary>
        Private TrackableItemListForDespatchWithRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for ProductSearchChannelWithPriceBook async calls. Like the
        ''' others, it is passed straight to InvokeAsync, which calls it through the
        ''' SendOrPostCallback signature with a single Object argument.
        ''' </summary>
        Private ProductSearchChannelWithPriceBookOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion handler for RepairOrderSelectForToken, with the same shape as the handlers
        ''' below. InvokeAsync calls it with an InvokeCompletedEventArgs boxed as Object. The
        ''' handler re-types it and forwards its results, error, cancel flag and user state to
        ''' subscribers.
        ''' </summary>
        Private Sub OnRepairOrderSelectForTokenOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate field, which Visual Basic names after the event with
            ' Event appended, is Nothing when no one has subscribed. In that case nothing is built
            ' or raised, so the outcome of the call, including any error, is dropped here.
            If (Not (Me.RepairOrderSelectForTokenCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing an InvokeCompletedEventArgs.
                ' Calling this handler with any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the values returned by the service call. Error is set if the
                ' call failed and Cancelled is set if it was cancelled. UserState is the object
                ' the caller passed to the Async overload, which lets a subscriber match this
                ' completion to its request.
                RaiseEvent RepairOrderSelectForTokenCompleted(Me, New RepairOrderSelectForTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemRecievingPendingSearchForMana"& _ 
            "ger", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepairItemRecievingPendingSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the request synchronously and blocks until the reply arrives or the call
            ' fails. A SOAP fault or transport failure is thrown from Invoke to the caller rather
            ' than returned. The name string must equal this method's name, because Invoke uses it
            ' to find the SOAP attribute on the method. The array must list the ten arguments in
            ' the same order as the parameters. In wrapped literal style the parameter names
            ' become the XML element names, so renaming a parameter changes what the service
            ' receives.
            Dim results() As Object = Me.Invoke("RepairItemRecievingPendingSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode})
            ' With no ByRef parameters, results holds only the return value, so index 0 is the
            ' DataSet. A Nothing reply casts to Nothing rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairItemRecievingPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' Passing Nothing as userState means all such calls share the same state. Their
            ' Completed events then carry no way to tell overlapping requests apart.
            Me.RepairItemRecievingPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairItemRecievingPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation means the delegate exists only once an async call has been made, and
            ' the same instance serves all later calls.
            If (Me.RepairItemRecievingPendingSearchForManagerOperationCompleted Is Nothing) Then
                ' Binds the cached callback to this instance's handler, which turns the raw
                ' completion into the typed Completed event.
                Me.RepairItemRecievingPendingSearchForManagerOperationCompleted = AddressOf Me.OnRepairItemRecievingPendingSearchForManagerOperationCompleted
            End If
            ' Returns at once; the reply is delivered later through the callback. The ten values
            ' must match the blocking method's array in count and order, because both are bound to
            ' the same SOAP signature. userState is handed back unchanged in the Completed event.
            Me.InvokeAsync("RepairItemRecievingPendingSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode}, Me.RepairItemRecievingPendingSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished async call of this operation and raises
        ''' RepairItemRecievingPendingSearchForManagerCompleted only if there is at least one
        ''' subscriber.
        ''' </summary>
        Private Sub OnRepairItemRecievingPendingSearchForManagerOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned DataSet or error is not kept anywhere.
            If (Not (Me.RepairItemRecievingPendingSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the outcome from the typed args object built here, which
                ' receives the raw Results array rather than an already cast DataSet.
                RaiseEvent RepairItemRecievingPendingSearchForManagerCompleted(Me, New RepairItemRecievingPendingSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemInspectionPendingSearchForMana"& _ 
            "ger", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepairItemInspectionPendingSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same ten-argument signature and order as the receiving search above. Only the
            ' operation name differs, and that name selects both the SOAP action and the method
            ' metadata Invoke uses.
            Dim results() As Object = Me.Invoke("RepairItemInspectionPendingSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode})
            ' Index 0 is the DataSet return value, cast directly, so any non-DataSet reply would
            ' throw here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairItemInspectionPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' Forwards to the userState overload with Nothing, so completions from this overload
            ' cannot be told apart by state.
            Me.RepairItemInspectionPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairItemInspectionPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal Product As String, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the inspection callback on first use so repeated calls do not allocate new
            ' delegates.
            If (Me.RepairItemInspectionPendingSearchForManagerOperationCompleted Is Nothing) Then
                Me.RepairItemInspectionPendingSearchForManagerOperationCompleted = AddressOf Me.OnRepairItemInspectionPendingSearchForManagerOperationCompleted
            End If
            ' The argument array mirrors the blocking call exactly. Adding or moving a parameter
            ' means changing both arrays and both Async overloads together.
            Me.InvokeAsync("RepairItemInspectionPendingSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, Product, TrackableNo, strDealerCode}, Me.RepairItemInspectionPendingSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RepairItemInspectionPendingSearchForManagerCompleted once the async inspection
        ''' search finishes.
        ''' </summary>
        Private Sub OnRepairItemInspectionPendingSearchForManagerOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nobody is listening, which silently drops both
            ' results and errors.
            If (Not (Me.RepairItemInspectionPendingSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion fields so subscribers can check Error and Cancelled
                ' before reading the result.
                RaiseEvent RepairItemInspectionPendingSearchForManagerCompleted(Me, New RepairItemInspectionPendingSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairInprogressSearchForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepairInprogressSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal All As Boolean, ByVal Internal As Integer, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes twelve values: the first seven follow the receiving search, then All
            ' (Boolean), Internal and SupplierID (Integers) come before TrackableNo and
            ' strDealerCode. Since binding is by position, swapping Internal and SupplierID in the
            ' array would still compile but would send each value under the other's element.
            Dim results() As Object = Me.Invoke("RepairInprogressSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, All, Internal, SupplierID, TrackableNo, strDealerCode})
            ' Returns the DataSet at index 0, the only entry when no ByRef parameters exist.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairInprogressSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal All As Boolean, ByVal Internal As Integer, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' Convenience overload that adds a Nothing userState and forwards all twelve arguments
            ' unchanged.
            Me.RepairInprogressSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, All, Internal, SupplierID, TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairInprogressSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal All As Boolean, ByVal Internal As Integer, ByVal SupplierID As Integer, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the in-progress completion callback the first time any async
            ' in-progress search runs on this instance.
            If (Me.RepairInprogressSearchForManagerOperationCompleted Is Nothing) Then
                Me.RepairInprogressSearchForManagerOperationCompleted = AddressOf Me.OnRepairInprogressSearchForManagerOperationCompleted
            End If
            ' Queues the twelve-value request and returns immediately. The result arrives later
            ' through RepairInprogressSearchForManagerCompleted.
            Me.InvokeAsync("RepairInprogressSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, All, Internal, SupplierID, TrackableNo, strDealerCode}, Me.RepairInprogressSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the raw async completion for the in-progress search into its typed event.
        ''' </summary>
        Private Sub OnRepairInprogressSearchForManagerOperationCompleted(ByVal arg As Object)
            ' A handler only runs its body when the event has subscribers; otherwise the
            ' completion is ignored.
            If (Not (Me.RepairInprogressSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState flows back here unchanged, so callers who issue several in-progress
                ' searches at once can pass distinct states to match replies.
                RaiseEvent RepairInprogressSearchForManagerCompleted(Me, New RepairInprogressSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoanPhoneReturnPendingSearchForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LoanPhoneReturnPendingSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal IssueItemProductCode As String, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten values with IssueItemProductCode in the eighth position, where the receiving and
            ' inspection searches send Product. Its parameter name becomes the element name in the
            ' request.
            Dim results() As Object = Me.Invoke("LoanPhoneReturnPendingSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, IssueItemProductCode, TrackableNo, strDealerCode})
            ' Same single-result cast to DataSet as the other searches.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoanPhoneReturnPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal IssueItemProductCode As String, ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' Forwards with Nothing userState so callers who do not track requests need not supply
            ' one.
            Me.LoanPhoneReturnPendingSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, IssueItemProductCode, TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoanPhoneReturnPendingSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal IssueItemProductCode As String, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' First async loan-phone search on this instance creates the callback; later calls
            ' reuse it.
            If (Me.LoanPhoneReturnPendingSearchForManagerOperationCompleted Is Nothing) Then
                Me.LoanPhoneReturnPendingSearchForManagerOperationCompleted = AddressOf Me.OnLoanPhoneReturnPendingSearchForManagerOperationCompleted
            End If
            ' Argument order and count must stay aligned with the blocking
            ' LoanPhoneReturnPendingSearchForManager array.
            Me.InvokeAsync("LoanPhoneReturnPendingSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, IssueItemProductCode, TrackableNo, strDealerCode}, Me.LoanPhoneReturnPendingSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the loan-phone search, reached through the callback cached in
        ''' LoanPhoneReturnPendingSearchForManagerOperationCompleted.
        ''' </summary>
        Private Sub OnLoanPhoneReturnPendingSearchForManagerOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args object is created and the outcome is lost.
            If (Not (Me.LoanPhoneReturnPendingSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw completion data and raises the event on this
                ' proxy as sender.
                RaiseEvent LoanPhoneReturnPendingSearchForManagerCompleted(Me, New LoanPhoneReturnPendingSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairItemCheckOutSearchForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RepairItemCheckOutSearchForManager(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal TrackableNo As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values: the check-out search sends no product filter, going straight from the
            ' date range to TrackableNo and strDealerCode.
            Dim results() As Object = Me.Invoke("RepairItemCheckOutSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode})
            ' Casts the single returned value; a Nothing reply becomes a Nothing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairItemCheckOutSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal TrackableNo As String, ByVal strDealerCode As String)
            ' Adds a Nothing userState and delegates to the full overload.
            Me.RepairItemCheckOutSearchForManagerAsync(employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairItemCheckOutSearchForManagerAsync(ByVal employeeID As Integer, ByVal siteid As Integer, ByVal DefectRef As String, ByVal Customer As String, ByVal PhoneNo As String, ByVal DateFrom As Date, ByVal DateTO As Date, ByVal TrackableNo As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the check-out callback once per instance on first async use.
            If (Me.RepairItemCheckOutSearchForManagerOperationCompleted Is Nothing) Then
                Me.RepairItemCheckOutSearchForManagerOperationCompleted = AddressOf Me.OnRepairItemCheckOutSearchForManagerOperationCompleted
            End If
            ' Queues the nine-value request; InvokeAsync later calls the cached callback with the
            ' completion data.
            Me.InvokeAsync("RepairItemCheckOutSearchForManager", New Object() {employeeID, siteid, DefectRef, Customer, PhoneNo, DateFrom, DateTO, TrackableNo, strDealerCode}, Me.RepairItemCheckOutSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RepairItemCheckOutSearchForManagerCompleted for a finished async check-out
        ''' search.
        ''' </summary>
        Private Sub OnRepairItemCheckOutSearchForManagerOperationCompleted(ByVal arg As Object)
            ' Guards against building args when no handler is attached.
            If (Not (Me.RepairItemCheckOutSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged to the typed
                ' event args.
                RaiseEvent RepairItemCheckOutSearchForManagerCompleted(Me, New RepairItemCheckOutSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForDespatchWithRange", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function TrackableItemListForDespatchWithRange(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eleven values ordered SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, then
            ' StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList and
            ' strDealerCode. Several neighbours share a type: StartSerial and EndSerial are both
            ' Strings, and ProductID, ItemStatusID and SaleOrderID are all Integers. Misordering
            ' them in this array would still compile but would send swapped values.
            Dim results() As Object = Me.Invoke("TrackableItemListForDespatchWithRange", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode})
            ' Returns the DataSet at index 0 of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TrackableItemListForDespatchWithRangeAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String)
            ' Forwards the eleven arguments plus a Nothing userState to the full async overload.
            Me.TrackableItemListForDespatchWithRangeAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TrackableItemListForDespatchWithRangeAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the despatch-range callback on first async use.
            If (Me.TrackableItemListForDespatchWithRangeOperationCompleted Is Nothing) Then
                Me.TrackableItemListForDespatchWithRangeOperationCompleted = AddressOf Me.OnTrackableItemListForDespatchWithRangeOperationCompleted
            End If
            ' Sends the same eleven values in the same order as the blocking call, without waiting
            ' for the reply.
            Me.InvokeAsync("TrackableItemListForDespatchWithRange", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode}, Me.TrackableItemListForDespatchWithRangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the despatch-range list, reached only through the cached
        ''' callback.
        ''' </summary>
        Private Sub OnTrackableItemListForDespatchWithRangeOperationCompleted(ByVal arg As Object)
            ' Does nothing when the Completed event has no subscribers.
            If (Not (Me.TrackableItemListForDespatchWithRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the raw completion data in the typed args for the despatch-range event.
                RaiseEvent TrackableItemListForDespatchWithRangeCompleted(Me, New TrackableItemListForDespatchWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithPriceBook", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSearchChannelWithPriceBook(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Packs all 38 parameters into one positional array, from sName first to DealerCode
            ' last. bActive is sent as an Integer despite its prefix, and IsSharerTariff and
            ' IsPurchasedByCustomer are the only Booleans. Many neighbouring parameters are
            ' Integers, such as ChannelID, StockSiteID and ConnectionDuration, so a shifted entry
            ' still compiles but sends values under the wrong element names. The async overload
            ' below must carry the same 38 values in the same order.
            Dim results() As Object = Me.Invoke("ProductSearchChannelWithPriceBook", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode})
            ' As in the other searches, the sole returned value is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelWithPriceBookAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String)
            ' Forwards all 38 arguments and adds Nothing as the 39th, the userState.
            Me.ProductSearchChannelWithPriceBookAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelWithPriceBookAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' First async product search on this instance creates the callback; later searches
            ' reuse it.
            If (Me.ProductSearchChannelWithPriceBookOperationCompleted Is Nothing) Then
                Me.ProductSearchChannelWithPriceBookOperationCompleted = AddressOf Me.OnProductSearchChannelWithPriceBookOperationCompleted
            End If
            ' Queues the 38-value request and returns at once. Overlapping product searches can
            ' only be told apart in the Completed event if each caller passes its own userState.
            Me.InvokeAsync("ProductSearchChannelWithPriceBook", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode}, Me.ProductSearchChannelWithPriceBookOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Final completion handler: it turns the raw async result for the product search into
        ''' ProductSearchChannelWithPriceBookCompleted.
        ''' </summary>
        Private Sub OnProductSearchChannelWithPriceBookOperationCompleted(ByVal arg As Object)
            ' When nobody subscribes, the completed product search result is discarded without
            ' raising anything.
            If (Not (Me.ProductSearchChannelWithPriceBookCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender and the typed args built from the
                ' completion data.
                RaiseEvent ProductSearchChannelWithPriceBookCompleted(Me, New ProductSearchChannelWithPriceBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
