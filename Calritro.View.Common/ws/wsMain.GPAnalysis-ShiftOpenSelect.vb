' Calls nine remote SOAP operations, each returning a DataSet, through the SoapHttpClientProtocol
' base class. Every operation has three entry points: a blocking function that packs its arguments
' into an object array for Invoke and casts the first returned value, and two Async subs, where
' the shorter one forwards to the longer one with a Nothing user state. The longer Async sub
' creates a SendOrPostCallback on first use, stores it in that operation's field and hands it to
' InvokeAsync. When the call finishes, InvokeAsync runs the matching private handler on the
' synchronization context that was current when the call started. That handler raises the
' operation's Completed event with the results, error, cancellation flag and user state, and drops
' the result when no handler is attached.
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
        ''' Holds the delegate InvokeAsync calls when a GPAnalysis request finishes. It stays
        ''' Nothing until the first GPAnalysisAsync call creates it, and every later call on this
        ''' instance reuses it.
        ''' </summary>
        Private GPAnalysisOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the overload whose client-side message name is GPAnalysis1. It
        ''' is separate from the GPAnalysis field, so each overload raises its own Completed event.
        ''' </summary>
        Private GPAnalysis1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set by GPAnalysisBySaleOrderAsync and read only by that sub when it starts a call.
        ''' </summary>
        Private GPAnalysisBySaleOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback field for GPAnalysisByProductAsync, created lazily in the same way as the
        ''' others.
        ''' </summary>
        Private GPAnalysisByProductOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback field shared by the GPAnalysisConnectionComponentElements Async sub and its
        ''' completion handler.
        ''' </summary>
        Private GPAnalysisConnectionComponentElementsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback field for GPAnalysisByCustomerSourceAsync.
        ''' </summary>
        Private GPAnalysisByCustomerSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback field for ChequeToBeBankedAsync.
        ''' </summary>
        Private ChequeToBeBankedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback field for ShiftToBeBankedAsync.
        ''' </summary>
        Private ShiftToBeBankedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback field for ShiftOpenSelectAsync. Like every field above, it is private
        ''' per-instance state, so separate wsMain instances never share callbacks.
        ''' </summary>
        Private ShiftOpenSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysis", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPAnalysis(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the SOAP description by the method name GPAnalysis and serializes the
            ' 15 values against this function's parameters by position. It blocks until the
            ' response arrives, and it throws a SoapException on a server fault or a WebException
            ' on a transport failure. The array order must match the parameter list exactly,
            ' because two swapped Integer values would still serialize without error.
            Dim results() As Object = Me.Invoke("GPAnalysis", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intAnalysisType, blUseSpPriceAsCost, costCenter, strDealerCode})
            ' The operation has no ByRef outputs, so the response carries only the return value,
            ' at index 0. If the server sends no DataSet element, the cast yields Nothing and
            ' raises no error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strDealerCode As String)
            ' With a Nothing user state, a Completed handler cannot tell overlapping GPAnalysis
            ' calls apart by state.
            Me.GPAnalysisAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intAnalysisType, blUseSpPriceAsCost, costCenter, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use only, so repeated calls share one callback
            ' instead of allocating a new one each time.
            If (Me.GPAnalysisOperationCompleted Is Nothing) Then
                ' Binds to the private handler below, which turns the raw completion argument into
                ' a GPAnalysisCompletedEventArgs.
                Me.GPAnalysisOperationCompleted = AddressOf Me.OnGPAnalysisOperationCompleted
            End If
            ' InvokeAsync returns at once and the callback runs later on the caller's
            ' synchronization context, so a form that calls this receives the event on its own UI
            ' thread. A non-Nothing userState should be unique among calls still pending on this
            ' instance, because the base class tracks pending calls by it.
            Me.InvokeAsync("GPAnalysis", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intAnalysisType, blUseSpPriceAsCost, costCenter, strDealerCode}, Me.GPAnalysisOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the argument InvokeAsync supplies and re-raises it as the GPAnalysisCompleted
        ''' event.
        ''' </summary>
        Private Sub OnGPAnalysisOperationCompleted(ByVal arg As Object)
            ' GPAnalysisCompletedEvent is the hidden delegate field Visual Basic keeps for the
            ' event. Checking it skips building event arguments when no handler is attached, so a
            ' result nobody subscribed to is simply dropped.
            If (Not (Me.GPAnalysisCompletedEvent) Is Nothing) Then
                ' For calls started above, InvokeAsync passes an InvokeCompletedEventArgs to its
                ' callback, so this cast succeeds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are not thrown here. A failed or cancelled call arrives with Error or
                ' Cancelled set, and Results and UserState are passed through unchanged.
                RaiseEvent GPAnalysisCompleted(Me, New GPAnalysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisByCustome", RequestElementName:="GPAnalysisByCustome", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="GPAnalysisByCustomeResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="GPAnalysis1")>  _
        Public Function GPAnalysis(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("GPAnalysisByCustomeResult")> System.Data.DataSet
            ' The name GPAnalysis1 matches the MessageName attribute above, which is how Invoke
            ' tells this nine-argument overload apart from the 15-argument GPAnalysis. On the
            ' wire, the request goes out as the GPAnalysisByCustome element with the SOAP action
            ' named in the attribute.
            Dim results() As Object = Me.Invoke("GPAnalysis1", New Object() {dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, strDealerCode})
            ' The return value is read from the GPAnalysisByCustomeResult element named on the
            ' return type, then cast just as in the other overload.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPAnalysis1Async(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String)
            ' Uses the GPAnalysis1 name because both synchronous overloads are called GPAnalysis,
            ' and the Async subs need distinct names to raise distinct events.
            Me.GPAnalysis1Async(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPAnalysis1Async(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Uses its own field, so a GPAnalysis1 completion never reaches the GPAnalysis
            ' handler.
            If (Me.GPAnalysis1OperationCompleted Is Nothing) Then
                Me.GPAnalysis1OperationCompleted = AddressOf Me.OnGPAnalysis1OperationCompleted
            End If
            ' The string passed to InvokeAsync must be GPAnalysis1, not GPAnalysis. Otherwise the
            ' base class would match the 15-parameter description and reject or mis-map these nine
            ' values.
            Me.InvokeAsync("GPAnalysis1", New Object() {dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, strDealerCode}, Me.GPAnalysis1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that turns a finished GPAnalysis1 call into the GPAnalysis1Completed
        ''' event.
        ''' </summary>
        Private Sub OnGPAnalysis1OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, nothing happens, and the DataSet from a successful call
            ' is discarded.
            If (Not (Me.GPAnalysis1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments get the same four values as every other handler in this
                ' class, so subscribers check Error and Cancelled before using the result.
                RaiseEvent GPAnalysis1Completed(Me, New GPAnalysis1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisBySaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPAnalysisBySaleOrder(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends ten values. Here intEmployeeID comes after the two customer strings, so keep
            ' this array aligned with this function's own list rather than copying another
            ' overload's order. For example, GPAnalysisBySaleOrder(d1, d2, 1, 2, 3, False, ref,
            ' name, 7, code) sends 7 as the ninth element.
            Dim results() As Object = Me.Invoke("GPAnalysisBySaleOrder", New Object() {dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeID, strDealerCode})
            ' The return value sits at index 0 of the response array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisBySaleOrderAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards the ten values unchanged and adds Nothing as the user state.
            Me.GPAnalysisBySaleOrderAsync(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisBySaleOrderAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Delegate created once per instance on the first call.
            If (Me.GPAnalysisBySaleOrderOperationCompleted Is Nothing) Then
                Me.GPAnalysisBySaleOrderOperationCompleted = AddressOf Me.OnGPAnalysisBySaleOrderOperationCompleted
            End If
            ' The argument order repeats that of the blocking function. Changing one without the
            ' other would send values under the wrong element names.
            Me.InvokeAsync("GPAnalysisBySaleOrder", New Object() {dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeID, strDealerCode}, Me.GPAnalysisBySaleOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the caller's synchronization context once the sale-order request completes or
        ''' fails.
        ''' </summary>
        Private Sub OnGPAnalysisBySaleOrderOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field, so event arguments are built only when someone
            ' listens.
            If (Not (Me.GPAnalysisBySaleOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into
                ' GPAnalysisBySaleOrderCompletedEventArgs in that order.
                RaiseEvent GPAnalysisBySaleOrderCompleted(Me, New GPAnalysisBySaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisByProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPAnalysisByProduct(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intGroupType As Integer, ByVal intNoOfRecords As Integer, ByVal blWithReturns As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strCustomer As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends eighteen values, the longest request in this class. intGroupType,
            ' intNoOfRecords and blWithReturns sit between intServiceProviderID and
            ' blUseSpPriceAsCost. Because most of these are Integers, a misplaced value would
            ' still serialize and reach the server in the wrong slot.
            Dim results() As Object = Me.Invoke("GPAnalysisByProduct", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intGroupType, intNoOfRecords, blWithReturns, blUseSpPriceAsCost, costCenter, strCustomer, strDealerCode})
            ' Casts the first response value. A missing result element gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisByProductAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intGroupType As Integer, ByVal intNoOfRecords As Integer, ByVal blWithReturns As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strCustomer As String, ByVal strDealerCode As String)
            ' Shorter overload for callers that do not need to identify the call in the Completed
            ' event.
            Me.GPAnalysisByProductAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intGroupType, intNoOfRecords, blWithReturns, blUseSpPriceAsCost, costCenter, strCustomer, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisByProductAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal intGroupType As Integer, ByVal intNoOfRecords As Integer, ByVal blWithReturns As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal costCenter As Integer, ByVal strCustomer As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation keeps one callback per instance for all product-analysis calls.
            If (Me.GPAnalysisByProductOperationCompleted Is Nothing) Then
                Me.GPAnalysisByProductOperationCompleted = AddressOf Me.OnGPAnalysisByProductOperationCompleted
            End If
            ' Starts the request without blocking. The outcome, including errors, arrives only
            ' through GPAnalysisByProductCompleted.
            Me.InvokeAsync("GPAnalysisByProduct", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, intGroupType, intNoOfRecords, blWithReturns, blUseSpPriceAsCost, costCenter, strCustomer, strDealerCode}, Me.GPAnalysisByProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class callback to the typed product-analysis event.
        ''' </summary>
        Private Sub OnGPAnalysisByProductOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no result.
            If (Not (Me.GPAnalysisByProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error through rather than throwing, so handlers must check it before they
                ' use the result.
                RaiseEvent GPAnalysisByProductCompleted(Me, New GPAnalysisByProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisConnectionComponentElements", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPAnalysisConnectionComponentElements(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends twelve values: the date range, nine Integer filters and strDealerCode, with no
            ' analysis type, cost centre or price flag.
            Dim results() As Object = Me.Invoke("GPAnalysisConnectionComponentElements", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, strDealerCode})
            ' The return value is the first and only element of the response array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisConnectionComponentElementsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as the user state and delegates to the full overload.
            Me.GPAnalysisConnectionComponentElementsAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisConnectionComponentElementsAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on first use, and reused afterwards by this instance.
            If (Me.GPAnalysisConnectionComponentElementsOperationCompleted Is Nothing) Then
                Me.GPAnalysisConnectionComponentElementsOperationCompleted = AddressOf Me.OnGPAnalysisConnectionComponentElementsOperationCompleted
            End If
            ' Each parameter name becomes a child element of the wrapped request, so the names and
            ' the order here must match what the service expects.
            Me.InvokeAsync("GPAnalysisConnectionComponentElements", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, strDealerCode}, Me.GPAnalysisConnectionComponentElementsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the finished ConnectionComponentElements request.
        ''' </summary>
        Private Sub OnGPAnalysisConnectionComponentElementsOperationCompleted(ByVal arg As Object)
            ' Skips the work when the Completed event has no handlers.
            If (Not (Me.GPAnalysisConnectionComponentElementsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array along with the error,
                ' cancellation flag and user state.
                RaiseEvent GPAnalysisConnectionComponentElementsCompleted(Me, New GPAnalysisConnectionComponentElementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisByCustomerSource", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GPAnalysisByCustomerSource(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal blUseSpPrice As Boolean, ByVal intCustomerSourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends eight values. This request has no region filter, and its price flag is named
            ' blUseSpPrice rather than blUseSpPriceAsCost. The element names on the wire follow
            ' these parameter names.
            Dim results() As Object = Me.Invoke("GPAnalysisByCustomerSource", New Object() {dtDateFrom, dtDateTo, intChannelID, intSiteID, intEmployeeID, blUseSpPrice, intCustomerSourceID, strDealerCode})
            ' Same cast as the other operations. A non-DataSet value would raise an
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisByCustomerSourceAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal blUseSpPrice As Boolean, ByVal intCustomerSourceID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.GPAnalysisByCustomerSourceAsync(dtDateFrom, dtDateTo, intChannelID, intSiteID, intEmployeeID, blUseSpPrice, intCustomerSourceID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GPAnalysisByCustomerSourceAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal blUseSpPrice As Boolean, ByVal intCustomerSourceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per instance, built the first time an async customer-source call is
            ' made.
            If (Me.GPAnalysisByCustomerSourceOperationCompleted Is Nothing) Then
                Me.GPAnalysisByCustomerSourceOperationCompleted = AddressOf Me.OnGPAnalysisByCustomerSourceOperationCompleted
            End If
            ' The values are sent in the blocking function's parameter order, and the completion
            ' goes to OnGPAnalysisByCustomerSourceOperationCompleted.
            Me.InvokeAsync("GPAnalysisByCustomerSource", New Object() {dtDateFrom, dtDateTo, intChannelID, intSiteID, intEmployeeID, blUseSpPrice, intCustomerSourceID, strDealerCode}, Me.GPAnalysisByCustomerSourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion argument into the customer-source Completed event.
        ''' </summary>
        Private Sub OnGPAnalysisByCustomerSourceOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the finished call is ignored.
            If (Not (Me.GPAnalysisByCustomerSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancellation state travel inside the event arguments instead of
                ' being thrown.
                RaiseEvent GPAnalysisByCustomerSourceCompleted(Me, New GPAnalysisByCustomerSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChequeToBeBanked", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChequeToBeBanked(ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only two values. In the Wrapped literal style, each parameter name becomes an
            ' element name, so renaming SiteID or strDealerCode would change the request the
            ' server receives. For example, ChequeToBeBanked(12, code) sends {12, code}.
            Dim results() As Object = Me.Invoke("ChequeToBeBanked", New Object() {SiteID, strDealerCode})
            ' The result is taken from index 0 and cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChequeToBeBankedAsync(ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Convenience overload with no user state.
            Me.ChequeToBeBankedAsync(SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChequeToBeBankedAsync(ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built once, then reused for every async cheque request on this
            ' instance.
            If (Me.ChequeToBeBankedOperationCompleted Is Nothing) Then
                Me.ChequeToBeBankedOperationCompleted = AddressOf Me.OnChequeToBeBankedOperationCompleted
            End If
            ' Returns immediately. The DataSet arrives later through ChequeToBeBankedCompleted.
            Me.InvokeAsync("ChequeToBeBanked", New Object() {SiteID, strDealerCode}, Me.ChequeToBeBankedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that runs on the context captured when the call started.
        ''' </summary>
        Private Sub OnChequeToBeBankedOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.ChequeToBeBankedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results, Error, Cancelled and UserState values are forwarded unchanged.
                RaiseEvent ChequeToBeBankedCompleted(Me, New ChequeToBeBankedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftToBeBanked", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftToBeBanked(ByVal SiteID As Integer, ByVal bDoNotUsePutAway As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends three values, with the Boolean bDoNotUsePutAway between the site and the
            ' dealer code. For example, ShiftToBeBanked(4, True, code) sends {4, True, code}.
            Dim results() As Object = Me.Invoke("ShiftToBeBanked", New Object() {SiteID, bDoNotUsePutAway, strDealerCode})
            ' Single return value at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftToBeBankedAsync(ByVal SiteID As Integer, ByVal bDoNotUsePutAway As Boolean, ByVal strDealerCode As String)
            ' Calls the full overload with Nothing as the user state.
            Me.ShiftToBeBankedAsync(SiteID, bDoNotUsePutAway, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftToBeBankedAsync(ByVal SiteID As Integer, ByVal bDoNotUsePutAway As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created only when the field is still Nothing.
            If (Me.ShiftToBeBankedOperationCompleted Is Nothing) Then
                Me.ShiftToBeBankedOperationCompleted = AddressOf Me.OnShiftToBeBankedOperationCompleted
            End If
            ' The parameter order must match the blocking function's order.
            Me.InvokeAsync("ShiftToBeBanked", New Object() {SiteID, bDoNotUsePutAway, strDealerCode}, Me.ShiftToBeBankedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished ShiftToBeBanked call and raises its typed event.
        ''' </summary>
        Private Sub OnShiftToBeBankedOperationCompleted(ByVal arg As Object)
            ' Without a handler, the completion is discarded.
            If (Not (Me.ShiftToBeBankedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes failures through in Error rather than throwing.
                RaiseEvent ShiftToBeBankedCompleted(Me, New ShiftToBeBankedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShiftOpenSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftOpenSelect(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends four values in the order ShiftID, SiteID, WorkstationID, strDealerCode. All
            ' three IDs are Integers, so a swap would go unnoticed until the server answered.
            Dim results() As Object = Me.Invoke("ShiftOpenSelect", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode})
            ' The DataSet is the first and only response value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShiftOpenSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            ' No user state, so the Completed handler gets Nothing in UserState.
            Me.ShiftOpenSelectAsync(ShiftID, SiteID, WorkstationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShiftOpenSelectAsync(ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and then reused.
            If (Me.ShiftOpenSelectOperationCompleted Is Nothing) Then
                Me.ShiftOpenSelectOperationCompleted = AddressOf Me.OnShiftOpenSelectOperationCompleted
            End If
            ' Starts the shift request in the background. Completion is marshalled back to the
            ' calling context.
            Me.InvokeAsync("ShiftOpenSelect", New Object() {ShiftID, SiteID, WorkstationID, strDealerCode}, Me.ShiftOpenSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last of the nine handlers, with the same shape as the others.
        ''' </summary>
        Private Sub OnShiftOpenSelectOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when ShiftOpenSelectCompleted has no handlers.
            If (Not (Me.ShiftOpenSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the raw results, error, cancellation flag and the user
                ' state given to ShiftOpenSelectAsync.
                RaiseEvent ShiftOpenSelectCompleted(Me, New ShiftOpenSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
