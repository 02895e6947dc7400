' Adds operations to a SOAP client for saving product price protection, reading and saving
' per-country average costs, listing product price history, and listing, checking and saving
' handset and tariff prices, commissions and cash-back amounts. Each shown operation has a
' blocking function that sends its arguments through Invoke and returns the first element of the
' reply. Each also has two Async overloads: the shorter forwards with a Nothing user state, and
' the longer creates a cached completion delegate on first use and starts InvokeAsync. When a
' reply arrives, a private handler wraps the framework's InvokeCompletedEventArgs in an
' operation-specific args object and raises the matching Completed event. The name strings passed
' to Invoke and InvokeAsync must match method names on this class, because the framework uses them
' to find the SOAP attributes and the parameter list.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as the user state, so a handler cannot tell overlapping calls apart.
            ' Nothing may be shared by several pending calls, but a non-null user state has to be
            ' unique among the calls still pending.
            Me.ProductPriceProtectionSaveAsync(dsChanges, bNewSupplier, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceProtectionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built once per proxy instance and then reused, so every
            ' ProductPriceProtectionSave reply goes through the same private handler.
            If (Me.ProductPriceProtectionSaveOperationCompleted Is Nothing) Then
                ' Keeping the delegate in a field means later calls skip this allocation and pass
                ' the same object to InvokeAsync.
                Me.ProductPriceProtectionSaveOperationCompleted = AddressOf Me.OnProductPriceProtectionSaveOperationCompleted
            End If
            ' Returns at once. The three values are serialized by position against the parameters
            ' of the method that has this name, so the order of the array and the order of that
            ' method's parameters must stay the same. userState comes back unchanged in the
            ' completion args.
            Me.InvokeAsync("ProductPriceProtectionSave", New Object() {dsChanges, bNewSupplier, strDealerCode}, Me.ProductPriceProtectionSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished ProductPriceProtectionSave call, on the synchronization
        ''' context that was captured when the call started.
        ''' </summary>
        Private Sub OnProductPriceProtectionSaveOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes to the event, the reply is dropped here, and so is any Error
            ' it carries, instead of being thrown.
            If (Not (Me.ProductPriceProtectionSaveCompletedEvent) Is Nothing) Then
                ' The argument is the framework's InvokeCompletedEventArgs, so this cast only
                ' narrows the static type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Decoding
                ' the outcome is left to the operation-specific args type.
                RaiseEvent ProductPriceProtectionSaveCompleted(Me, New ProductPriceProtectionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCountryAverageCostList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCountryAverageCostList(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the reply arrives. A SOAP fault or a transport failure comes out of
            ' Invoke as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("ProductCountryAverageCostList", New Object() {iProductID, iCountryID, strDealerCode})
            ' Element 0 of the results holds the service's return value. It is cast to DataSet
            ' without any check on the tables or columns inside it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCountryAverageCostListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state to the overload that does the work.
            Me.ProductCountryAverageCostListAsync(iProductID, iCountryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCountryAverageCostListAsync(ByVal iProductID As Integer, ByVal iCountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the handler delegate on first use, so every later call reuses it.
            If (Me.ProductCountryAverageCostListOperationCompleted Is Nothing) Then
                Me.ProductCountryAverageCostListOperationCompleted = AddressOf Me.OnProductCountryAverageCostListOperationCompleted
            End If
            ' Sends the product ID, country ID and dealer code in that order, matching the
            ' parameters of the synchronous method.
            Me.InvokeAsync("ProductCountryAverageCostList", New Object() {iProductID, iCountryID, strDealerCode}, Me.ProductCountryAverageCostListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCountryAverageCostListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised and the result is lost unless a handler is attached before the
            ' reply comes back.
            If (Not (Me.ProductCountryAverageCostListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to the args object, which decides how the DataSet is
                ' read from it.
                RaiseEvent ProductCountryAverageCostListCompleted(Me, New ProductCountryAverageCostListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCountryAverageCostListForM"& _ 
            "ultipleProducts", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCountryAverageCostListForMultipleProducts(ByVal strProductIDs As String, ByVal iCountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' All product IDs travel as one string. This client does not split or validate it, so
            ' its format is whatever the service accepts.
            Dim results() As Object = Me.Invoke("ProductCountryAverageCostListForMultipleProducts", New Object() {strProductIDs, iCountryID, strDealerCode})
            ' Returns the first result as a DataSet. The cast throws InvalidCastException if the
            ' reply deserializes to another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCountryAverageCostListForMultipleProductsAsync(ByVal strProductIDs As String, ByVal iCountryID As Integer, ByVal strDealerCode As String)
            ' Convenience overload: forwards with a Nothing user state.
            Me.ProductCountryAverageCostListForMultipleProductsAsync(strProductIDs, iCountryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCountryAverageCostListForMultipleProductsAsync(ByVal strProductIDs As String, ByVal iCountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate lazily, following the same pattern as the other operations.
            If (Me.ProductCountryAverageCostListForMultipleProductsOperationCompleted Is Nothing) Then
                Me.ProductCountryAverageCostListForMultipleProductsOperationCompleted = AddressOf Me.OnProductCountryAverageCostListForMultipleProductsOperationCompleted
            End If
            ' The string argument is passed through unchanged, just like the synchronous call.
            Me.InvokeAsync("ProductCountryAverageCostListForMultipleProducts", New Object() {strProductIDs, iCountryID, strDealerCode}, Me.ProductCountryAverageCostListForMultipleProductsOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCountryAverageCostListForMultipleProductsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed call leaves no trace.
            If (Not (Me.ProductCountryAverageCostListForMultipleProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the args type that belongs to this operation.
                RaiseEvent ProductCountryAverageCostListForMultipleProductsCompleted(Me, New ProductCountryAverageCostListForMultipleProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCountryAverageCostSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCountryAverageCostSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' dsChanges is serialized as it is passed in. Reducing it to changed rows is up to the
            ' caller, because this method sends every row it is given.
            Dim results() As Object = Me.Invoke("ProductCountryAverageCostSave", New Object() {dsChanges, strDealerCode})
            ' The first result is unboxed to Boolean, so the caller sees only the service's True
            ' or False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCountryAverageCostSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.ProductCountryAverageCostSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCountryAverageCostSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached after the first call.
            If (Me.ProductCountryAverageCostSaveOperationCompleted Is Nothing) Then
                Me.ProductCountryAverageCostSaveOperationCompleted = AddressOf Me.OnProductCountryAverageCostSaveOperationCompleted
            End If
            ' The DataSet and the dealer code are sent in the same order as in the synchronous
            ' signature.
            Me.InvokeAsync("ProductCountryAverageCostSave", New Object() {dsChanges, strDealerCode}, Me.ProductCountryAverageCostSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductCountryAverageCostSaveOperationCompleted(ByVal arg As Object)
            ' The result of an unobserved save is discarded, including any server error.
            If (Not (Me.ProductCountryAverageCostSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so a subscriber must check them
                ' before using the result.
                RaiseEvent ProductCountryAverageCostSaveCompleted(Me, New ProductCountryAverageCostSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductPriceHistoryList(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal TypeID As Short, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal IsCombination As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values are sent in signature order. TypeID is a Short, so it is serialized as a
            ' 16-bit value, and its type has to match the service contract.
            Dim results() As Object = Me.Invoke("ProductPriceHistoryList", New Object() {ProductID, SupplierID, CountryID, SiteID, TypeID, HandsetID, TariffID, IsCombination, strDealerCode})
            ' Returns the first result cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceHistoryListAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal TypeID As Short, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal IsCombination As Boolean, ByVal strDealerCode As String)
            ' Forwards all nine arguments plus a Nothing user state.
            Me.ProductPriceHistoryListAsync(ProductID, SupplierID, CountryID, SiteID, TypeID, HandsetID, TariffID, IsCombination, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceHistoryListAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal TypeID As Short, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal IsCombination As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the handler delegate once and reuses it for every later history request.
            If (Me.ProductPriceHistoryListOperationCompleted Is Nothing) Then
                Me.ProductPriceHistoryListOperationCompleted = AddressOf Me.OnProductPriceHistoryListOperationCompleted
            End If
            ' The order of the argument array must match the parameters of ProductPriceHistoryList
            ' exactly, or the values land in the wrong elements.
            Me.InvokeAsync("ProductPriceHistoryList", New Object() {ProductID, SupplierID, CountryID, SiteID, TypeID, HandsetID, TariffID, IsCombination, strDealerCode}, Me.ProductPriceHistoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductPriceHistoryListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.ProductPriceHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the framework's completion data to the history-specific args type.
                RaiseEvent ProductPriceHistoryListCompleted(Me, New ProductPriceHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceCountryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffPriceCountryList(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' dtEffectiveDate is serialized as an XML dateTime, so its DateTimeKind affects
            ' whether an offset is written. bFuture and bCheckExistance go out as integers, just
            ' as declared.
            Dim results() As Object = Me.Invoke("HandSetTariffPriceCountryList", New Object() {iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, ChannelID, strDealerCode})
            ' The reply's first element is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceCountryListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.HandSetTariffPriceCountryListAsync(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, ChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceCountryListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the completion delegate on the first asynchronous country-list request.
            If (Me.HandSetTariffPriceCountryListOperationCompleted Is Nothing) Then
                Me.HandSetTariffPriceCountryListOperationCompleted = AddressOf Me.OnHandSetTariffPriceCountryListOperationCompleted
            End If
            ' Sends the seven values positionally, with the date in the third slot, as in the
            ' synchronous signature.
            Me.InvokeAsync("HandSetTariffPriceCountryList", New Object() {iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, ChannelID, strDealerCode}, Me.HandSetTariffPriceCountryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffPriceCountryListOperationCompleted(ByVal arg As Object)
            ' Replies that no one handles are discarded.
            If (Not (Me.HandSetTariffPriceCountryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for subscribers.
                RaiseEvent HandSetTariffPriceCountryListCompleted(Me, New HandSetTariffPriceCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceCheckEffectiveDat"& _ 
            "eServer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffPriceCheckEffectiveDateServer(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike the country list, this call sends no date. Only the handset, tariff and
            ' channel IDs and the dealer code go to the server.
            Dim results() As Object = Me.Invoke("HandSetTariffPriceCheckEffectiveDateServer", New Object() {iHandSetID, iTarrifID, ChannelID, strDealerCode})
            ' Returns the first result as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceCheckEffectiveDateServerAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.HandSetTariffPriceCheckEffectiveDateServerAsync(iHandSetID, iTarrifID, ChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceCheckEffectiveDateServerAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate lazily, so repeated checks reuse one handler.
            If (Me.HandSetTariffPriceCheckEffectiveDateServerOperationCompleted Is Nothing) Then
                Me.HandSetTariffPriceCheckEffectiveDateServerOperationCompleted = AddressOf Me.OnHandSetTariffPriceCheckEffectiveDateServerOperationCompleted
            End If
            ' Argument order matches HandSetTariffPriceCheckEffectiveDateServer: handset, tariff,
            ' channel, dealer code.
            Me.InvokeAsync("HandSetTariffPriceCheckEffectiveDateServer", New Object() {iHandSetID, iTarrifID, ChannelID, strDealerCode}, Me.HandSetTariffPriceCheckEffectiveDateServerOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffPriceCheckEffectiveDateServerOperationCompleted(ByVal arg As Object)
            ' The check result is lost if no handler is subscribed.
            If (Not (Me.HandSetTariffPriceCheckEffectiveDateServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to the matching args type.
                RaiseEvent HandSetTariffPriceCheckEffectiveDateServerCompleted(Me, New HandSetTariffPriceCheckEffectiveDateServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionSaveAddon", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCommissionSaveAddon(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal supplierID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As Object
            ' Besides the DataSet, this call sends the country and supplier IDs, the effective
            ' date, an employee ID and SelectOption.
            Dim results() As Object = Me.Invoke("HandSetTariffCommissionSaveAddon", New Object() {dsChanges, countryID, supplierID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode})
            ' The return type is Object, so results(0) comes back uncast, and the caller has to
            ' check its runtime type before using it.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal supplierID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.HandSetTariffCommissionSaveAddonAsync(dsChanges, countryID, supplierID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal supplierID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the commission-save delegate once per proxy.
            If (Me.HandSetTariffCommissionSaveAddonOperationCompleted Is Nothing) Then
                Me.HandSetTariffCommissionSaveAddonOperationCompleted = AddressOf Me.OnHandSetTariffCommissionSaveAddonOperationCompleted
            End If
            ' The array has seven entries, with supplierID in the third position. That is the one
            ' spot where it differs from the price and cash-back saves.
            Me.InvokeAsync("HandSetTariffCommissionSaveAddon", New Object() {dsChanges, countryID, supplierID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode}, Me.HandSetTariffCommissionSaveAddonOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCommissionSaveAddonOperationCompleted(ByVal arg As Object)
            ' Unobserved commission saves finish silently.
            If (Not (Me.HandSetTariffCommissionSaveAddonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped result stays inside Results for the args object to expose.
                RaiseEvent HandSetTariffCommissionSaveAddonCompleted(Me, New HandSetTariffCommissionSaveAddonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceSaveAddon", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffPriceSaveAddon(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As Object
            ' The same shape as the commission save, but without a supplier ID, so six values are
            ' sent.
            Dim results() As Object = Me.Invoke("HandSetTariffPriceSaveAddon", New Object() {dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode})
            ' Returns the first result uncast, as Object.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.HandSetTariffPriceSaveAddonAsync(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and reused afterward.
            If (Me.HandSetTariffPriceSaveAddonOperationCompleted Is Nothing) Then
                Me.HandSetTariffPriceSaveAddonOperationCompleted = AddressOf Me.OnHandSetTariffPriceSaveAddonOperationCompleted
            End If
            ' Six values in signature order, with countryID right after the DataSet.
            Me.InvokeAsync("HandSetTariffPriceSaveAddon", New Object() {dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode}, Me.HandSetTariffPriceSaveAddonOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffPriceSaveAddonOperationCompleted(ByVal arg As Object)
            ' No handler means the save's outcome is dropped.
            If (Not (Me.HandSetTariffPriceSaveAddonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the framework's completion data for price-save subscribers.
                RaiseEvent HandSetTariffPriceSaveAddonCompleted(Me, New HandSetTariffPriceSaveAddonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCashBackSaveAddon", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCashBackSaveAddon(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String) As Object
            ' Takes the same arguments as the price-save add-on but targets the cash-back
            ' operation by name.
            Dim results() As Object = Me.Invoke("HandSetTariffCashBackSaveAddon", New Object() {dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode})
            ' The result is handed back as a plain Object for the caller to interpret.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCashBackSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.HandSetTariffCashBackSaveAddonAsync(dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCashBackSaveAddonAsync(ByVal dsChanges As System.Data.DataSet, ByVal countryID As Integer, ByVal EffectedDate As Date, ByVal UpdatetedEmpoyeeID As Integer, ByVal SelectOption As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the cash-back completion delegate once.
            If (Me.HandSetTariffCashBackSaveAddonOperationCompleted Is Nothing) Then
                Me.HandSetTariffCashBackSaveAddonOperationCompleted = AddressOf Me.OnHandSetTariffCashBackSaveAddonOperationCompleted
            End If
            ' The operation name string must match the synchronous method's name for the framework
            ' to find the SOAP metadata.
            Me.InvokeAsync("HandSetTariffCashBackSaveAddon", New Object() {dsChanges, countryID, EffectedDate, UpdatetedEmpoyeeID, SelectOption, strDealerCode}, Me.HandSetTariffCashBackSaveAddonOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCashBackSaveAddonOperationCompleted(ByVal arg As Object)
            ' The event is skipped when no one has subscribed.
            If (Not (Me.HandSetTariffCashBackSaveAddonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState to the cash-back args type.
                RaiseEvent HandSetTariffCashBackSaveAddonCompleted(Me, New HandSetTariffCashBackSaveAddonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffPriceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' Sends only the change DataSet and the dealer code, with none of the country, date or
            ' employee values the add-on saves take.
            Dim results() As Object = Me.Invoke("HandSetTariffPriceSave", New Object() {dsChanges, strDealerCode})
            ' Returns the first result without a cast, so its type depends on what the service
            ' sends back.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing user state.
            Me.HandSetTariffPriceSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous save and then reused.
            If (Me.HandSetTariffPriceSaveOperationCompleted Is Nothing) Then
                Me.HandSetTariffPriceSaveOperationCompleted = AddressOf Me.OnHandSetTariffPriceSaveOperationCompleted
            End If
            ' Two values in signature order: DataSet first, then the dealer code.
            Me.InvokeAsync("HandSetTariffPriceSave", New Object() {dsChanges, strDealerCode}, Me.HandSetTariffPriceSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffPriceSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result of the save is discarded.
            If (Not (Me.HandSetTariffPriceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the price-save args type and raises the event with
                ' this proxy as the sender.
                RaiseEvent HandSetTariffPriceSaveCompleted(Me, New HandSetTariffPriceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
