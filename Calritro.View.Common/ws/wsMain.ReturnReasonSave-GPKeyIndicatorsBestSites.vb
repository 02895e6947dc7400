' Client-side SOAP proxy calls for the wsMain web service: each method forwards its arguments to
' the server operation of the same name and returns the deserialized result. Most operations come
' as a set: a blocking Function that calls Invoke and casts the first result, two Async overloads
' that start the same request through InvokeAsync, and a private handler that wraps the outcome in
' an operation-specific event args object and raises the matching Completed event. The async
' overloads and handlers share one callback field per operation, created on first use and then
' reused by that instance. The string passed to Invoke and InvokeAsync must equal the name of the
' attributed Function, because the base class looks up the SOAP metadata by that name, and the
' object array must follow that Function's parameter order.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnReasonSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ReturnReasonSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Invoke blocks the calling thread until the response arrives and writes the array
            ' items as child elements of the wrapped ReturnReasonSave request, in array order. A
            ' server fault surfaces as a SoapException and a transport failure as a WebException,
            ' so no Boolean is returned in those cases. The DataSet is written as schema plus
            ' diffgram, so row states such as Added, Modified and Deleted reach the server along
            ' with the values.
            Dim results() As Object = Me.Invoke("ReturnReasonSave", New Object() {dsChanges, strDealerCode})
            ' results holds the return value at index 0, followed by any out parameters, and this
            ' operation has none. CType only unboxes the Boolean here, and a Nothing at index 0
            ' would become False rather than raise an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnReasonSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Hands Nothing to the three-argument overload as userState, so
            ' ReturnReasonSaveCompleted handlers see Nothing in UserState and cannot use it to
            ' tell overlapping calls apart.
            Me.ReturnReasonSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnReasonSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback must exist before InvokeAsync runs, because InvokeAsync takes it as its
            ' completion target. It is built on the first async call and reused for every later
            ' ReturnReasonSave call on this proxy instance.
            If (Me.ReturnReasonSaveOperationCompleted Is Nothing) Then
                Me.ReturnReasonSaveOperationCompleted = AddressOf Me.OnReturnReasonSaveOperationCompleted
            End If
            ' InvokeAsync returns at once while the request runs in the background. Its callback
            ' is posted through the synchronization context that was current at this call, so a
            ' call made on a UI thread gets its Completed event back on that thread. Errors are
            ' not thrown here; they arrive in the event args.
            Me.InvokeAsync("ReturnReasonSave", New Object() {dsChanges, strDealerCode}, Me.ReturnReasonSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome object the base class builds for the finished request and converts
        ''' it into the ReturnReasonSave-specific args type that subscribers expect.
        ''' </summary>
        Private Sub OnReturnReasonSaveOperationCompleted(ByVal arg As Object)
            ' ReturnReasonSaveCompletedEvent is the delegate field Visual Basic generates for the
            ' ReturnReasonSaveCompleted event. Not binds more loosely than Is, so the test means
            ' the field is not Nothing. It skips building event args when no handler is attached.
            If (Not (Me.ReturnReasonSaveCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, so this cast
                ' holds for calls started by the overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is True, Results should not be relied on, so handlers ought to
                ' test those two before reading the outcome.
                RaiseEvent ReturnReasonSaveCompleted(Me, New ReturnReasonSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClawbackReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ClawbackReasonList(ByVal iClawbackReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Integer goes first and the dealer code second, matching the signature. Swapping
            ' the array items to put the string at position 0 would fail during serialization,
            ' because that position is typed Integer.
            Dim results() As Object = Me.Invoke("ClawbackReasonList", New Object() {iClawbackReasonID, strDealerCode})
            ' The DataSet is rebuilt from the response, including its schema. A Nothing at index 0
            ' passes through this cast as Nothing, so callers that read its tables should allow
            ' for that case.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClawbackReasonListAsync(ByVal iClawbackReasonID As Integer, ByVal strDealerCode As String)
            ' Without a userState, every pending ClawbackReasonList call reports back with
            ' UserState set to Nothing.
            Me.ClawbackReasonListAsync(iClawbackReasonID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClawbackReasonListAsync(ByVal iClawbackReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own callback field and handler. That is how a finished
            ' ClawbackReasonList request gets its own event args type and event rather than
            ' another operation's.
            If (Me.ClawbackReasonListOperationCompleted Is Nothing) Then
                Me.ClawbackReasonListOperationCompleted = AddressOf Me.OnClawbackReasonListOperationCompleted
            End If
            ' iClawbackReasonID is boxed into the array at this point. The request therefore
            ' carries the value it had when this overload ran, even if the caller's variable
            ' changes afterwards.
            Me.InvokeAsync("ClawbackReasonList", New Object() {iClawbackReasonID, strDealerCode}, Me.ClawbackReasonListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background ClawbackReasonList request completes, fails or is cancelled.
        ''' </summary>
        Private Sub OnClawbackReasonListOperationCompleted(ByVal arg As Object)
            ' The check avoids building the args object when nothing is listening. RaiseEvent with
            ' no handlers would raise nothing anyway.
            If (Not (Me.ClawbackReasonListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over whole. The DataSet sits at index 0, as it
                ' does in the blocking ClawbackReasonList call.
                RaiseEvent ClawbackReasonListCompleted(Me, New ClawbackReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClawbackReasonSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ClawbackReasonSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Same argument shape as ReturnReasonSave, a DataSet plus a dealer code, but under a
            ' different SOAP action and element namespace. The server tells the two operations
            ' apart by those strings, not by the argument types.
            Dim results() As Object = Me.Invoke("ClawbackReasonSave", New Object() {dsChanges, strDealerCode})
            ' The Boolean reports only what the server returned. Faults and transport errors never
            ' reach this line, because Invoke throws first.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClawbackReasonSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Same defaulting as the other two-argument Async overloads: UserState will be Nothing
            ' in ClawbackReasonSaveCompleted.
            Me.ClawbackReasonSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClawbackReasonSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Filled lazily so the delegate is allocated once per instance and not on every save.
            If (Me.ClawbackReasonSaveOperationCompleted Is Nothing) Then
                Me.ClawbackReasonSaveOperationCompleted = AddressOf Me.OnClawbackReasonSaveOperationCompleted
            End If
            ' The array stores a reference to dsChanges itself. Leaving that DataSet unchanged
            ' until ClawbackReasonSaveCompleted fires keeps what the server receives predictable.
            Me.InvokeAsync("ClawbackReasonSave", New Object() {dsChanges, strDealerCode}, Me.ClawbackReasonSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion outcome into ClawbackReasonSaveCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnClawbackReasonSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClawbackReasonSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save shows up only through Error here. Unlike the blocking
                ' ClawbackReasonSave, no exception reaches the caller.
                RaiseEvent ClawbackReasonSaveCompleted(Me, New ClawbackReasonSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalePipeLineSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function SalePipeLineSearch(ByVal ChannelID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal WithDetail As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean) As System.Data.DataSet
            ' Five arguments in the fixed order ChannelID, UseDealerPriceasCost, WithDetail,
            ' DealerCode, allownonStaffCommission. Three of them are Booleans, so mixing those up
            ' compiles and serializes without complaint but sends a different request. For
            ' example, True for WithDetail placed in the UseDealerPriceasCost slot still reaches
            ' the server, just under the wrong element.
            Dim results() As Object = Me.Invoke("SalePipeLineSearch", New Object() {ChannelID, UseDealerPriceasCost, WithDetail, DealerCode, allownonStaffCommission})
            ' With Option Strict Off, the CType is still needed to turn the Object in results(0)
            ' into a DataSet reference. A Nothing there yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SalePipeLineSearchAsync(ByVal ChannelID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal WithDetail As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean)
            ' Forwards all five filter values unchanged and adds Nothing as userState.
            Me.SalePipeLineSearchAsync(ChannelID, UseDealerPriceasCost, WithDetail, DealerCode, allownonStaffCommission, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalePipeLineSearchAsync(ByVal ChannelID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal WithDetail As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean, ByVal userState As Object)
            ' The SalePipeLineSearch callback field is shared by every async search on this
            ' instance, and each search is told apart only by its userState.
            If (Me.SalePipeLineSearchOperationCompleted Is Nothing) Then
                Me.SalePipeLineSearchOperationCompleted = AddressOf Me.OnSalePipeLineSearchOperationCompleted
            End If
            ' The array order here must match the blocking SalePipeLineSearch exactly, because
            ' both calls are serialized against the same attributed Function.
            Me.InvokeAsync("SalePipeLineSearch", New Object() {ChannelID, UseDealerPriceasCost, WithDetail, DealerCode, allownonStaffCommission}, Me.SalePipeLineSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalePipeLineSearchOperationCompleted(ByVal arg As Object)
            ' Skips the work when no code has subscribed to SalePipeLineSearchCompleted.
            If (Not (Me.SalePipeLineSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet from a successful search is inside the Results array, at the same
                ' index 0 the blocking call reads.
                RaiseEvent SalePipeLineSearchCompleted(Me, New SalePipeLineSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalePipeLineDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function SalePipeLineDetail(ByVal DetailType As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean) As System.Data.DataSet
            ' DetailType, ChannelID and EmployeeID are adjacent Integers, so a mix-up among them
            ' passes the compiler and the serializer alike. For example, DetailType 2, ChannelID 1
            ' and EmployeeID 40 must be sent as {2, 1, 40, ...}; writing {1, 2, 40, ...} silently
            ' requests detail type 1 for channel 2.
            Dim results() As Object = Me.Invoke("SalePipeLineDetail", New Object() {DetailType, ChannelID, EmployeeID, UseDealerPriceasCost, DealerCode, allownonStaffCommission})
            ' The returned DataSet's tables and columns are whatever the response's embedded
            ' schema describes; this cast does not check them.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SalePipeLineDetailAsync(ByVal DetailType As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean)
            ' Passes Nothing as userState; callers running several detail lookups at once should
            ' use the three-plus-state overload instead.
            Me.SalePipeLineDetailAsync(DetailType, ChannelID, EmployeeID, UseDealerPriceasCost, DealerCode, allownonStaffCommission, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalePipeLineDetailAsync(ByVal DetailType As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal UseDealerPriceasCost As Boolean, ByVal DealerCode As String, ByVal allownonStaffCommission As Boolean, ByVal userState As Object)
            ' Same lazy, once-per-instance callback setup as the other operations.
            If (Me.SalePipeLineDetailOperationCompleted Is Nothing) Then
                Me.SalePipeLineDetailOperationCompleted = AddressOf Me.OnSalePipeLineDetailOperationCompleted
            End If
            ' Six values in signature order. The two Booleans still sit apart here, with
            ' DealerCode between them, as in the blocking call.
            Me.InvokeAsync("SalePipeLineDetail", New Object() {DetailType, ChannelID, EmployeeID, UseDealerPriceasCost, DealerCode, allownonStaffCommission}, Me.SalePipeLineDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalePipeLineDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SalePipeLineDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the detail DataSet from the forwarded Results only after
                ' checking Error and Cancelled.
                RaiseEvent SalePipeLineDetailCompleted(Me, New SalePipeLineDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffHandsetReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function TariffHandsetReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteID As Integer, ByVal RegionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' FromDate and ToDate are serialized as xsd:dateTime values. Neither the range nor
            ' their order is checked here, so a FromDate later than ToDate is sent to the server
            ' as it stands. SiteID, RegionID, HandsetID and TariffID are four adjacent Integers,
            ' so their order matters just as much.
            Dim results() As Object = Me.Invoke("TariffHandsetReport", New Object() {FromDate, ToDate, SiteID, RegionID, HandsetID, TariffID, strDealerCode})
            ' The report comes back as a DataSet at index 0, with Nothing passing through the cast
            ' unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TariffHandsetReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteID As Integer, ByVal RegionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String)
            ' Seven report filters are forwarded unchanged, with Nothing added as userState.
            Me.TariffHandsetReportAsync(FromDate, ToDate, SiteID, RegionID, HandsetID, TariffID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TariffHandsetReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteID As Integer, ByVal RegionID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once and then reused for every TariffHandsetReport request
            ' on this instance.
            If (Me.TariffHandsetReportOperationCompleted Is Nothing) Then
                Me.TariffHandsetReportOperationCompleted = AddressOf Me.OnTariffHandsetReportOperationCompleted
            End If
            ' The two Date values are boxed copies taken at this call, while strDealerCode is
            ' passed as the caller's string reference.
            Me.InvokeAsync("TariffHandsetReport", New Object() {FromDate, ToDate, SiteID, RegionID, HandsetID, TariffID, strDealerCode}, Me.TariffHandsetReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnTariffHandsetReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.TariffHandsetReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when TariffHandsetReportAsync was called, so
                ' handlers on a UI thread may update controls directly.
                RaiseEvent TariffHandsetReportCompleted(Me, New TariffHandsetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPCalculate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function GPCalculate(ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal dtSaleDate As Date, ByVal strDealerCode As String) As Boolean
            ' Sends channel, site, employee, sale date and dealer code, and waits for the server's
            ' Boolean. The three Integer identifiers come first, in that order. dtSaleDate must
            ' stay fourth because position 3 is typed Date.
            Dim results() As Object = Me.Invoke("GPCalculate", New Object() {intChannelID, intSiteID, intEmployeeID, dtSaleDate, strDealerCode})
            ' Only a boxed Boolean is expected at index 0. Any failure to compute has already
            ' surfaced as an exception from Invoke before this line.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPCalculateAsync(ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal dtSaleDate As Date, ByVal strDealerCode As String)
            ' Defaults userState to Nothing for callers that do not need to correlate completions.
            Me.GPCalculateAsync(intChannelID, intSiteID, intEmployeeID, dtSaleDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPCalculateAsync(ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal dtSaleDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPCalculateOperationCompleted Is Nothing) Then
                Me.GPCalculateOperationCompleted = AddressOf Me.OnGPCalculateOperationCompleted
            End If
            ' The background request uses the same five-item order as the blocking GPCalculate, so
            ' both must change together if the signature changes.
            Me.InvokeAsync("GPCalculate", New Object() {intChannelID, intSiteID, intEmployeeID, dtSaleDate, strDealerCode}, Me.GPCalculateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPCalculateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GPCalculateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels inside Results; handlers should treat it as
                ' meaningful only when Error is Nothing and Cancelled is False.
                RaiseEvent GPCalculateCompleted(Me, New GPCalculateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsForCompanyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function GPKeyIndicatorsForCompanyList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments: dtDateFor, intChannelID, LoggingEmpID, strDealerCode. This is the
            ' only key-indicator list call shown with no site argument, so LoggingEmpID sits third
            ' here but fourth in the site, account-management and employee variants.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsForCompanyList", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForCompanyListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Forwards the company-level filters and leaves UserState as Nothing in the completion
            ' event.
            Me.GPKeyIndicatorsForCompanyListAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForCompanyListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPKeyIndicatorsForCompanyListOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsForCompanyListOperationCompleted = AddressOf Me.OnGPKeyIndicatorsForCompanyListOperationCompleted
            End If
            ' The array mirrors the blocking GPKeyIndicatorsForCompanyList order exactly, with the
            ' date first.
            Me.InvokeAsync("GPKeyIndicatorsForCompanyList", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsForCompanyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsForCompanyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GPKeyIndicatorsForCompanyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The company-level DataSet reaches subscribers inside the forwarded Results
                ' array.
                RaiseEvent GPKeyIndicatorsForCompanyListCompleted(Me, New GPKeyIndicatorsForCompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsForSiteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function GPKeyIndicatorsForSiteList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' intSiteID is inserted between intChannelID and LoggingEmpID, so the three Integers
            ' travel in the order channel, site, logging employee. Swapping site and employee
            ' values would still serialize, because both positions are Integer.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsForSiteList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForSiteListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Nothing becomes the userState, as in the other shorter overloads.
            Me.GPKeyIndicatorsForSiteListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForSiteListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPKeyIndicatorsForSiteListOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsForSiteListOperationCompleted = AddressOf Me.OnGPKeyIndicatorsForSiteListOperationCompleted
            End If
            ' Shares its parameter order with GPKeyIndicatorsForAccountManagementList; only the
            ' operation name string differs.
            Me.InvokeAsync("GPKeyIndicatorsForSiteList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsForSiteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsForSiteListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GPKeyIndicatorsForSiteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to GPKeyIndicatorsForSiteListCompleted receive the site-level
                ' DataSet through Results.
                RaiseEvent GPKeyIndicatorsForSiteListCompleted(Me, New GPKeyIndicatorsForSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsForAccountManagementList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function GPKeyIndicatorsForAccountManagementList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same five parameters, in the same order, as GPKeyIndicatorsForSiteList. The server
            ' tells the two apart only by the action URI and operation name, so copying a call
            ' between them requires changing the name in all three places.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsForAccountManagementList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForAccountManagementListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Delegates with a Nothing userState.
            Me.GPKeyIndicatorsForAccountManagementListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForAccountManagementListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPKeyIndicatorsForAccountManagementListOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsForAccountManagementListOperationCompleted = AddressOf Me.OnGPKeyIndicatorsForAccountManagementListOperationCompleted
            End If
            ' The operation name string here must stay identical to the attributed Function's name
            ' and to the SOAP action's last segment, or the metadata lookup fails.
            Me.InvokeAsync("GPKeyIndicatorsForAccountManagementList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsForAccountManagementListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsForAccountManagementListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GPKeyIndicatorsForAccountManagementListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The account-management DataSet arrives through the forwarded Results.
                RaiseEvent GPKeyIndicatorsForAccountManagementListCompleted(Me, New GPKeyIndicatorsForAccountManagementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsForEmployeeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function GPKeyIndicatorsForEmployeeList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six arguments: date, then four Integers (channel, site, employee, logging employee),
            ' then dealer code. intEmployeeID and LoggingEmpID are neighbouring Integers; if they
            ' are swapped, the server receives the logged-in user's ID as the subject employee and
            ' the subject's ID as the logging employee.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsForEmployeeList", New Object() {dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForEmployeeListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState and keeps the six filter values in order.
            Me.GPKeyIndicatorsForEmployeeListAsync(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPKeyIndicatorsForEmployeeListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPKeyIndicatorsForEmployeeListOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsForEmployeeListOperationCompleted = AddressOf Me.OnGPKeyIndicatorsForEmployeeListOperationCompleted
            End If
            ' Same six-item order as the blocking GPKeyIndicatorsForEmployeeList, with both
            ' employee identifiers in their fixed slots.
            Me.InvokeAsync("GPKeyIndicatorsForEmployeeList", New Object() {dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsForEmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsForEmployeeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GPKeyIndicatorsForEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context with the employee-level DataSet inside Results.
                RaiseEvent GPKeyIndicatorsForEmployeeListCompleted(Me, New GPKeyIndicatorsForEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsBestSites", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function GPKeyIndicatorsBestSites(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same four parameters, in the same order, as GPKeyIndicatorsForCompanyList.
            ' This call blocks the calling thread for the whole round trip. With the base class's
            ' default Timeout of 100000 milliseconds, a stalled request can hold that thread for
            ' up to 100 seconds before a WebException is thrown.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsBestSites", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            ' The best-sites DataSet is read from index 0. A Nothing there passes through the
            ' cast, so callers binding it to a view should check it first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
