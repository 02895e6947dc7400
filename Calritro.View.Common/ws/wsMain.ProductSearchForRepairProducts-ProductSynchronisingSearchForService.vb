' Acts as the client side of a SOAP service, exposing several product searches, a repair-order
' gross profit analysis and an export column list. Each is offered as a blocking function and as a
' pair of Async subs that return at once and later raise a Completed event. The blocking function
' packs its arguments into an object array in parameter order, sends them through the base class
' Invoke, and casts the first returned element to a DataSet. The short Async overload forwards
' Nothing as userState to the long one, which creates the operation's callback field on first use
' and hands it to InvokeAsync. When the call ends, the private On…OperationCompleted handler wraps
' the base InvokeCompletedEventArgs in a typed args object and raises the matching event, but only
' if it has subscribers.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Completion callback for ProductSearchForRepairProductsAsync; it stays Nothing until the
        ''' first asynchronous call and then points at
        ''' OnProductSearchForRepairProductsOperationCompleted for the life of this proxy, so later
        ''' calls reuse one delegate instead of allocating a new one.
        ''' </summary>
        Private ProductSearchForRepairProductsOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Same lazily created callback pattern, for GPAnalysisByRepairOrderAsync.
        ''' </summary>
        Private GPAnalysisByRepairOrderOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Callback for ProductSynchronisingSearchAsync, the eleven-parameter overload of
        ''' ProductSynchronisingSearch.
        ''' </summary>
        Private ProductSynchronisingSearchOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Callback for ProductSearchForProductSetup1Async, kept apart from the handler that raises
        ''' ProductSearchForProductSetupCompleted so the two operations raise different events.
        ''' </summary>
        Private ProductSearchForProductSetup1OperationCompleted As System.Threading.SendOrPostCallback

        Private ProductSearchForSaleOrderPOOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Callback for ExportFileColumnListAsync.
        ''' </summary>
        Private ExportFileColumnListOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Callback for ProductSynchronisingSearch1Async, the ten-parameter overload whose
        ''' MessageName carries the 1 suffix.
        ''' </summary>
        Private ProductSynchronisingSearch1OperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Callback for ProductSynchronisingSearchForServiceAsync.
        ''' </summary>
        Private ProductSynchronisingSearchForServiceOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Raises ProductSearchForProductSetupCompleted for a finished asynchronous
        ''' ProductSearchForProductSetup call. It is the target of a SendOrPostCallback, so its
        ''' argument arrives typed as Object and is cast back below; anything other than
        ''' InvokeCompletedEventArgs would fail with InvalidCastException.
        ''' </summary>
        Private Sub OnProductSearchForProductSetupOperationCompleted(ByVal arg As Object)
            ' ProductSearchForProductSetupCompletedEvent is the hidden delegate field VB creates
            ' for the event. With no subscribers it is Nothing, and the result is dropped without
            ' building event args.
            If (Not (Me.ProductSearchForProductSetupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed across as received, so a
                ' failed call reaches subscribers through Error rather than as a thrown exception.
                RaiseEvent ProductSearchForProductSetupCompleted(Me, New ProductSearchForProductSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The first attribute argument is the SOAPAction value. With Wrapped style, the request is
        ''' one element named after the operation, with one child per parameter, and the reply is
        ''' read from the matching Response element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForRepairProducts", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSearchForRepairProducts(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal bOnlyTrackable As Boolean, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array must list values in the declared parameter order, because they are matched
            ' to parameter elements by position. Swapping SupplierID and ProductCategoryID, both
            ' Integer, would compile and send the wrong filters without error. The string is the
            ' key Invoke uses to find the SOAP settings above.
            Dim results() As Object = Me.Invoke("ProductSearchForRepairProducts", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, bOnlyTrackable, ProductTypeID, strDealerCode})
            ' The operation returns one value, at index 0. A reply that deserialises to Nothing
            ' comes back as Nothing, and a SOAP fault is thrown by Invoke before this line runs.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking. Passing Nothing as userState means the
        ''' Completed event cannot tell this call apart from others that also had no state.
        ''' </summary>
        Public Overloads Sub ProductSearchForRepairProductsAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal bOnlyTrackable As Boolean, ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            Me.ProductSearchForRepairProductsAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, bOnlyTrackable, ProductTypeID, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' Returns as soon as the request is queued, and the DataSet arrives later through
        ''' ProductSearchForRepairProductsCompleted. userState comes back in UserState, so a caller
        ''' running several searches can match each result to its request or cancel one through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub ProductSearchForRepairProductsAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal bOnlyTrackable As Boolean, ByVal ProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous call and kept in the field, so
            ' every later call of this operation reuses the same delegate.
            If (Me.ProductSearchForRepairProductsOperationCompleted Is Nothing) Then
                Me.ProductSearchForRepairProductsOperationCompleted = AddressOf Me.OnProductSearchForRepairProductsOperationCompleted
            End If
            ' Uses the same operation key and argument order as the blocking call. InvokeAsync
            ' posts the callback through the synchronization context current at this point, so in
            ' a UI the event is raised on the thread that started the call.
            Me.InvokeAsync("ProductSearchForRepairProducts", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, bOnlyTrackable, ProductTypeID, strDealerCode}, Me.ProductSearchForRepairProductsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Same pattern as the handler above, for ProductSearchForRepairProducts.
        ''' </summary>
        Private Sub OnProductSearchForRepairProductsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the finished result is discarded here.
            If (Not (Me.ProductSearchForRepairProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchForRepairProductsCompleted(Me, New ProductSearchForRepairProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Dates are serialised as XML date-time text, so the time of day in dtDateFrom and
        ''' dtDateTo is sent as well as the day.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPAnalysisByRepairOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPAnalysisByRepairOrder(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal costCenter As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sixteen values in declared order: both dates, region, site, analysis type, the cost
            ' flag, customer reference and name, employee group, employee, product, category,
            ' department, service provider, costCenter and strDealerCode. A parameter change means
            ' editing the signature and this array together.
            Dim results() As Object = Me.Invoke("GPAnalysisByRepairOrder", New Object() {dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, costCenter, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub GPAnalysisByRepairOrderAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal costCenter As Integer, ByVal strDealerCode As String)
            Me.GPAnalysisByRepairOrderAsync(dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, costCenter, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' The async overload fills its callback field before the first InvokeAsync, so the handler
        ''' is in place when the reply arrives.
        ''' </summary>
        Public Overloads Sub GPAnalysisByRepairOrderAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intProductID As Integer, ByVal intProductCategoryID As Integer, ByVal intProductDepartmentID As Integer, ByVal intServiceProviderID As Integer, ByVal costCenter As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPAnalysisByRepairOrderOperationCompleted Is Nothing) Then
                Me.GPAnalysisByRepairOrderOperationCompleted = AddressOf Me.OnGPAnalysisByRepairOrderOperationCompleted
            End If
            ' The argument array here must stay identical in order to the one in the blocking
            ' GPAnalysisByRepairOrder.
            Me.InvokeAsync("GPAnalysisByRepairOrder", New Object() {dtDateFrom, dtDateTo, intRegionID, intSiteID, intAnalysisType, blUseSpPriceAsCost, strCustomerRef, strCustomerName, intEmployeeGroupID, intEmployeeID, intProductID, intProductCategoryID, intProductDepartmentID, intServiceProviderID, costCenter, strDealerCode}, Me.GPAnalysisByRepairOrderOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises GPAnalysisByRepairOrderCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGPAnalysisByRepairOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.GPAnalysisByRepairOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPAnalysisByRepairOrderCompleted(Me, New GPAnalysisByRepairOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This overload's local key is ProductSynchronisingSearch, but RequestElementName,
        ''' ResponseElementName and the return XmlElementAttribute send it on the wire as
        ''' ProductSynchronisingSearch01. The ten-parameter overload further down has the local key
        ''' ProductSynchronisingSearch1 and the wire name ProductSynchronisingSearch, so the
        ''' suffixes run opposite ways.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSearch01", RequestElementName:="ProductSynchronisingSearch01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSynchronisingSearch01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSynchronisingSearch(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSynchronisingSearch01Result")> System.Data.DataSet
            ' No MessageName is set on this overload, so its Invoke key is the plain method name.
            ' It must differ from the other overload's key, or Invoke could not tell them apart.
            Dim results() As Object = Me.Invoke("ProductSynchronisingSearch", New Object() {sNameORProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, iDeptID, iCatID, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Asynchronous form of the eleven-parameter overload, which takes name or product code in
        ''' one string and adds department and category filters.
        ''' </summary>
        Public Overloads Sub ProductSynchronisingSearchAsync(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String)
            Me.ProductSynchronisingSearchAsync(sNameORProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, iDeptID, iCatID, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' Fills the callback field on first use, then sends the request.
        ''' </summary>
        Public Overloads Sub ProductSynchronisingSearchAsync(ByVal sNameORProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal iDeptID As Integer, ByVal iCatID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSynchronisingSearchOperationCompleted Is Nothing) Then
                Me.ProductSynchronisingSearchOperationCompleted = AddressOf Me.OnProductSynchronisingSearchOperationCompleted
            End If
            ' The key and argument order match the blocking overload at the top of this pair, not
            ' the ten-parameter one.
            Me.InvokeAsync("ProductSynchronisingSearch", New Object() {sNameORProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, iDeptID, iCatID, strDealerCode}, Me.ProductSynchronisingSearchOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ProductSynchronisingSearchCompleted, which belongs only to the eleven-parameter
        ''' overload.
        ''' </summary>
        Private Sub OnProductSynchronisingSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSynchronisingSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSynchronisingSearchCompleted(Me, New ProductSynchronisingSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action, request element and response element on the wire all use
        ''' ProductSearchForProductSetupTangibleOnly. The MessageName sets the local key
        ''' ProductSearchForProductSetup1, and the result is read from
        ''' ProductSearchForProductSetupTangibleOnlyResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForProductSetupTangibleOn" & _
            "ly", RequestElementName:="ProductSearchForProductSetupTangibleOnly", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchForProductSetupTangibleOnlyResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchForProductSetup1")> _
        Public Function ProductSearchForProductSetup(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchForProductSetupTangibleOnlyResult")> System.Data.DataSet
            ' Invoke finds operations by MessageName when one is set, so the key here is
            ' ProductSearchForProductSetup1 rather than the method name.
            Dim results() As Object = Me.Invoke("ProductSearchForProductSetup1", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' The async method, callback field and event all use the suffixed name
        ''' ProductSearchForProductSetup1, which keeps them apart from
        ''' ProductSearchForProductSetupCompleted raised at the top of this class.
        ''' </summary>
        Public Overloads Sub ProductSearchForProductSetup1Async(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String)
            Me.ProductSearchForProductSetup1Async(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy callback set-up as the other async overloads, for this operation's own field.
        ''' </summary>
        Public Overloads Sub ProductSearchForProductSetup1Async(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal bShowAll As Boolean, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchForProductSetup1OperationCompleted Is Nothing) Then
                Me.ProductSearchForProductSetup1OperationCompleted = AddressOf Me.OnProductSearchForProductSetup1OperationCompleted
            End If
            ' Eleven values, ending with bOnlyTangible and strDealerCode, in the same order as the
            ' blocking call.
            Me.InvokeAsync("ProductSearchForProductSetup1", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, bShowAll, SiteID, bOnlyTangible, strDealerCode}, Me.ProductSearchForProductSetup1OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ProductSearchForProductSetup1Completed, not
        ''' ProductSearchForProductSetupCompleted.
        ''' </summary>
        Private Sub OnProductSearchForProductSetup1OperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchForProductSetup1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchForProductSetup1Completed(Me, New ProductSearchForProductSetup1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Compared with the repair-product search, this drops bShowAll, bOnlyTrackable and
        ''' ProductTypeID and adds strSaleOrderIDs as one string. Positions in the array follow that
        ''' shorter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchForSaleOrderPO", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSearchForSaleOrderPO(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strSaleOrderIDs As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' SiteID sits directly after ManufactureID here because bShowAll is absent. Copying an
            ' array from another search would shift every later value.
            Dim results() As Object = Me.Invoke("ProductSearchForSaleOrderPO", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, SiteID, bOnlyTangible, strSaleOrderIDs, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSearchForSaleOrderPOAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strSaleOrderIDs As String, ByVal strDealerCode As String)
            Me.ProductSearchForSaleOrderPOAsync(SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, SiteID, bOnlyTangible, strSaleOrderIDs, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' The async overload with userState creates the callback on first use.
        ''' </summary>
        Public Overloads Sub ProductSearchForSaleOrderPOAsync(ByVal SearchString As String, ByVal SupplierID As Integer, ByVal AccountCode As String, ByVal IsActive As Boolean, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal ManufactureID As Integer, ByVal SiteID As Integer, ByVal bOnlyTangible As Boolean, ByVal strSaleOrderIDs As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchForSaleOrderPOOperationCompleted Is Nothing) Then
                Me.ProductSearchForSaleOrderPOOperationCompleted = AddressOf Me.OnProductSearchForSaleOrderPOOperationCompleted
            End If
            ' Argument order matches ProductSearchForSaleOrderPO exactly.
            Me.InvokeAsync("ProductSearchForSaleOrderPO", New Object() {SearchString, SupplierID, AccountCode, IsActive, ProductCategoryID, DepartmentID, ManufactureID, SiteID, bOnlyTangible, strSaleOrderIDs, strDealerCode}, Me.ProductSearchForSaleOrderPOOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ProductSearchForSaleOrderPOCompleted when subscribed.
        ''' </summary>
        Private Sub OnProductSearchForSaleOrderPOOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchForSaleOrderPOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchForSaleOrderPOCompleted(Me, New ProductSearchForSaleOrderPOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The smallest request in the class, sending only the export file type and the dealer
        ''' code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExportFileColumnList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ExportFileColumnList(ByVal ExportFileTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ExportFileTypeID goes first and strDealerCode second, matching the signature.
            Dim results() As Object = Me.Invoke("ExportFileColumnList", New Object() {ExportFileTypeID, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub ExportFileColumnListAsync(ByVal ExportFileTypeID As Integer, ByVal strDealerCode As String)
            Me.ExportFileColumnListAsync(ExportFileTypeID, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' Creates the callback on first use, then queues the request.
        ''' </summary>
        Public Overloads Sub ExportFileColumnListAsync(ByVal ExportFileTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ExportFileColumnListOperationCompleted Is Nothing) Then
                Me.ExportFileColumnListOperationCompleted = AddressOf Me.OnExportFileColumnListOperationCompleted
            End If
            Me.InvokeAsync("ExportFileColumnList", New Object() {ExportFileTypeID, strDealerCode}, Me.ExportFileColumnListOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ExportFileColumnListCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnExportFileColumnListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportFileColumnListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportFileColumnListCompleted(Me, New ExportFileColumnListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This overload takes sName and sProductCode separately and has no department or category
        ''' filters. Its MessageName ProductSynchronisingSearch1 is the local key, while the wire
        ''' action and element names are ProductSynchronisingSearch.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSynchronisingSearch1"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSearch", RequestElementName:="ProductSynchronisingSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSynchronisingSearchResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSynchronisingSearch(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSynchronisingSearchResult")> System.Data.DataSet
            ' The key must stay ProductSynchronisingSearch1 to match the MessageName. The plain
            ' method name would pick the settings of the eleven-parameter overload, whose
            ' parameter list does not fit these ten values.
            Dim results() As Object = Me.Invoke("ProductSynchronisingSearch1", New Object() {sName, sProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Asynchronous methods cannot share a name between the two overloads, so this one carries
        ''' the suffix; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSynchronisingSearch1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
            Me.ProductSynchronisingSearch1Async(sName, sProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' Uses its own callback field, separate from the eleven-parameter overload, so each raises
        ''' its own event.
        ''' </summary>
        Public Overloads Sub ProductSynchronisingSearch1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sSupplierIDList As String, ByVal iProductClassID As Integer, ByVal iProductTypeID As Integer, ByVal iManufacturerID As Integer, ByVal bActiveOnly As Boolean, ByVal ModifiedDate As Date, ByVal SearchingDealerCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSynchronisingSearch1OperationCompleted Is Nothing) Then
                Me.ProductSynchronisingSearch1OperationCompleted = AddressOf Me.OnProductSynchronisingSearch1OperationCompleted
            End If
            ' Ten values in declared order; sName comes before sProductCode.
            Me.InvokeAsync("ProductSynchronisingSearch1", New Object() {sName, sProductCode, sSupplierIDList, iProductClassID, iProductTypeID, iManufacturerID, bActiveOnly, ModifiedDate, SearchingDealerCode, strDealerCode}, Me.ProductSynchronisingSearch1OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ProductSynchronisingSearch1Completed when a handler is attached.
        ''' </summary>
        Private Sub OnProductSynchronisingSearch1OperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSynchronisingSearch1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSynchronisingSearch1Completed(Me, New ProductSynchronisingSearch1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Both dealerCode and strDealerCode are sent, in positions two and four, so a value passed
        ''' in the wrong slot is not caught.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSynchronisingSearchForService", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSynchronisingSearchForService(ByVal ProductIDs As String, ByVal dealerCode As String, ByVal mDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' ProductIDs is a single string, so any list format is left to the caller and the
            ' server.
            Dim results() As Object = Me.Invoke("ProductSynchronisingSearchForService", New Object() {ProductIDs, dealerCode, mDate, strDealerCode})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSynchronisingSearchForServiceAsync(ByVal ProductIDs As String, ByVal dealerCode As String, ByVal mDate As Date, ByVal strDealerCode As String)
            Me.ProductSynchronisingSearchForServiceAsync(ProductIDs, dealerCode, mDate, strDealerCode, Nothing)
        End Sub

        ''' <summary>
        ''' The callback is created on first use, then the request is queued with userState.
        ''' </summary>
        Public Overloads Sub ProductSynchronisingSearchForServiceAsync(ByVal ProductIDs As String, ByVal dealerCode As String, ByVal mDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSynchronisingSearchForServiceOperationCompleted Is Nothing) Then
                Me.ProductSynchronisingSearchForServiceOperationCompleted = AddressOf Me.OnProductSynchronisingSearchForServiceOperationCompleted
            End If
            ' Same four values and order as the blocking call.
            Me.InvokeAsync("ProductSynchronisingSearchForService", New Object() {ProductIDs, dealerCode, mDate, strDealerCode}, Me.ProductSynchronisingSearchForServiceOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ProductSynchronisingSearchForServiceCompleted only when subscribed. Results,
        ''' Error, Cancelled and UserState pass through as received.
        ''' </summary>
        Private Sub OnProductSynchronisingSearchForServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSynchronisingSearchForServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSynchronisingSearchForServiceCompleted(Me, New ProductSynchronisingSearchForServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
