' Wraps calls to a remote SOAP service, one operation at a time. Most operations send integers,
' strings, dates or DataSets and get back a DataSet; PrepayConnectionImportService gets back a
' string. Each operation has three entry points. The blocking function hands an ordered argument
' array to the base class Invoke and casts the first reply element. The short Async overload
' forwards to the long one with no user state. The long overload creates its cached
' SendOrPostCallback on first use and passes it to InvokeAsync, and that callback later raises the
' operation's Completed event if a handler is attached. The name string passed to Invoke or
' InvokeAsync must exactly match a public method in this class that carries the SOAP attribute,
' because the base class finds the wire metadata through that name.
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
        ''' Holds the delegate given to InvokeAsync for DealerConnectionReturnDetail. It stays
        ''' Nothing until the first asynchronous call creates it, and later calls reuse the same
        ''' instance instead of allocating a new one.
        ''' </summary>
        Private DealerConnectionReturnDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for DealerConnectionReturnSave, read and written only by
        ''' DealerConnectionReturnSaveAsync and its completion path.
        ''' </summary>
        Private DealerConnectionReturnSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for PriceProtectionLookupList. Each operation keeps its own field so that
        ''' a reply is routed to its own event; sharing one field between operations would raise the
        ''' wrong Completed event.
        ''' </summary>
        Private PriceProtectionLookupListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for PriceProtectionReport, created on the first call to the long
        ''' PriceProtectionReportAsync overload.
        ''' </summary>
        Private PriceProtectionReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ListDealerReturnItems, pointing at
        ''' OnListDealerReturnItemsOperationCompleted once it is set.
        ''' </summary>
        Private ListDealerReturnItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for DealerConnetionsErrorUpdate; the field name follows the operation
        ''' name exactly as it is spelled on the wire.
        ''' </summary>
        Private DealerConnetionsErrorUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for UpdateConnectionDirect, kept apart from the UpdateConnection field
        ''' below even though the two operations take overlapping arguments.
        ''' </summary>
        Private UpdateConnectionDirectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for UpdateConnection, filled on the first UpdateConnectionAsync call that
        ''' passes a user state, which every short overload also ends up calling.
        ''' </summary>
        Private UpdateConnectionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ProductByTrackableList.
        ''' </summary>
        Private ProductByTrackableListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for PrepayConnectionImportService, whose completion carries a string
        ''' result rather than a DataSet.
        ''' </summary>
        Private PrepayConnectionImportServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for PrepayConnectionUpdate, set by the long PrepayConnectionUpdateAsync
        ''' overload to OnPrepayConnectionUpdateOperationCompleted.
        ''' </summary>
        Private PrepayConnectionUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionReturnDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerConnectionReturnDetail(ByVal DealerConnectionReturnID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and matches the array elements by position to
            ' the parameters of the public method with this name. For example, (7, "D1") sends 7
            ' as DealerConnectionReturnID and "D1" as DealerCode. A SOAP fault or transport
            ' failure is thrown as an exception instead of being returned.
            Dim results() As Object = Me.Invoke("DealerConnectionReturnDetail", New Object() {DealerConnectionReturnID, DealerCode})
            ' Element 0 of the results array is the return value. If the service sends back nil,
            ' CType gives Nothing, so check the DataSet before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionReturnDetailAsync(ByVal DealerConnectionReturnID As Integer, ByVal DealerCode As String)
            ' Passing Nothing as the user state leaves overlapping calls impossible to tell apart
            ' in the Completed event or in CancelAsync; use the longer overload when calls may
            ' overlap.
            Me.DealerConnectionReturnDetailAsync(DealerConnectionReturnID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionReturnDetailAsync(ByVal DealerConnectionReturnID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Creates the delegate only on first use. After that, every call of this overload
            ' reuses the same cached instance.
            If (Me.DealerConnectionReturnDetailOperationCompleted Is Nothing) Then
                Me.DealerConnectionReturnDetailOperationCompleted = AddressOf Me.OnDealerConnectionReturnDetailOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is later posted through the
            ' synchronization context that was current here, so a call started on a UI thread
            ' completes on that thread. userState travels unchanged to the event args.
            Me.InvokeAsync("DealerConnectionReturnDetail", New Object() {DealerConnectionReturnID, DealerCode}, Me.DealerConnectionReturnDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the reply, error or cancellation comes back. arg is the
        ''' InvokeCompletedEventArgs built by the base class, which is why the cast below is
        ''' expected to hold.
        ''' </summary>
        Private Sub OnDealerConnectionReturnDetailOperationCompleted(ByVal arg As Object)
            ' DealerConnectionReturnDetailCompletedEvent is the hidden delegate field that Visual
            ' Basic creates for the event. It is Nothing while no handler is attached, and in that
            ' case both the result and any error are dropped silently.
            If (Not (Me.DealerConnectionReturnDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw results array, error, cancel flag and user state into the typed
                ' args unchanged. Handlers should check Error and Cancelled before relying on a
                ' result.
                RaiseEvent DealerConnectionReturnDetailCompleted(Me, New DealerConnectionReturnDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionReturnSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerConnectionReturnSave(ByVal dsChanges As System.Data.DataSet, ByVal ConnectionID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' dsChanges is written into the request as XML, so a large DataSet makes a large
            ' request. The order dsChanges, ConnectionID, DealerCode must mirror the signature
            ' because elements are matched by position.
            Dim results() As Object = Me.Invoke("DealerConnectionReturnSave", New Object() {dsChanges, ConnectionID, DealerCode})
            ' The returned DataSet is a new object built from the response, not the dsChanges
            ' instance passed in. Any changes the service reports must be read from this return
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionReturnSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ConnectionID As Integer, ByVal DealerCode As String)
            ' Forwards with a Nothing user state, so concurrent saves cannot be told apart when
            ' they complete.
            Me.DealerConnectionReturnSaveAsync(dsChanges, ConnectionID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionReturnSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ConnectionID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The callback is created once per proxy instance and kept for every later save
            ' started asynchronously.
            If (Me.DealerConnectionReturnSaveOperationCompleted Is Nothing) Then
                Me.DealerConnectionReturnSaveOperationCompleted = AddressOf Me.OnDealerConnectionReturnSaveOperationCompleted
            End If
            ' The DataSet is held by reference until serialization happens; editing it after this
            ' call but before the request is sent can change what goes out.
            Me.InvokeAsync("DealerConnectionReturnSave", New Object() {dsChanges, ConnectionID, DealerCode}, Me.DealerConnectionReturnSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerConnectionReturnSaveOperationCompleted(ByVal arg As Object)
            ' No handler on DealerConnectionReturnSaveCompleted means a failed asynchronous save
            ' goes unnoticed.
            If (Not (Me.DealerConnectionReturnSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are copied as they are, with element 0 still holding the returned
                ' DataSet.
                RaiseEvent DealerConnectionReturnSaveCompleted(Me, New DealerConnectionReturnSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PriceProtectionLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceProtectionLookupList(ByVal strDealerCode As String) As System.Data.DataSet
            ' In wrapped literal style each request element is named after its parameter, so
            ' renaming strDealerCode here would change the element name the service receives.
            Dim results() As Object = Me.Invoke("PriceProtectionLookupList", New Object() {strDealerCode})
            ' As in the other DataSet operations, a nil reply becomes Nothing rather than an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PriceProtectionLookupListAsync(ByVal strDealerCode As String)
            ' Delegates to the long overload with Nothing as the user state.
            Me.PriceProtectionLookupListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PriceProtectionLookupListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the lookup callback only on the first asynchronous request.
            If (Me.PriceProtectionLookupListOperationCompleted Is Nothing) Then
                Me.PriceProtectionLookupListOperationCompleted = AddressOf Me.OnPriceProtectionLookupListOperationCompleted
            End If
            ' The one-element array must line up with the single parameter of
            ' PriceProtectionLookupList.
            Me.InvokeAsync("PriceProtectionLookupList", New Object() {strDealerCode}, Me.PriceProtectionLookupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPriceProtectionLookupListOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.PriceProtectionLookupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the base class results to the typed args for this lookup.
                RaiseEvent PriceProtectionLookupListCompleted(Me, New PriceProtectionLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PriceProtectionReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceProtectionReport(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal PurchaseDateFrom As Date, ByVal PurchaseDateTo As Date, ByVal EffectiveDate As Date, ByVal OnlyShowSaleDateBetween As Boolean, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal PriceDrop As Decimal, ByVal strDealerCode As String) As System.Data.DataSet
            ' The ten elements map by position, with PurchaseDateFrom at index 2, EffectiveDate at
            ' 4, SaleDateFrom at 6, PriceDrop at 8 and strDealerCode at 9. Swapping two of the
            ' Date values would still compile but send the wrong dates. Date values are serialized
            ' as XML dateTime and PriceDrop as decimal.
            Dim results() As Object = Me.Invoke("PriceProtectionReport", New Object() {SupplierID, ProductID, PurchaseDateFrom, PurchaseDateTo, EffectiveDate, OnlyShowSaleDateBetween, SaleDateFrom, SaleDateTo, PriceDrop, strDealerCode})
            ' The report arrives as a DataSet in element 0; reading a table from a Nothing result
            ' throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PriceProtectionReportAsync(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal PurchaseDateFrom As Date, ByVal PurchaseDateTo As Date, ByVal EffectiveDate As Date, ByVal OnlyShowSaleDateBetween As Boolean, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal PriceDrop As Decimal, ByVal strDealerCode As String)
            ' Passes all ten report arguments unchanged, plus Nothing as the user state.
            Me.PriceProtectionReportAsync(SupplierID, ProductID, PurchaseDateFrom, PurchaseDateTo, EffectiveDate, OnlyShowSaleDateBetween, SaleDateFrom, SaleDateTo, PriceDrop, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PriceProtectionReportAsync(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal PurchaseDateFrom As Date, ByVal PurchaseDateTo As Date, ByVal EffectiveDate As Date, ByVal OnlyShowSaleDateBetween As Boolean, ByVal SaleDateFrom As Date, ByVal SaleDateTo As Date, ByVal PriceDrop As Decimal, ByVal strDealerCode As String, ByVal userState As Object)
            ' The report callback is created only on first use.
            If (Me.PriceProtectionReportOperationCompleted Is Nothing) Then
                Me.PriceProtectionReportOperationCompleted = AddressOf Me.OnPriceProtectionReportOperationCompleted
            End If
            ' Must keep the same argument order as the blocking call above, because both resolve
            ' parameters through the PriceProtectionReport method's signature.
            Me.InvokeAsync("PriceProtectionReport", New Object() {SupplierID, ProductID, PurchaseDateFrom, PurchaseDateTo, EffectiveDate, OnlyShowSaleDateBetween, SaleDateFrom, SaleDateTo, PriceDrop, strDealerCode}, Me.PriceProtectionReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnPriceProtectionReportOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the finished report and any error are discarded.
            If (Not (Me.PriceProtectionReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Report results reach handlers through PriceProtectionReportCompletedEventArgs.
                RaiseEvent PriceProtectionReportCompleted(Me, New PriceProtectionReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItems", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnItems(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine elements map by position: iDealerID at 0, sTrackableNumber at 2, sInvoiceNo at
            ' 5, FromDate at 6, ToDate at 7 and strDealerCode at 8. String arguments set to
            ' Nothing are sent as missing or nil elements rather than as empty text.
            Dim results() As Object = Me.Invoke("ListDealerReturnItems", New Object() {iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDealerCode})
            ' Element 0 is cast to DataSet; an empty item list still needs a non-nil DataSet from
            ' the service to avoid Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnItemsAsync(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            ' Forwards the nine filter values with Nothing as the user state.
            Me.ListDealerReturnItemsAsync(iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnItemsAsync(ByVal iDealerID As Integer, ByVal iDepartmentID As Integer, ByVal sTrackableNumber As String, ByVal iProductCategoryID As Integer, ByVal sProductName As String, ByVal sInvoiceNo As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The list callback is created on the first asynchronous request only.
            If (Me.ListDealerReturnItemsOperationCompleted Is Nothing) Then
                Me.ListDealerReturnItemsOperationCompleted = AddressOf Me.OnListDealerReturnItemsOperationCompleted
            End If
            ' Uses the same positional order as the blocking ListDealerReturnItems call.
            Me.InvokeAsync("ListDealerReturnItems", New Object() {iDealerID, iDepartmentID, sTrackableNumber, iProductCategoryID, sProductName, sInvoiceNo, FromDate, ToDate, strDealerCode}, Me.ListDealerReturnItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnListDealerReturnItemsOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the list result is dropped.
            If (Not (Me.ListDealerReturnItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go to ListDealerReturnItemsCompletedEventArgs exactly as the base class
                ' produced them.
                RaiseEvent ListDealerReturnItemsCompleted(Me, New ListDealerReturnItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnetionsErrorUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerConnetionsErrorUpdate(ByVal dsImportData As System.Data.DataSet, ByVal CDealerCode As String, ByVal iImportedDealerID As Integer) As System.Data.DataSet
            ' The operation name string must keep the spelling DealerConnetionsErrorUpdate,
            ' because it must match both this method's name and the action the service expects.
            ' Elements are sent in the order dsImportData, CDealerCode, iImportedDealerID.
            Dim results() As Object = Me.Invoke("DealerConnetionsErrorUpdate", New Object() {dsImportData, CDealerCode, iImportedDealerID})
            ' The reply is a separate DataSet, not dsImportData after editing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerConnetionsErrorUpdateAsync(ByVal dsImportData As System.Data.DataSet, ByVal CDealerCode As String, ByVal iImportedDealerID As Integer)
            ' Delegates to the long overload with Nothing as the user state.
            Me.DealerConnetionsErrorUpdateAsync(dsImportData, CDealerCode, iImportedDealerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerConnetionsErrorUpdateAsync(ByVal dsImportData As System.Data.DataSet, ByVal CDealerCode As String, ByVal iImportedDealerID As Integer, ByVal userState As Object)
            ' Creates the error update callback only once per proxy instance.
            If (Me.DealerConnetionsErrorUpdateOperationCompleted Is Nothing) Then
                Me.DealerConnetionsErrorUpdateOperationCompleted = AddressOf Me.OnDealerConnetionsErrorUpdateOperationCompleted
            End If
            ' dsImportData is serialized when the request is sent, not at this call.
            Me.InvokeAsync("DealerConnetionsErrorUpdate", New Object() {dsImportData, CDealerCode, iImportedDealerID}, Me.DealerConnetionsErrorUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerConnetionsErrorUpdateOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field before casting, so nothing is allocated when no one
            ' listens.
            If (Not (Me.DealerConnetionsErrorUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards error, cancel flag and user state with the results.
                RaiseEvent DealerConnetionsErrorUpdateCompleted(Me, New DealerConnetionsErrorUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateConnectionDirect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateConnectionDirect(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal networkId As Integer, ByVal CountryID As Integer) As System.Data.DataSet
            ' Seven elements map by position, with CDealerCode at index 4 and CountryID at 6.
            ' iServiceProviderIF and LogedInEmployeeID become element names as they stand, so
            ' renaming them changes the request.
            Dim results() As Object = Me.Invoke("UpdateConnectionDirect", New Object() {dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, networkId, CountryID})
            ' Element 0 holds the DataSet the service returns for this direct update.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateConnectionDirectAsync(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal networkId As Integer, ByVal CountryID As Integer)
            ' Passes Nothing as the user state.
            Me.UpdateConnectionDirectAsync(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, networkId, CountryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateConnectionDirectAsync(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal networkId As Integer, ByVal CountryID As Integer, ByVal userState As Object)
            ' Creates the direct update callback only on first use.
            If (Me.UpdateConnectionDirectOperationCompleted Is Nothing) Then
                Me.UpdateConnectionDirectOperationCompleted = AddressOf Me.OnUpdateConnectionDirectOperationCompleted
            End If
            ' Keeps the same seven-element order as the blocking call.
            Me.InvokeAsync("UpdateConnectionDirect", New Object() {dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, networkId, CountryID}, Me.UpdateConnectionDirectOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateConnectionDirectOperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome of the direct update is lost.
            If (Not (Me.UpdateConnectionDirectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args for the direct update from the base class results.
                RaiseEvent UpdateConnectionDirectCompleted(Me, New UpdateConnectionDirectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateConnection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateConnection(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal dtConnectionDefinition As System.Data.DataSet, ByVal networkId As Integer, ByVal dsCash As System.Data.DataSet, ByVal dsProduct As System.Data.DataSet, ByVal CountryID As Integer) As System.Data.DataSet
            ' Ten elements: three DataSets travel at indexes 5, 7 and 8 (dtConnectionDefinition,
            ' dsCash, dsProduct) alongside dsImportData at 0, so the request grows with all four
            ' DataSets. The parameter dtConnectionDefinition is a DataSet despite its prefix.
            Dim results() As Object = Me.Invoke("UpdateConnection", New Object() {dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, dtConnectionDefinition, networkId, dsCash, dsProduct, CountryID})
            ' The result in element 0 is cast to DataSet; a nil reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateConnectionAsync(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal dtConnectionDefinition As System.Data.DataSet, ByVal networkId As Integer, ByVal dsCash As System.Data.DataSet, ByVal dsProduct As System.Data.DataSet, ByVal CountryID As Integer)
            ' Forwards all ten update arguments with Nothing as the user state.
            Me.UpdateConnectionAsync(dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, dtConnectionDefinition, networkId, dsCash, dsProduct, CountryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateConnectionAsync(ByVal dsImportData As System.Data.DataSet, ByVal iServiceProviderIF As Integer, ByVal LogedInEmployeeID As Integer, ByVal LogedInSiteID As Integer, ByVal CDealerCode As String, ByVal dtConnectionDefinition As System.Data.DataSet, ByVal networkId As Integer, ByVal dsCash As System.Data.DataSet, ByVal dsProduct As System.Data.DataSet, ByVal CountryID As Integer, ByVal userState As Object)
            ' Creates the update callback only on the first asynchronous call.
            If (Me.UpdateConnectionOperationCompleted Is Nothing) Then
                Me.UpdateConnectionOperationCompleted = AddressOf Me.OnUpdateConnectionOperationCompleted
            End If
            ' Same positional order as UpdateConnection above; reordering the DataSets here would
            ' send them under the wrong element names.
            Me.InvokeAsync("UpdateConnection", New Object() {dsImportData, iServiceProviderIF, LogedInEmployeeID, LogedInSiteID, CDealerCode, dtConnectionDefinition, networkId, dsCash, dsProduct, CountryID}, Me.UpdateConnectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateConnectionOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.UpdateConnectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class results for UpdateConnectionCompleted handlers.
                RaiseEvent UpdateConnectionCompleted(Me, New UpdateConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductByTrackableList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductByTrackableList(ByVal TrackableNo As String, ByVal ProductTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three elements map in order to TrackableNo, ProductTypeID and strDealerCode.
            Dim results() As Object = Me.Invoke("ProductByTrackableList", New Object() {TrackableNo, ProductTypeID, strDealerCode})
            ' A Nothing return occurs only when the service replies with nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductByTrackableListAsync(ByVal TrackableNo As String, ByVal ProductTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.ProductByTrackableListAsync(TrackableNo, ProductTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductByTrackableListAsync(ByVal TrackableNo As String, ByVal ProductTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the product lookup callback only on first use.
            If (Me.ProductByTrackableListOperationCompleted Is Nothing) Then
                Me.ProductByTrackableListOperationCompleted = AddressOf Me.OnProductByTrackableListOperationCompleted
            End If
            ' Uses the same three-element order as the blocking lookup.
            Me.InvokeAsync("ProductByTrackableList", New Object() {TrackableNo, ProductTypeID, strDealerCode}, Me.ProductByTrackableListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductByTrackableListOperationCompleted(ByVal arg As Object)
            ' Results are dropped when no handler is attached.
            If (Not (Me.ProductByTrackableListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the lookup outcome to ProductByTrackableListCompletedEventArgs.
                RaiseEvent ProductByTrackableListCompleted(Me, New ProductByTrackableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionImportService", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionImportService(ByVal isImmediate As Boolean, ByVal NextImmediateTime As Date, ByVal LoginEmp As Integer, ByVal strDealerCode As String) As String
            ' Four elements in order: isImmediate, NextImmediateTime, LoginEmp and strDealerCode.
            ' NextImmediateTime is serialized as a dateTime even when isImmediate is True.
            Dim results() As Object = Me.Invoke("PrepayConnectionImportService", New Object() {isImmediate, NextImmediateTime, LoginEmp, strDealerCode})
            ' Unlike the other operations, element 0 is cast to String. A nil reply gives Nothing,
            ' not an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionImportServiceAsync(ByVal isImmediate As Boolean, ByVal NextImmediateTime As Date, ByVal LoginEmp As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.PrepayConnectionImportServiceAsync(isImmediate, NextImmediateTime, LoginEmp, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionImportServiceAsync(ByVal isImmediate As Boolean, ByVal NextImmediateTime As Date, ByVal LoginEmp As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the import callback only on the first asynchronous request.
            If (Me.PrepayConnectionImportServiceOperationCompleted Is Nothing) Then
                Me.PrepayConnectionImportServiceOperationCompleted = AddressOf Me.OnPrepayConnectionImportServiceOperationCompleted
            End If
            ' Keeps the order of the blocking import call.
            Me.InvokeAsync("PrepayConnectionImportService", New Object() {isImmediate, NextImmediateTime, LoginEmp, strDealerCode}, Me.PrepayConnectionImportServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnPrepayConnectionImportServiceOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the string result and any error are discarded.
            If (Not (Me.PrepayConnectionImportServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw results array, with the string still in element
                ' 0.
                RaiseEvent PrepayConnectionImportServiceCompleted(Me, New PrepayConnectionImportServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PrepayConnectionUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PrepayConnectionUpdate(ByVal ImportRef As String, ByVal LoginEmp As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three elements in order: ImportRef, LoginEmp, strDealerCode. ImportRef is sent as a
            ' string element exactly as given.
            Dim results() As Object = Me.Invoke("PrepayConnectionUpdate", New Object() {ImportRef, LoginEmp, strDealerCode})
            ' Element 0 is the DataSet returned by the prepay update, or Nothing if the reply is
            ' nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionUpdateAsync(ByVal ImportRef As String, ByVal LoginEmp As Integer, ByVal strDealerCode As String)
            ' Delegates with Nothing as the user state, so overlapping updates cannot be told
            ' apart.
            Me.PrepayConnectionUpdateAsync(ImportRef, LoginEmp, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrepayConnectionUpdateAsync(ByVal ImportRef As String, ByVal LoginEmp As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the prepay update callback only on first use.
            If (Me.PrepayConnectionUpdateOperationCompleted Is Nothing) Then
                Me.PrepayConnectionUpdateOperationCompleted = AddressOf Me.OnPrepayConnectionUpdateOperationCompleted
            End If
            ' Starts the prepay update without blocking, passing the cached callback and userState
            ' to the base class.
            Me.InvokeAsync("PrepayConnectionUpdate", New Object() {ImportRef, LoginEmp, strDealerCode}, Me.PrepayConnectionUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
