' Calls remote SOAP operations on a web service from the client side. Each operation is reached
' through a blocking function, an event-based asynchronous pair, or both. A blocking call packs
' its arguments into an object array in parameter order, passes it to the inherited Invoke, and
' casts the first returned element to the declared type. An asynchronous call creates one callback
' delegate per operation on first use and caches it, then hands it to InvokeAsync with an optional
' caller token. That callback turns the completion data into typed event arguments and raises the
' operation's Completed event, but only when a handler is attached.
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
        ''' Each of these fields holds the delegate given to InvokeAsync for one operation. It stays
        ''' Nothing until the first asynchronous call for that operation, then is reused for every
        ''' later call on the same proxy instance, so repeated calls do not build a new delegate.
        ''' </summary>
        Private HandsetTariffMatrixListForPivotOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegeneratecombinationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandsetTariffPriceCommissionCashBackListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandsetTariffPriceCommissionCashBackListRetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleHandsetTariffServiceProviderListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckSaleOrderAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderSearchAltOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Forwards all fifteen arguments with a Nothing user token, so the completion event
        ''' carries no caller state for telling several pending calls apart.
        ''' </summary>
        Public Overloads Sub HandsetTariffMatrixListForPivotAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer)
            Me.HandsetTariffMatrixListForPivotAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, bIsInMatrix, bIsInHandsetTariffRestriction, EmployeeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is started, and the outcome arrives later through
        ''' HandsetTariffMatrixListForPivotCompleted. userState comes back unchanged in the event's
        ''' UserState, and it is the token a caller passes to CancelAsync to stop this particular
        ''' call.
        ''' </summary>
        Public Overloads Sub HandsetTariffMatrixListForPivotAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer, ByVal userState As Object)
            If (Me.HandsetTariffMatrixListForPivotOperationCompleted Is Nothing) Then
                Me.HandsetTariffMatrixListForPivotOperationCompleted = AddressOf Me.OnHandsetTariffMatrixListForPivotOperationCompleted
            End If
            ' Values are listed in the same order as the parameters, because the request body is
            ' built from this array by position.
            Me.InvokeAsync("HandsetTariffMatrixListForPivot", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, bIsInMatrix, bIsInHandsetTariffRestriction, EmployeeID}, Me.HandsetTariffMatrixListForPivotOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the call finishes, on the synchronization context that was current when
        ''' InvokeAsync was called, such as a Windows Forms UI thread, so handlers there can update
        ''' controls directly.
        ''' </summary>
        Private Sub OnHandsetTariffMatrixListForPivotOperationCompleted(ByVal arg As Object)
            ' VB creates the hidden delegate field HandsetTariffMatrixListForPivotCompletedEvent
            ' for the event. It is Nothing when no one has subscribed, and in that case the
            ' response, including any error, is dropped silently.
            If (Not (Me.HandsetTariffMatrixListForPivotCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs here. Results holds the
                ' deserialized response values, Error holds any exception from the call, and
                ' Cancelled tells whether CancelAsync stopped it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This proxy is the sender, so one handler shared by several proxies can tell
                ' which one completed.
                RaiseEvent HandsetTariffMatrixListForPivotCompleted(Me, New HandsetTariffMatrixListForPivotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the wire format. The action string and both namespaces must match
        ''' the service description exactly. Literal sends plain schema XML instead of SOAP
        ''' encoding, and Wrapped places all eight parameters inside one element named after the
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Regeneratecombinations", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Regeneratecombinations(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke blocks the calling thread until the response arrives or the request times
            ' out. A server fault is thrown as SoapException and a transport failure as
            ' WebException, so in both cases the Return below is never reached.
            Dim results() As Object = Me.Invoke("Regeneratecombinations", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode})
            ' Element 0 is the return value. It is already deserialized as Boolean because the
            ' response is read using this function's return type, and any out parameters would
            ' follow at higher indexes.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. A caller that starts several regenerations at once through
        ''' this form cannot match each completion to its request, because responses may come back
        ''' in any order.
        ''' </summary>
        Public Overloads Sub RegeneratecombinationsAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal strDealerCode As String)
            Me.RegeneratecombinationsAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of Regeneratecombinations. The eight arguments travel in the same
        ''' order as in the blocking call, and the Boolean result is read later from the event
        ''' arguments instead of being returned.
        ''' </summary>
        Public Overloads Sub RegeneratecombinationsAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.RegeneratecombinationsOperationCompleted Is Nothing) Then
                Me.RegeneratecombinationsOperationCompleted = AddressOf Me.OnRegeneratecombinationsOperationCompleted
            End If
            ' The string must equal the name of the attributed Regeneratecombinations function
            ' above, because the base class looks up that function's SOAP metadata by name to
            ' serialize the array. Renaming one without the other breaks the call at run time.
            Me.InvokeAsync("Regeneratecombinations", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode}, Me.RegeneratecombinationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegeneratecombinationsOperationCompleted(ByVal arg As Object)
            ' The event is skipped when no handler is attached, so subscribe to
            ' RegeneratecombinationsCompleted before calling RegeneratecombinationsAsync or the
            ' outcome is lost.
            If (Not (Me.RegeneratecombinationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data is copied into RegeneratecombinationsCompletedEventArgs
                ' without change, and subscribers read it from there instead of from the raw
                ' object array.
                RaiseEvent RegeneratecombinationsCompleted(Me, New RegeneratecombinationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two literals joined with &amp;. The pieces must join
        ''' with no extra characters, since any change alters the action the server dispatches on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteListWithSupp"& _ 
            "lier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleHandsetTariffMatrixByteListWithSupplier(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Twelve values are sent, with SupplierID between strDealerCode and
            ' bAllowNonSaleStaffCommission. Adding or moving a parameter means changing the
            ' signature and this array together.
            Dim results() As Object = Me.Invoke("SaleHandsetTariffMatrixByteListWithSupplier", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, SupplierID, bAllowNonSaleStaffCommission})
            ' The return type is marked base64Binary, so the serializer has already decoded the
            ' response text into a Byte array. The proxy passes it through without interpreting
            ' its contents.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with userState Nothing. This form suits callers that run
        ''' one request at a time and never cancel.
        ''' </summary>
        Public Overloads Sub SaleHandsetTariffMatrixByteListWithSupplierAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean)
            Me.SaleHandsetTariffMatrixByteListWithSupplierAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, SupplierID, bAllowNonSaleStaffCommission, Nothing)
        End Sub
        
        Public Overloads Sub SaleHandsetTariffMatrixByteListWithSupplierAsync(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal userState As Object)
            ' Each operation has its own cached field, so completions of different operations
            ' never share a callback and cannot raise each other's events.
            If (Me.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted Is Nothing) Then
                Me.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted = AddressOf Me.OnSaleHandsetTariffMatrixByteListWithSupplierOperationCompleted
            End If
            ' The array must mirror the twelve parameters of the blocking function in the same
            ' order, because serialization follows that function's signature element by element.
            Me.InvokeAsync("SaleHandsetTariffMatrixByteListWithSupplier", New Object() {CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, SupplierID, bAllowNonSaleStaffCommission}, Me.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleHandsetTariffMatrixByteListWithSupplierOperationCompleted(ByVal arg As Object)
            ' When no SaleHandsetTariffMatrixByteListWithSupplierCompleted handler exists, the
            ' decoded bytes and any error are discarded here.
            If (Not (Me.SaleHandsetTariffMatrixByteListWithSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on in that order to the typed
                ' event arguments for this operation.
                RaiseEvent SaleHandsetTariffMatrixByteListWithSupplierCompleted(Me, New SaleHandsetTariffMatrixByteListWithSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped like the other operations. The action string is again split
        ''' across two literals that must join exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceCommissionCashBackLis"& _ 
            "t", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffPriceCommissionCashBackList(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five values are sent. On the wire this operation and its Retail variant below differ
            ' only by name and by the iItemSupplierID and bIsContract values the variant adds.
            Dim results() As Object = Me.Invoke("HandsetTariffPriceCommissionCashBackList", New Object() {SiteID, iHandsetID, iTariffID, iSupplierID, strDealerCode})
            ' The DataSet is rebuilt from the schema and data carried in the response, so its
            ' tables and columns are whatever the server sent. Callers should check the table
            ' count before indexing into it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HandsetTariffPriceCommissionCashBackListAsync(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Same five arguments forwarded with no caller token.
            Me.HandsetTariffPriceCommissionCashBackListAsync(SiteID, iHandsetID, iTariffID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffPriceCommissionCashBackListAsync(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only and is kept for the life
            ' of this proxy.
            If (Me.HandsetTariffPriceCommissionCashBackListOperationCompleted Is Nothing) Then
                Me.HandsetTariffPriceCommissionCashBackListOperationCompleted = AddressOf Me.OnHandsetTariffPriceCommissionCashBackListOperationCompleted
            End If
            ' The order here must match the blocking function's parameter list, with SiteID first
            ' and strDealerCode last.
            Me.InvokeAsync("HandsetTariffPriceCommissionCashBackList", New Object() {SiteID, iHandsetID, iTariffID, iSupplierID, strDealerCode}, Me.HandsetTariffPriceCommissionCashBackListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffPriceCommissionCashBackListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to HandsetTariffPriceCommissionCashBackListCompleted, the
            ' returned DataSet is never delivered.
            If (Not (Me.HandsetTariffPriceCommissionCashBackListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet sits in invokeArgs.Results and reaches the handler only through the
                ' event arguments built here.
                RaiseEvent HandsetTariffPriceCommissionCashBackListCompleted(Me, New HandsetTariffPriceCommissionCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' After the two literals are joined, the operation name ends in Retail. This is the only
        ''' thing in the action that separates it from the plain list above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceCommissionCashBackLis"& _ 
            "tRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffPriceCommissionCashBackListRetail(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal iItemSupplierID As Integer, ByVal bIsContract As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven values are sent. bIsContract is serialized as an XML boolean between
            ' iItemSupplierID and strDealerCode, and that position must be kept because values are
            ' matched to the signature by index.
            Dim results() As Object = Me.Invoke("HandsetTariffPriceCommissionCashBackListRetail", New Object() {SiteID, iHandsetID, iTariffID, iSupplierID, iItemSupplierID, bIsContract, strDealerCode})
            ' The same DataSet handling as the non-Retail list applies. Table layout comes
            ' entirely from the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HandsetTariffPriceCommissionCashBackListRetailAsync(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal iItemSupplierID As Integer, ByVal bIsContract As Boolean, ByVal strDealerCode As String)
            ' Forwards all seven arguments with userState Nothing.
            Me.HandsetTariffPriceCommissionCashBackListRetailAsync(SiteID, iHandsetID, iTariffID, iSupplierID, iItemSupplierID, bIsContract, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HandsetTariffPriceCommissionCashBackListRetailAsync(ByVal SiteID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal iSupplierID As Integer, ByVal iItemSupplierID As Integer, ByVal bIsContract As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached delegate is separate from the non-Retail list's, so the two calls can be
            ' pending at once without mixing their events.
            If (Me.HandsetTariffPriceCommissionCashBackListRetailOperationCompleted Is Nothing) Then
                Me.HandsetTariffPriceCommissionCashBackListRetailOperationCompleted = AddressOf Me.OnHandsetTariffPriceCommissionCashBackListRetailOperationCompleted
            End If
            ' The operation name here must match the Retail function's name exactly; a shared
            ' prefix is not enough.
            Me.InvokeAsync("HandsetTariffPriceCommissionCashBackListRetail", New Object() {SiteID, iHandsetID, iTariffID, iSupplierID, iItemSupplierID, bIsContract, strDealerCode}, Me.HandsetTariffPriceCommissionCashBackListRetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffPriceCommissionCashBackListRetailOperationCompleted(ByVal arg As Object)
            ' The completion for the Retail list is raised only to
            ' HandsetTariffPriceCommissionCashBackListRetailCompleted subscribers.
            If (Not (Me.HandsetTariffPriceCommissionCashBackListRetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandsetTariffPriceCommissionCashBackListRetailCompleted(Me, New HandsetTariffPriceCommissionCashBackListRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string fits on one line here, unlike the longer operation names split above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffServiceProviderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleHandsetTariffServiceProviderList(ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' NetworkID comes first and SiteID fourth, while the two CashBack lists put SiteID
            ' first. All of these are Integers, so swapping them compiles cleanly but sends each
            ' value under the wrong element name.
            Dim results() As Object = Me.Invoke("SaleHandsetTariffServiceProviderList", New Object() {NetworkID, HandsetID, TariffID, SiteID, strDealerCode})
            ' A nil response gives Nothing instead of an empty DataSet, so test for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleHandsetTariffServiceProviderListAsync(ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Forwards the five arguments with no caller token.
            Me.SaleHandsetTariffServiceProviderListAsync(NetworkID, HandsetID, TariffID, SiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleHandsetTariffServiceProviderListAsync(ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once and cached, as for every other asynchronous operation
            ' here.
            If (Me.SaleHandsetTariffServiceProviderListOperationCompleted Is Nothing) Then
                Me.SaleHandsetTariffServiceProviderListOperationCompleted = AddressOf Me.OnSaleHandsetTariffServiceProviderListOperationCompleted
            End If
            ' The array order must match the blocking function exactly: NetworkID, HandsetID,
            ' TariffID, SiteID, strDealerCode.
            Me.InvokeAsync("SaleHandsetTariffServiceProviderList", New Object() {NetworkID, HandsetID, TariffID, SiteID, strDealerCode}, Me.SaleHandsetTariffServiceProviderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleHandsetTariffServiceProviderListOperationCompleted(ByVal arg As Object)
            ' Without a handler, the service provider DataSet is dropped silently.
            If (Not (Me.SaleHandsetTariffServiceProviderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and UserState is whatever token was passed to the
                ' asynchronous call, or Nothing.
                RaiseEvent SaleHandsetTariffServiceProviderListCompleted(Me, New SaleHandsetTariffServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped style means the four parameter names below become the child element names of the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckSaleOrderAvailability", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckSaleOrderAvailability(ByVal SaleOrderID As Integer, ByVal CustomerOrderReferenece As String, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter name CustomerOrderReferenece is also the element name sent in the
            ' wrapped request. Renaming it here changes that element and breaks the match with the
            ' service.
            Dim results() As Object = Me.Invoke("CheckSaleOrderAvailability", New Object() {SaleOrderID, CustomerOrderReferenece, CustomerID, strDealerCode})
            ' The availability answer comes back as a DataSet, not a Boolean, so the caller must
            ' inspect its rows to decide.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CheckSaleOrderAvailabilityAsync(ByVal SaleOrderID As Integer, ByVal CustomerOrderReferenece As String, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Forwards the four arguments with userState Nothing.
            Me.CheckSaleOrderAvailabilityAsync(SaleOrderID, CustomerOrderReferenece, CustomerID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CheckSaleOrderAvailabilityAsync(ByVal SaleOrderID As Integer, ByVal CustomerOrderReferenece As String, ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached after the first asynchronous availability check on this
            ' instance.
            If (Me.CheckSaleOrderAvailabilityOperationCompleted Is Nothing) Then
                Me.CheckSaleOrderAvailabilityOperationCompleted = AddressOf Me.OnCheckSaleOrderAvailabilityOperationCompleted
            End If
            ' The values go in signature order, with the string reference between the two Integer
            ' identifiers.
            Me.InvokeAsync("CheckSaleOrderAvailability", New Object() {SaleOrderID, CustomerOrderReferenece, CustomerID, strDealerCode}, Me.CheckSaleOrderAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckSaleOrderAvailabilityOperationCompleted(ByVal arg As Object)
            ' The availability DataSet is raised to CheckSaleOrderAvailabilityCompleted only when
            ' a handler is subscribed.
            If (Not (Me.CheckSaleOrderAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error in the arguments carries any fault from the call, so handlers should test
                ' it before using the result.
                RaiseEvent CheckSaleOrderAvailabilityCompleted(Me, New CheckSaleOrderAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve search criteria are wrapped in one request element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearch(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' dtStartDate and dtEndDate are value types, so both are always serialized. A caller
            ' cannot leave the date range open by omitting them.
            Dim results() As Object = Me.Invoke("SaleOrderSearch", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode})
            ' Matching orders come back as a DataSet whose columns are defined by the response
            ' schema.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String)
            ' Forwards all twelve criteria with no caller token.
            Me.SaleOrderSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached on first use, so repeated searches reuse the same callback.
            If (Me.SaleOrderSearchOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchOperationCompleted = AddressOf Me.OnSaleOrderSearchOperationCompleted
            End If
            ' The array order must match the twelve parameters of SaleOrderSearch exactly, or
            ' values land under the wrong element names.
            Me.InvokeAsync("SaleOrderSearch", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, strDealerCode}, Me.SaleOrderSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchOperationCompleted(ByVal arg As Object)
            ' Search results are delivered only to SaleOrderSearchCompleted subscribers; otherwise
            ' they are discarded.
            If (Not (Me.SaleOrderSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a handler tell which of several overlapping searches has
                ' finished.
                RaiseEvent SaleOrderSearchCompleted(Me, New SaleOrderSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This search uses its own action and namespace pairing, matched to the service by the
        ''' attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchAlt", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchAlt(ByVal sSaleOrderRef As String, ByVal sSupplierOrderNo As String, ByVal sProductCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' It takes only four string criteria, with no site, status, employee or date filters.
            Dim results() As Object = Me.Invoke("SaleOrderSearchAlt", New Object() {sSaleOrderRef, sSupplierOrderNo, sProductCode, strDealerCode})
            ' The result is cast straight to DataSet, so a non-DataSet response would throw
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderSearchAltAsync(ByVal sSaleOrderRef As String, ByVal sSupplierOrderNo As String, ByVal sProductCode As String, ByVal strDealerCode As String)
            ' Forwards the four strings with userState Nothing.
            Me.SaleOrderSearchAltAsync(sSaleOrderRef, sSupplierOrderNo, sProductCode, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSearchAltAsync(ByVal sSaleOrderRef As String, ByVal sSupplierOrderNo As String, ByVal sProductCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The alternate search keeps its own cached callback, separate from SaleOrderSearch.
            If (Me.SaleOrderSearchAltOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchAltOperationCompleted = AddressOf Me.OnSaleOrderSearchAltOperationCompleted
            End If
            ' Values are sent in signature order: order reference, supplier order number, product
            ' code, dealer code.
            Me.InvokeAsync("SaleOrderSearchAlt", New Object() {sSaleOrderRef, sSupplierOrderNo, sProductCode, strDealerCode}, Me.SaleOrderSearchAltOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchAltOperationCompleted(ByVal arg As Object)
            ' Results are raised to SaleOrderSearchAltCompleted only when it has a handler.
            If (Not (Me.SaleOrderSearchAltCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four completion values are forwarded unchanged into the typed arguments.
                RaiseEvent SaleOrderSearchAltCompleted(Me, New SaleOrderSearchAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute maps this function to the Retail search operation on the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchRetail(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The same twelve criteria as SaleOrderSearch are sent in the same order, with
            ' iChannelID inserted before strDealerCode, for thirteen values in all.
            Dim results() As Object = Me.Invoke("SaleOrderSearchRetail", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, iChannelID, strDealerCode})
            ' This call blocks until the service answers, so calling it on a UI thread freezes the
            ' interface for the length of the request.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
