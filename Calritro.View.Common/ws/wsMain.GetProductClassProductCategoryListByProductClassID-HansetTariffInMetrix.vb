' Calls a remote SOAP service from the client side, covering product category lookups,
' handset-tariff matrix queries, price and commission synchronisation, a daily GP total
' calculation and layaway cancellation. Each operation has a blocking form that sends its
' arguments through Invoke and casts the first returned element, plus asynchronous forms that send
' through InvokeAsync with a cached SendOrPostCallback. When an asynchronous call finishes, that
' callback wraps the base class's InvokeCompletedEventArgs in an operation-specific args object
' and raises the matching Completed event. The callback fields are shared by every call on one
' instance, and handlers must be attached to a Completed event before its Async method is called,
' because a completion with no subscriber is dropped.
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
        ''' Completion callback for GetProductCategoryListByProductClassIDAsync. It stays Nothing
        ''' until the first asynchronous call, and that call and every later one reuse the same
        ''' delegate.
        ''' </summary>
        Private GetProductCategoryListByProductClassIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the product class / product category asynchronous call.
        ''' It is created lazily in the four-argument Async overload.
        ''' </summary>
        Private GetProductClassProductCategoryListByProductClassIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for BestDealReportAsync. It is filled on first use and never
        ''' reset.
        ''' </summary>
        Private BestDealReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the price synchronising call. It is shared by every
        ''' overlapping call on this instance.
        ''' </summary>
        Private HandsetTariffPriceForSynchronizingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the commission synchronising call.
        ''' </summary>
        Private HandsetTariffCommissionForSynchronizingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the DataSet form of the tariff matrix call.
        ''' </summary>
        Private HansetTariffMetrixOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the byte-array form of the tariff matrix call.
        ''' </summary>
        Private HansetTariffMetrixByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for the add-on byte-array matrix call.
        ''' </summary>
        Private HansetTariffMetrixForAddonByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for CalculateGPDailyTotalAsync.
        ''' </summary>
        Private CalculateGPDailyTotalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for CancelLayawayAsync.
        ''' </summary>
        Private CancelLayawayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for HansetTariffInMetrixAsync. It is assigned lazily in that
        ''' method's userState overload at the end of the class.
        ''' </summary>
        Private HansetTariffInMetrixOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Shadows Event GetProductCategoryListByProductClassIDCompleted As GetProductCategoryListByProductClassIDCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event GetProductClassProductCategoryListByProductClassIDCompleted As GetProductClassProductCategoryListByProductClassIDCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event BestDealReportCompleted As BestDealReportCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event HandsetTariffPriceForSynchronizingCompleted As HandsetTariffPriceForSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event HandsetTariffCommissionForSynchronizingCompleted As HandsetTariffCommissionForSynchronizingCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event HansetTariffMetrixCompleted As HansetTariffMetrixCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event HansetTariffMetrixByteCompleted As HansetTariffMetrixByteCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event HansetTariffMetrixForAddonByteCompleted As HansetTariffMetrixForAddonByteCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event CalculateGPDailyTotalCompleted As CalculateGPDailyTotalCompletedEventHandler
        
        '''<remarks/>
        Public Shadows Event CancelLayawayCompleted As CancelLayawayCompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub GetProductCategoryListByProductClassIDAsync(ByVal iProductClassID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built only once, so every later asynchronous call passes the same
            ' callback instance instead of allocating a new one.
            If (Me.GetProductCategoryListByProductClassIDOperationCompleted Is Nothing) Then
                Me.GetProductCategoryListByProductClassIDOperationCompleted = AddressOf Me.OnGetProductCategoryListByProductClassIDOperationCompleted
            End If
            ' The array order must match the web method's parameter order: index 0 is the product
            ' class ID and index 1 the dealer code. The base class tracks pending calls by
            ' userState, so overlapping calls need distinct userState objects.
            Me.InvokeAsync("GetProductCategoryListByProductClassID", New Object() {iProductClassID, strDealerCode}, Me.GetProductCategoryListByProductClassIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether it succeeded, failed or was cancelled. The
        ''' callback is posted through the synchronization context captured when the call started,
        ''' so a UI caller receives it on its own thread.
        ''' </summary>
        Private Sub OnGetProductCategoryListByProductClassIDOperationCompleted(ByVal arg As Object)
            ' GetProductCategoryListByProductClassIDCompletedEvent is the hidden delegate field
            ' that VB creates for the event. With no subscriber it is Nothing, and the result is
            ' discarded without any error.
            If (Not (Me.GetProductCategoryListByProductClassIDCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds.
                ' Results carries the return values, Error holds a SOAP or transport failure, and
                ' Cancelled is set when the call was cancelled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this client, so one handler can serve several instances. The
                ' userState given to the Async call comes back unchanged so the handler can match
                ' the completion to its request.
                RaiseEvent GetProductCategoryListByProductClassIDCompleted(Me, New GetProductCategoryListByProductClassIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProductClassProductCategoryListByPro"& _ 
            "ductClassID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductClassProductCategoryListByProductClassID(ByVal iProductClassID As Integer, ByVal iNetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives, and a server fault is thrown here as a
            ' SoapException. The name string and the argument order {class ID, network ID, dealer
            ' code} must match the method signature, because wrapped literal style serialises each
            ' array slot as a child element of the request.
            Dim results() As Object = Me.Invoke("GetProductClassProductCategoryListByProductClassID", New Object() {iProductClassID, iNetworkID, strDealerCode})
            ' Index 0 holds the return value, and any ByRef values would follow it; this method
            ' has none. An empty or nil response element yields Nothing, which CType passes
            ' through for a reference type such as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductClassProductCategoryListByProductClassIDAsync(ByVal iProductClassID As Integer, ByVal iNetworkID As Integer, ByVal strDealerCode As String)
            ' This overload passes Nothing as the userState. Overlapping calls started through it
            ' cannot be told apart in the Completed handler and can conflict as pending
            ' operations.
            Me.GetProductClassProductCategoryListByProductClassIDAsync(iProductClassID, iNetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductClassProductCategoryListByProductClassIDAsync(ByVal iProductClassID As Integer, ByVal iNetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation as above. Because it is not synchronised, two threads starting the
            ' first call together may each assign a delegate, but the delegates are equivalent.
            If (Me.GetProductClassProductCategoryListByProductClassIDOperationCompleted Is Nothing) Then
                Me.GetProductClassProductCategoryListByProductClassIDOperationCompleted = AddressOf Me.OnGetProductClassProductCategoryListByProductClassIDOperationCompleted
            End If
            ' Three arguments, in the same order as the blocking version, so both forms send
            ' identical requests.
            Me.InvokeAsync("GetProductClassProductCategoryListByProductClassID", New Object() {iProductClassID, iNetworkID, strDealerCode}, Me.GetProductClassProductCategoryListByProductClassIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped base-class completion to the strongly typed
        ''' GetProductClassProductCategoryListByProductClassIDCompleted event.
        ''' </summary>
        Private Sub OnGetProductClassProductCategoryListByProductClassIDOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the DataSet returned by the server is lost, so attach
            ' handlers before calling the Async method.
            If (Not (Me.GetProductClassProductCategoryListByProductClassIDCompletedEvent) Is Nothing) Then
                ' The cast cannot fail here, because InvokeAsync only passes
                ' InvokeCompletedEventArgs to this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array, and the typed args object decides how
                ' index 0 is exposed.
                RaiseEvent GetProductClassProductCategoryListByProductClassIDCompleted(Me, New GetProductClassProductCategoryListByProductClassIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BestDealReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BestDealReport(ByVal bFuture As Boolean, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven arguments are packed in signature order. For example, bFuture=True,
            ' CountryID=1, a date, NetworkID=2, HandsetID=3, TariffID=4 and a dealer code fill
            ' indexes 0 to 6 in that order, and SelectedDate travels as an XML dateTime.
            Dim results() As Object = Me.Invoke("BestDealReport", New Object() {bFuture, CountryID, SelectedDate, NetworkID, HandsetID, TariffID, strDealerCode})
            ' The report comes back as a DataSet deserialised from the response. A nil result
            ' gives Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BestDealReportAsync(ByVal bFuture As Boolean, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing, which keeps one code path for
            ' starting the call.
            Me.BestDealReportAsync(bFuture, CountryID, SelectedDate, NetworkID, HandsetID, TariffID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BestDealReportAsync(ByVal bFuture As Boolean, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal HandsetID As Integer, ByVal TariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same one-time creation of the callback, shared by all BestDealReport calls on this
            ' instance.
            If (Me.BestDealReportOperationCompleted Is Nothing) Then
                Me.BestDealReportOperationCompleted = AddressOf Me.OnBestDealReportOperationCompleted
            End If
            ' The argument array must mirror the one in BestDealReport. Reordering either array
            ' without the other would send mismatched values to the server.
            Me.InvokeAsync("BestDealReport", New Object() {bFuture, CountryID, SelectedDate, NetworkID, HandsetID, TariffID, strDealerCode}, Me.BestDealReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for BestDealReportAsync, invoked by the base class with an
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnBestDealReportOperationCompleted(ByVal arg As Object)
            ' Checks the backing delegate directly, because raising an event with no handlers
            ' would be a no-op anyway and the typed args would be built for nothing.
            If (Not (Me.BestDealReportCompletedEvent) Is Nothing) Then
                ' Error is non-Nothing when the call threw, and in that case Results should not be
                ' trusted.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and UserState are forwarded unchanged from the base class.
                RaiseEvent BestDealReportCompleted(Me, New BestDealReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceForSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffPriceForSynchronizing(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments: product ID, effective date, the Latest flag and the dealer code. The
            ' server chooses which price rows to return from the date and the flag.
            Dim results() As Object = Me.Invoke("HandsetTariffPriceForSynchronizing", New Object() {ProductID, EffectiveDate, Latest, strDealerCode})
            ' The synchronisation data arrives as a DataSet at index 0 of the result array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandsetTariffPriceForSynchronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String)
            ' Convenience overload with no state object; only one such call should be in flight at
            ' a time.
            Me.HandsetTariffPriceForSynchronizingAsync(ProductID, EffectiveDate, Latest, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandsetTariffPriceForSynchronizingAsync(ByVal ProductID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigns the shared price-sync callback on first use.
            If (Me.HandsetTariffPriceForSynchronizingOperationCompleted Is Nothing) Then
                Me.HandsetTariffPriceForSynchronizingOperationCompleted = AddressOf Me.OnHandsetTariffPriceForSynchronizingOperationCompleted
            End If
            ' The argument order here must stay identical to HandsetTariffPriceForSynchronizing.
            Me.InvokeAsync("HandsetTariffPriceForSynchronizing", New Object() {ProductID, EffectiveDate, Latest, strDealerCode}, Me.HandsetTariffPriceForSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished price-sync call and turns the raw completion into the typed
        ''' event.
        ''' </summary>
        Private Sub OnHandsetTariffPriceForSynchronizingOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion, including any error, is silently dropped.
            If (Not (Me.HandsetTariffPriceForSynchronizingCompletedEvent) Is Nothing) Then
                ' The base class always supplies InvokeCompletedEventArgs for callbacks registered
                ' through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in
                ' HandsetTariffPriceForSynchronizingCompletedEventArgs and raises the event with
                ' this client as sender.
                RaiseEvent HandsetTariffPriceForSynchronizingCompleted(Me, New HandsetTariffPriceForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCommissionForSynchronizing"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffCommissionForSynchronizing(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as the price call plus SupplierID at index 1. The array is {ProductID,
            ' SupplierID, EffectiveDate, Latest, strDealerCode}, indexes 0 to 4.
            Dim results() As Object = Me.Invoke("HandsetTariffCommissionForSynchronizing", New Object() {ProductID, SupplierID, EffectiveDate, Latest, strDealerCode})
            ' Returns the commission DataSet from index 0. Nothing is returned if the response
            ' element was nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandsetTariffCommissionForSynchronizingAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the full overload.
            Me.HandsetTariffCommissionForSynchronizingAsync(ProductID, SupplierID, EffectiveDate, Latest, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandsetTariffCommissionForSynchronizingAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal EffectiveDate As Date, ByVal Latest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily assigns the commission-sync completion callback.
            If (Me.HandsetTariffCommissionForSynchronizingOperationCompleted Is Nothing) Then
                Me.HandsetTariffCommissionForSynchronizingOperationCompleted = AddressOf Me.OnHandsetTariffCommissionForSynchronizingOperationCompleted
            End If
            ' Five arguments, kept in the same order as the blocking commission method.
            Me.InvokeAsync("HandsetTariffCommissionForSynchronizing", New Object() {ProductID, SupplierID, EffectiveDate, Latest, strDealerCode}, Me.HandsetTariffCommissionForSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises HandsetTariffCommissionForSynchronizingCompleted when the asynchronous commission
        ''' call ends.
        ''' </summary>
        Private Sub OnHandsetTariffCommissionForSynchronizingOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.HandsetTariffCommissionForSynchronizingCompletedEvent) Is Nothing) Then
                ' The cast exposes Results, Error, Cancelled and UserState for forwarding.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object carries all four values so the handler can check for an
                ' error before reading the result.
                RaiseEvent HandsetTariffCommissionForSynchronizingCompleted(Me, New HandsetTariffCommissionForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffMetrix", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HansetTariffMetrix(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine arguments, ordered bFuture, category, supplier, country, date, network,
            ' business type, connection type and dealer. The ByteAsync and DataSet forms send this
            ' same order.
            Dim results() As Object = Me.Invoke("HansetTariffMetrix", New Object() {bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode})
            ' Unlike the Byte variant, the matrix comes back here as a DataSet rather than raw
            ' bytes.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HansetTariffMetrixAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String)
            ' No-state overload; it forwards all nine values plus Nothing.
            Me.HansetTariffMetrixAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HansetTariffMetrixAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First asynchronous matrix call creates the callback, and later calls reuse it.
            If (Me.HansetTariffMetrixOperationCompleted Is Nothing) Then
                Me.HansetTariffMetrixOperationCompleted = AddressOf Me.OnHansetTariffMetrixOperationCompleted
            End If
            ' Builds the same nine-element array as HansetTariffMetrix, so both forms query
            ' identically.
            Me.InvokeAsync("HansetTariffMetrix", New Object() {bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode}, Me.HansetTariffMetrixOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the DataSet matrix call.
        ''' </summary>
        Private Sub OnHansetTariffMetrixOperationCompleted(ByVal arg As Object)
            ' No subscriber means the matrix result is discarded.
            If (Not (Me.HansetTariffMetrixCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs, and this cast relies on that.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises HansetTariffMetrixCompleted with the full result array and status flags.
                RaiseEvent HansetTariffMetrixCompleted(Me, New HansetTariffMetrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffMetrixByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HansetTariffMetrixByte(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same nine parameters as HansetTariffMetrix. The return element is declared
            ' base64Binary, so the XML text is decoded into a byte array on arrival.
            Dim results() As Object = Me.Invoke("HansetTariffMetrixByte", New Object() {bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode})
            ' Index 0 is already a Byte() after deserialisation; a nil element gives Nothing, not
            ' an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub HansetTariffMetrixByteAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards to the state overload with Nothing.
            Me.HansetTariffMetrixByteAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HansetTariffMetrixByteAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the byte-matrix completion callback once per client instance.
            If (Me.HansetTariffMetrixByteOperationCompleted Is Nothing) Then
                Me.HansetTariffMetrixByteOperationCompleted = AddressOf Me.OnHansetTariffMetrixByteOperationCompleted
            End If
            ' Argument order must track HansetTariffMetrixByte exactly.
            Me.InvokeAsync("HansetTariffMetrixByte", New Object() {bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode}, Me.HansetTariffMetrixByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for the byte-array matrix call.
        ''' </summary>
        Private Sub OnHansetTariffMetrixByteOperationCompleted(ByVal arg As Object)
            ' Returns without raising anything when HansetTariffMetrixByteCompleted has no
            ' handlers.
            If (Not (Me.HansetTariffMetrixByteCompletedEvent) Is Nothing) Then
                ' Casts the untyped callback argument to the base-class completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event, with this client as sender.
                RaiseEvent HansetTariffMetrixByteCompleted(Me, New HansetTariffMetrixByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffMetrixForAddonByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HansetTariffMetrixForAddonByte(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eleven arguments: the nine matrix filters with ElementName at index 8 and
            ' IsTariffCategory at index 9 placed before the dealer code, which moves strDealerCode
            ' to index 10.
            Dim results() As Object = Me.Invoke("HansetTariffMetrixForAddonByte", New Object() {bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, ElementName, IsTariffCategory, strDealerCode})
            ' Returns the decoded base64 payload, or Nothing if the response element was nil.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub HansetTariffMetrixForAddonByteAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String)
            ' Passes all eleven values plus a Nothing state object.
            Me.HansetTariffMetrixForAddonByteAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, ElementName, IsTariffCategory, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HansetTariffMetrixForAddonByteAsync(ByVal bFuture As Boolean, ByVal ProductCategoryID As Integer, ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal SelectedDate As Date, ByVal NetworkID As Integer, ByVal BusinessTypeID As Integer, ByVal ConnectionTypeID As Integer, ByVal ElementName As String, ByVal IsTariffCategory As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time creation of the add-on matrix callback.
            If (Me.HansetTariffMetrixForAddonByteOperationCompleted Is Nothing) Then
                Me.HansetTariffMetrixForAddonByteOperationCompleted = AddressOf Me.OnHansetTariffMetrixForAddonByteOperationCompleted
            End If
            ' The eleven-element array must keep ElementName and IsTariffCategory before the
            ' dealer code, as in the blocking method.
            Me.InvokeAsync("HansetTariffMetrixForAddonByte", New Object() {bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, ElementName, IsTariffCategory, strDealerCode}, Me.HansetTariffMetrixForAddonByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an add-on matrix call finishes, on the context captured when it started.
        ''' </summary>
        Private Sub OnHansetTariffMetrixForAddonByteOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field of HansetTariffMetrixForAddonByteCompleted for
            ' subscribers.
            If (Not (Me.HansetTariffMetrixForAddonByteCompletedEvent) Is Nothing) Then
                ' The callback argument is the completion args produced by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancel flag and user state into the typed event
                ' args.
                RaiseEvent HansetTariffMetrixForAddonByteCompleted(Me, New HansetTariffMetrixForAddonByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CalculateGPDailyTotal", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateGPDailyTotal(ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal EffectiveDate As Date, ByVal WithConnectedStatus As Boolean, ByVal DealerCode As String) As Boolean
            ' Five arguments are sent: invoice, connection, effective date, the connected-status
            ' flag and the dealer code. The server's outcome comes back as a Boolean.
            Dim results() As Object = Me.Invoke("CalculateGPDailyTotal", New Object() {InvoiceID, ConnectionID, EffectiveDate, WithConnectedStatus, DealerCode})
            ' If results(0) were Nothing, CType would yield False, which callers could not
            ' distinguish from a real False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CalculateGPDailyTotalAsync(ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal EffectiveDate As Date, ByVal WithConnectedStatus As Boolean, ByVal DealerCode As String)
            ' Forwards to the state overload with Nothing.
            Me.CalculateGPDailyTotalAsync(InvoiceID, ConnectionID, EffectiveDate, WithConnectedStatus, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CalculateGPDailyTotalAsync(ByVal InvoiceID As Integer, ByVal ConnectionID As Integer, ByVal EffectiveDate As Date, ByVal WithConnectedStatus As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazily sets the GP total completion callback.
            If (Me.CalculateGPDailyTotalOperationCompleted Is Nothing) Then
                Me.CalculateGPDailyTotalOperationCompleted = AddressOf Me.OnCalculateGPDailyTotalOperationCompleted
            End If
            ' The argument order matches CalculateGPDailyTotal, with DealerCode last.
            Me.InvokeAsync("CalculateGPDailyTotal", New Object() {InvoiceID, ConnectionID, EffectiveDate, WithConnectedStatus, DealerCode}, Me.CalculateGPDailyTotalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the GP daily total call.
        ''' </summary>
        Private Sub OnCalculateGPDailyTotalOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and the Boolean result is lost, if the event has no handlers.
            If (Not (Me.CalculateGPDailyTotalCompletedEvent) Is Nothing) Then
                ' Obtains Results, Error, Cancelled and UserState from the base-class args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculateGPDailyTotalCompleted with those four values.
                RaiseEvent CalculateGPDailyTotalCompleted(Me, New CalculateGPDailyTotalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CancelLayaway", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelLayaway(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String) As Boolean
            ' Sends the sale order ID, employee ID and dealer code, in that order. A server fault
            ' is thrown as an exception rather than returned as False.
            Dim results() As Object = Me.Invoke("CancelLayaway", New Object() {SaleOrderID, EmployeeID, DealerCode})
            ' The server's Boolean answer is at index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelLayawayAsync(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String)
            ' No-state overload, delegating with Nothing.
            Me.CancelLayawayAsync(SaleOrderID, EmployeeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelLayawayAsync(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Creates the cancel-layaway callback on first use.
            If (Me.CancelLayawayOperationCompleted Is Nothing) Then
                Me.CancelLayawayOperationCompleted = AddressOf Me.OnCancelLayawayOperationCompleted
            End If
            ' Three arguments in the same order as CancelLayaway.
            Me.InvokeAsync("CancelLayaway", New Object() {SaleOrderID, EmployeeID, DealerCode}, Me.CancelLayawayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for CancelLayawayAsync.
        ''' </summary>
        Private Sub OnCancelLayawayOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing when no handler is attached, and then
            ' the result is dropped.
            If (Not (Me.CancelLayawayCompletedEvent) Is Nothing) Then
                ' The cast gives access to the completion values that are forwarded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CancelLayawayCompleted with this client as sender and the caller's
                ' userState.
                RaiseEvent CancelLayawayCompleted(Me, New CancelLayawayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffInMetrix", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HansetTariffInMetrix(ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments: network, service provider, handset, tariff and dealer code. The
            ' matching rows come back as a DataSet.
            Dim results() As Object = Me.Invoke("HansetTariffInMetrix", New Object() {iNetworkID, iServiceProviderID, iHandsetID, iTariffID, strDealerCode})
            ' Nothing is returned if the response carried a nil element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HansetTariffInMetrixAsync(ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal strDealerCode As String)
            ' Forwards all five values with a Nothing userState.
            Me.HansetTariffInMetrixAsync(iNetworkID, iServiceProviderID, iHandsetID, iTariffID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HansetTariffInMetrixAsync(ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal iHandsetID As Integer, ByVal iTariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy, cached creation of the completion callback as the other operations.
            If (Me.HansetTariffInMetrixOperationCompleted Is Nothing) Then
                Me.HansetTariffInMetrixOperationCompleted = AddressOf Me.OnHansetTariffInMetrixOperationCompleted
            End If
            ' The five-element array must stay in the order used by HansetTariffInMetrix, so both
            ' forms send the same request.
            Me.InvokeAsync("HansetTariffInMetrix", New Object() {iNetworkID, iServiceProviderID, iHandsetID, iTariffID, strDealerCode}, Me.HansetTariffInMetrixOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
