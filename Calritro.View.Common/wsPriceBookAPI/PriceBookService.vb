Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsPriceBookAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PriceBookServiceSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModelBase))>  _
    Partial Public Class PriceBookService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation, kept in a field so it is built on the first
        ''' background call and reused by every later call of that operation. It stays Nothing until
        ''' then.
        ''' </summary>
        Private PriceBookCategorySaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate to OnPriceBookCategoryListOperationCompleted, filled by the
        ''' three-argument PriceBookCategoryListAsync the first time it runs on this instance.
        ''' </summary>
        Private PriceBookCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the same lazy pattern for the plain array form of DealerPriceBookCategorySave. The
        ''' byte-array form has its own field below, so the two saves never share a completion path.
        ''' </summary>
        Private DealerPriceBookCategorySaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Paired with OnDealerPriceBookCategorySaveWithCompressionOperationCompleted, so
        ''' completions of the byte-array save raise only the WithCompression event and never
        ''' DealerPriceBookCategorySaveCompleted.
        ''' </summary>
        Private DealerPriceBookCategorySaveWithCompressionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled on the first DealerPriceBookCategoryListAsync call, whichever overload the caller
        ''' used, because the two-argument form forwards to the three-argument one.
        ''' </summary>
        Private DealerPriceBookCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs PriceBookListAsync. While it is Nothing, no background PriceBookList call has been
        ''' started on this instance.
        ''' </summary>
        Private PriceBookListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnNetworkProductCategoryCommissionElementListOperationCompleted once that
        ''' operation's async method has run.
        ''' </summary>
        Private NetworkProductCategoryCommissionElementListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookSaveAsync. The Async method fills it only while it is
        ''' Nothing, so a different delegate stored here would receive every later save completion.
        ''' </summary>
        Private PriceBookSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookSelectAsync. It is kept apart from
        ''' SellingPriceBookProductList's field even though both operations send a
        ''' PriceBookSelectParam.
        ''' </summary>
        Private PriceBookSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookCommissionListAsync, filled on its first use.
        ''' </summary>
        Private PriceBookCommissionListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for the array form of the commission save. The byte-array form uses
        ''' the next field.
        ''' </summary>
        Private PriceBookCommissionSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookCommissionSaveWithCompressionAsync, filled on its
        ''' first use.
        ''' </summary>
        Private PriceBookCommissionSaveWithCompressionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookHistoryListAsync.
        ''' </summary>
        Private PriceBookHistoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookProductListAsync. It is separate from the combination
        ''' list's field, so their events stay apart even though both operations return the same
        ''' result type.
        ''' </summary>
        Private PriceBookProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookHandsetTariffCombinationListAsync.
        ''' </summary>
        Private PriceBookHandsetTariffCombinationListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookHandsetTariffListAsync.
        ''' </summary>
        Private PriceBookHandsetTariffListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for PriceBookCommissionDefaultValueCalculateAsync.
        ''' </summary>
        Private PriceBookCommissionDefaultValueCalculateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for CopyPriceBookCommissionAsync. CopyPriceBookExistingCommission
        ''' has its own field even though both operations take the same parameter type.
        ''' </summary>
        Private CopyPriceBookCommissionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for CopyPriceBookExistingCommissionAsync.
        ''' </summary>
        Private CopyPriceBookExistingCommissionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for ApplicationPriceBookCategoryListAsync.
        ''' </summary>
        Private ApplicationPriceBookCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for ApplicationPriceBookCategorySaveAsync.
        ''' </summary>
        Private ApplicationPriceBookCategorySaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SellingPriceBookProductSaveWithCompressionAsync.
        ''' </summary>
        Private SellingPriceBookProductSaveWithCompressionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SellingPriceBookProductListAsync. With it, each of the
        ''' twenty-three operations in this class has exactly one callback field.
        ''' </summary>
        Private SellingPriceBookProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential mode counts as chosen on purpose, so a later Url change must
        ''' leave it alone. False only while the constructor's own choice for a local endpoint is in
        ''' force.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from application settings. Default credentials are switched on only
        ''' for a localhost address on port 1024 or higher, such as localhost:8080. Any other
        ''' address leaves the credential setting as the base class has it.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so the base Url and credential properties exist
            ' before the Url setter and IsLocalFileSystemWebService read them.
            MyBase.New
            ' This assignment goes through the shadowed Url setter below. A setting that is not an
            ' absolute URI makes System.Uri throw, so a bad setting fails construction.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsPriceBookAPI_PriceBookService
            ' This uses the same helper as the Url setter, so the constructor and later address
            ' changes agree on what counts as a local endpoint.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The UseDefaultCredentials setter marks the choice as explicit, so the next line
                ' must come after it to mark the choice as the constructor's own. If the two lines
                ' were swapped, a later move to a remote Url would leave default credentials on.
                Me.UseDefaultCredentials = true
                ' With the flag False, the Url setter below is the only code in this class that
                ' can switch default credentials back off on its own.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint is counted as explicit, so later Url changes never touch
                ' the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This is Shadows, not Overrides. Code that holds this object through a base-type
        ''' reference reaches the base Url directly and skips the credential rule below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' There is no separate copy of the address in this class, so this getter and the
                ' base Url always return the same value.
                Return MyBase.Url
            End Get
            Set
                ' This test runs before the new value is stored, because it compares the old
                ' address with the new one. Default credentials are turned off only when moving
                ' from a local to a non-local address and nobody has set them explicitly. For
                ' example, localhost:8080 to a remote host turns them off, while localhost:8080 to
                ' localhost:9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, so the flag stays False and the
                    ' constructor's choice is still treated as its own.
                    MyBase.UseDefaultCredentials = false
                End If
                ' This is stored after the test above. Storing it first would make the test
                ' compare the new address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, marks the credential mode as chosen and stops
        ''' the Url setter from changing it afterwards. Because this is Shadows, assignments through
        ''' a base-type reference do not set the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' The explicit-choice flag plays no part in reading. Only writes through this
                ' shadowed setter change it.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is written before the flag is set. The Url setter writes
                ' MyBase.UseDefaultCredentials directly, which is what lets it change the value
                ' without marking it as explicit.
                MyBase.UseDefaultCredentials = value
                ' Once True, the flag is set back to False only by the constructor line that
                ' follows its own assignment, so for a caller this choice is permanent for the
                ' life of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These are the completion events for the background calls. They are raised through the
        ''' callback handed to InvokeAsync, so a call started on the Windows Forms UI thread reports
        ''' back on that thread.
        ''' </summary>
        Public Event PriceBookCategorySaveCompleted As PriceBookCategorySaveCompletedEventHandler
        
        ''' <summary>
        ''' Raised only from OnPriceBookCategoryListOperationCompleted, and only when a handler is
        ''' attached at the moment the call completes.
        ''' </summary>
        Public Event PriceBookCategoryListCompleted As PriceBookCategoryListCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive this client as sender, so one handler can serve several
        ''' PriceBookService instances and still tell them apart.
        ''' </summary>
        Public Event DealerPriceBookCategorySaveCompleted As DealerPriceBookCategorySaveCompletedEventHandler
        
        ''' <summary>
        ''' Completion of the byte-array dealer category save. It is separate from
        ''' DealerPriceBookCategorySaveCompleted, so a handler on one event does not see the other's
        ''' results.
        ''' </summary>
        Public Event DealerPriceBookCategorySaveWithCompressionCompleted As DealerPriceBookCategorySaveWithCompressionCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per DealerPriceBookCategoryListAsync call that ends, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Public Event DealerPriceBookCategoryListCompleted As DealerPriceBookCategoryListCompletedEventHandler
        
        ''' <summary>
        ''' Raised from OnPriceBookListOperationCompleted with event args built from the base
        ''' class's Results, Error, Cancelled and UserState.
        ''' </summary>
        Public Event PriceBookListCompleted As PriceBookListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each finished NetworkProductCategoryCommissionElementListAsync call.
        ''' </summary>
        Public Event NetworkProductCategoryCommissionElementListCompleted As NetworkProductCategoryCommissionElementListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each finished PriceBookSaveAsync call. A failed save still raises it, with
        ''' the exception passed as the error argument.
        ''' </summary>
        Public Event PriceBookSaveCompleted As PriceBookSaveCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each finished PriceBookSelectAsync call. It is not raised for
        ''' SellingPriceBookProductList, even though that operation sends the same parameter type.
        ''' </summary>
        Public Event PriceBookSelectCompleted As PriceBookSelectCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each finished PriceBookCommissionListAsync call.
        ''' </summary>
        Public Event PriceBookCommissionListCompleted As PriceBookCommissionListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the array form of the commission save only.
        ''' </summary>
        Public Event PriceBookCommissionSaveCompleted As PriceBookCommissionSaveCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the byte-array form of the commission save only.
        ''' </summary>
        Public Event PriceBookCommissionSaveWithCompressionCompleted As PriceBookCommissionSaveWithCompressionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each finished PriceBookHistoryListAsync call.
        ''' </summary>
        Public Event PriceBookHistoryListCompleted As PriceBookHistoryListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for PriceBookProductListAsync. Handlers that also listen to the combination list
        ''' event must use the event, not the result type, to tell the two apart.
        ''' </summary>
        Public Event PriceBookProductListCompleted As PriceBookProductListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for PriceBookHandsetTariffCombinationListAsync.
        ''' </summary>
        Public Event PriceBookHandsetTariffCombinationListCompleted As PriceBookHandsetTariffCombinationListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for PriceBookHandsetTariffListAsync.
        ''' </summary>
        Public Event PriceBookHandsetTariffListCompleted As PriceBookHandsetTariffListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for PriceBookCommissionDefaultValueCalculateAsync. The results slot holds the
        ''' wrapped Boolean.
        ''' </summary>
        Public Event PriceBookCommissionDefaultValueCalculateCompleted As PriceBookCommissionDefaultValueCalculateCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CopyPriceBookCommissionAsync. The results slot holds the wrapped Boolean.
        ''' </summary>
        Public Event CopyPriceBookCommissionCompleted As CopyPriceBookCommissionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CopyPriceBookExistingCommissionAsync. The results slot holds the wrapped
        ''' Int32.
        ''' </summary>
        Public Event CopyPriceBookExistingCommissionCompleted As CopyPriceBookExistingCommissionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ApplicationPriceBookCategoryListAsync.
        ''' </summary>
        Public Event ApplicationPriceBookCategoryListCompleted As ApplicationPriceBookCategoryListCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ApplicationPriceBookCategorySaveAsync.
        ''' </summary>
        Public Event ApplicationPriceBookCategorySaveCompleted As ApplicationPriceBookCategorySaveCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SellingPriceBookProductSaveWithCompressionAsync.
        ''' </summary>
        Public Event SellingPriceBookProductSaveWithCompressionCompleted As SellingPriceBookProductSaveWithCompressionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SellingPriceBookProductListAsync, the last operation this class exposes.
        ''' </summary>
        Public Event SellingPriceBookProductListCompleted As SellingPriceBookProductListCompletedEventHandler
        
        ''' <summary>
        ''' The action and namespaces must match the service contract. In the wrapped literal style,
        ''' parameter names become the XML element names. Renaming pPriceBookCategory or
        ''' pAuthentication therefore changes the request the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookCategorySave(ByVal pPriceBookCategory() As PriceBookCategory, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCategory
            ' The name passed to Invoke must be this method's own name, because the base class
            ' uses it to find this method's SOAP attributes. Arguments go in declaration order. A
            ' SOAP fault or transport error surfaces here as an exception, and nothing in this
            ' class catches it.
            Dim results() As Object = Me.Invoke("PriceBookCategorySave", New Object() {pPriceBookCategory, pAuthentication})
            ' Each operation returns a single value, so the results array holds it at index 0.
            Return CType(results(0),BusinessObjectOutOfPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' This overload has no user state, so this call cannot be told apart from other pending
        ''' calls in the completion handler or in CancelAsync.
        ''' </summary>
        Public Overloads Sub PriceBookCategorySaveAsync(ByVal pPriceBookCategory() As PriceBookCategory, ByVal pAuthentication As Authentication)
            ' Nothing is passed as userState, so the completion event reports UserState as Nothing
            ' for every call made through this overload.
            Me.PriceBookCategorySaveAsync(pPriceBookCategory, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The result, error or cancellation arrives only through
        ''' PriceBookCategorySaveCompleted. userState is handed back unchanged in the event args and
        ''' is also what CancelAsync matches on.
        ''' </summary>
        Public Overloads Sub PriceBookCategorySaveAsync(ByVal pPriceBookCategory() As PriceBookCategory, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The delegate is created once and shared by every call of this operation, so
            ' userState is the only thing that tells concurrent calls apart.
            If (Me.PriceBookCategorySaveOperationCompleted Is Nothing) Then
                Me.PriceBookCategorySaveOperationCompleted = AddressOf Me.OnPriceBookCategorySaveOperationCompleted
            End If
            Me.InvokeAsync("PriceBookCategorySave", New Object() {pPriceBookCategory, pAuthentication}, Me.PriceBookCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the background call ends. If no handler is attached, the outcome is
        ''' dropped, including any error, so a failed background save with no handler leaves no
        ''' trace.
        ''' </summary>
        Private Sub OnPriceBookCategorySaveOperationCompleted(ByVal arg As Object)
            ' PriceBookCategorySaveCompletedEvent is the hidden backing field Visual Basic creates
            ' for the event. Nothing means no handler is attached.
            If (Not (Me.PriceBookCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged from the
                ' base class arguments.
                RaiseEvent PriceBookCategorySaveCompleted(Me, New PriceBookCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This list call takes only the authentication and has no search filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookCategoryList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCategory
            ' The argument array has a single element, so the wrapped request carries only the
            ' authentication element, matched to the single declared parameter.
            Dim results() As Object = Me.Invoke("PriceBookCategoryList", New Object() {pAuthentication})
            ' CType of Nothing yields Nothing, so an empty results slot reaches the caller as
            ' Nothing rather than as a cast error. Callers should test the returned object before
            ' using it.
            Return CType(results(0),BusinessObjectOutOfPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' A convenience overload with no userState. It forwards to the overload below, which does
        ''' the actual work.
        ''' </summary>
        Public Overloads Sub PriceBookCategoryListAsync(ByVal pAuthentication As Authentication)
            ' This forwards with Nothing, so calls made this way all report the same UserState and
            ' cannot be cancelled one at a time.
            Me.PriceBookCategoryListAsync(pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same order as every Async method here: first make sure the callback
        ''' exists, then hand the call to InvokeAsync.
        ''' </summary>
        Public Overloads Sub PriceBookCategoryListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created at most once per instance. Later calls find the field filled
            ' and skip straight to InvokeAsync.
            If (Me.PriceBookCategoryListOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion runs against this client's
                ' event handlers and no other's.
                Me.PriceBookCategoryListOperationCompleted = AddressOf Me.OnPriceBookCategoryListOperationCompleted
            End If
            ' The argument array must match the synchronous PriceBookCategoryList: same operation
            ' name, same single argument, same order.
            Me.InvokeAsync("PriceBookCategoryList", New Object() {pAuthentication}, Me.PriceBookCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this with an Object argument, so the cast inside is required before
        ''' the results can be read.
        ''' </summary>
        Private Sub OnPriceBookCategoryListOperationCompleted(ByVal arg As Object)
            ' The test runs on each completion, so a handler attached after the call started still
            ' receives the result, and one removed before it finishes receives nothing.
            If (Not (Me.PriceBookCategoryListCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs typed as Object, so the cast
                ' recovers the Results array and the status fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run in turn, synchronously, inside this callback. An exception thrown
                ' by a handler propagates out of this method.
                RaiseEvent PriceBookCategoryListCompleted(Me, New PriceBookCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This saves an array of categories in one request. The array is serialized in the order
        ''' given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DealerPriceBookCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerPriceBookCategorySave(ByVal pDealerPriceBookCategory() As DealerPriceBookCategory, ByVal pAuthentication As Authentication) As BusinessObjectOutOfDealerPriceBookCategory
            ' This blocks the calling thread until the response arrives or the base class's
            ' Timeout elapses. The array argument is sent as the first parameter, ahead of the
            ' authentication.
            Dim results() As Object = Me.Invoke("DealerPriceBookCategorySave", New Object() {pDealerPriceBookCategory, pAuthentication})
            ' The dealer result type is shared with the byte-array save, so callers can handle
            ' both saves' results with the same code.
            Return CType(results(0),BusinessObjectOutOfDealerPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' This forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DealerPriceBookCategorySaveAsync(ByVal pDealerPriceBookCategory() As DealerPriceBookCategory, ByVal pAuthentication As Authentication)
            ' Every call made through this overload reports UserState as Nothing, so concurrent
            ' saves started here cannot be told apart on completion.
            Me.DealerPriceBookCategorySaveAsync(pDealerPriceBookCategory, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array is held by reference until the background request serializes it. Changing its
        ''' elements right after this call returns can change what is sent.
        ''' </summary>
        Public Overloads Sub DealerPriceBookCategorySaveAsync(ByVal pDealerPriceBookCategory() As DealerPriceBookCategory, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created only on the first call; after that the field is reused.
            If (Me.DealerPriceBookCategorySaveOperationCompleted Is Nothing) Then
                ' This binds the dealer save's completion handler to this instance.
                Me.DealerPriceBookCategorySaveOperationCompleted = AddressOf Me.OnDealerPriceBookCategorySaveOperationCompleted
            End If
            ' The operation name and argument order here must match DealerPriceBookCategorySave
            ' above, because the base class resolves the SOAP attributes from that method's name.
            Me.InvokeAsync("DealerPriceBookCategorySave", New Object() {pDealerPriceBookCategory, pAuthentication}, Me.DealerPriceBookCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background dealer category save ends, on whatever thread the base class uses
        ''' to post completions.
        ''' </summary>
        Private Sub OnDealerPriceBookCategorySaveOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result or error is discarded.
            If (Not (Me.DealerPriceBookCategorySaveCompletedEvent) Is Nothing) Then
                ' The cast exposes the base completion data so it can be copied into the typed
                ' event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied straight across. The typed args add
                ' only a typed view over the same Results array.
                RaiseEvent DealerPriceBookCategorySaveCompleted(Me, New DealerPriceBookCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The byte array is sent as a base64Binary element exactly as given. This client does not
        ''' compress it, so the caller must supply the payload in the form the service expects. The
        ''' call returns the same result type as DealerPriceBookCategorySave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DealerPriceBookCategorySaveWithCompression", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerPriceBookCategorySaveWithCompression(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal pDealerPriceBookCategory() As Byte, ByVal pAuthentication As Authentication) As BusinessObjectOutOfDealerPriceBookCategory
            ' The byte array is passed as a single object inside the argument array, not spread
            ' into separate arguments, so it reaches the serializer whole.
            Dim results() As Object = Me.Invoke("DealerPriceBookCategorySaveWithCompression", New Object() {pDealerPriceBookCategory, pAuthentication})
            ' This yields the same dealer category result type as the array save, so handling code
            ' can be shared.
            Return CType(results(0),BusinessObjectOutOfDealerPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DealerPriceBookCategorySaveWithCompressionAsync(ByVal pDealerPriceBookCategory() As Byte, ByVal pAuthentication As Authentication)
            ' The byte array is passed on as the same reference, not copied here.
            Me.DealerPriceBookCategorySaveWithCompressionAsync(pDealerPriceBookCategory, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The bytes are read only when the background request is serialized, so the caller should
        ''' not reuse or clear the buffer while the call is pending.
        ''' </summary>
        Public Overloads Sub DealerPriceBookCategorySaveWithCompressionAsync(ByVal pDealerPriceBookCategory() As Byte, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first byte-array save, independently of the plain
            ' dealer save.
            If (Me.DealerPriceBookCategorySaveWithCompressionOperationCompleted Is Nothing) Then
                ' This binds the byte-array save's completion to its own handler.
                Me.DealerPriceBookCategorySaveWithCompressionOperationCompleted = AddressOf Me.OnDealerPriceBookCategorySaveWithCompressionOperationCompleted
            End If
            ' The operation name must match DealerPriceBookCategorySaveWithCompression exactly,
            ' because it selects the base64Binary parameter mapping declared on that method.
            Me.InvokeAsync("DealerPriceBookCategorySaveWithCompression", New Object() {pDealerPriceBookCategory, pAuthentication}, Me.DealerPriceBookCategorySaveWithCompressionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background byte-array dealer save ends.
        ''' </summary>
        Private Sub OnDealerPriceBookCategorySaveWithCompressionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.DealerPriceBookCategorySaveWithCompressionCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are passed through and not raised here, so handlers must
                ' check them before reading the result.
                RaiseEvent DealerPriceBookCategorySaveWithCompressionCompleted(Me, New DealerPriceBookCategorySaveWithCompressionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The search parameter object is serialized as given. This client adds no filtering of its
        ''' own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DealerPriceBookCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerPriceBookCategoryList(ByVal pSearchParam As DealerPriceBookCategorySearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfDealerPriceBookCategory
            ' The search parameter and authentication are sent as two sibling elements in this
            ' order.
            Dim results() As Object = Me.Invoke("DealerPriceBookCategoryList", New Object() {pSearchParam, pAuthentication})
            ' A listing returns the same dealer category result type as the saves, so list and
            ' save results can share display code.
            Return CType(results(0),BusinessObjectOutOfDealerPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DealerPriceBookCategoryListAsync(ByVal pSearchParam As DealerPriceBookCategorySearchParam, ByVal pAuthentication As Authentication)
            ' Listing calls made through this overload cannot be cancelled one at a time, because
            ' they all share the same Nothing state.
            Me.DealerPriceBookCategoryListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' A caller that starts a new list while an older one is still running should pass a
        ''' distinct userState, so stale results can be recognised and ignored.
        ''' </summary>
        Public Overloads Sub DealerPriceBookCategoryListAsync(ByVal pSearchParam As DealerPriceBookCategorySearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.DealerPriceBookCategoryListOperationCompleted Is Nothing) Then
                ' This binds the list completion handler to this instance.
                Me.DealerPriceBookCategoryListOperationCompleted = AddressOf Me.OnDealerPriceBookCategoryListOperationCompleted
            End If
            ' The search object is serialized when the background request is sent, not at this
            ' point.
            Me.InvokeAsync("DealerPriceBookCategoryList", New Object() {pSearchParam, pAuthentication}, Me.DealerPriceBookCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background dealer category list ends.
        ''' </summary>
        Private Sub OnDealerPriceBookCategoryListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is discarded.
            If (Not (Me.DealerPriceBookCategoryListCompletedEvent) Is Nothing) Then
                ' The cast exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' These values are passed through unchanged into the typed event args.
                RaiseEvent DealerPriceBookCategoryListCompleted(Me, New DealerPriceBookCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The call returns the same result type as PriceBookSave and PriceBookSelect.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookList(ByVal pSearchParam As PriceBookSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBook
            ' This blocks the calling thread until PriceBookList answers or the base class's
            ' Timeout elapses.
            Dim results() As Object = Me.Invoke("PriceBookList", New Object() {pSearchParam, pAuthentication})
            ' This yields the same result type as the price book save and select, so one handler
            ' shape fits all three.
            Return CType(results(0),BusinessObjectOutOfPriceBook)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookListAsync(ByVal pSearchParam As PriceBookSearchParam, ByVal pAuthentication As Authentication)
            ' The only difference from the overload below is the missing userState.
            Me.PriceBookListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns before any network work is done. The list arrives later through
        ''' PriceBookListCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookListAsync(ByVal pSearchParam As PriceBookSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookListOperationCompleted Is Nothing) Then
                ' This binds OnPriceBookListOperationCompleted to this instance.
                Me.PriceBookListOperationCompleted = AddressOf Me.OnPriceBookListOperationCompleted
            End If
            ' Name, arguments and callback all refer to PriceBookList, keeping the async path in
            ' step with the synchronous one.
            Me.InvokeAsync("PriceBookList", New Object() {pSearchParam, pAuthentication}, Me.PriceBookListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background PriceBookList call ends.
        ''' </summary>
        Private Sub OnPriceBookListOperationCompleted(ByVal arg As Object)
            ' The handler check is repeated on every completion, not cached.
            If (Not (Me.PriceBookListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed on whole. The typed args decide how to read it.
                RaiseEvent PriceBookListCompleted(Me, New PriceBookListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The result type is BusinessObjectOutOfPriceBookCommissionStructure, not a category list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NetworkProductCategoryCommissionElementList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkProductCategoryCommissionElementList(ByVal pSearchParam As NetworkProductCategoryCommissionElementSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCommissionStructure
            ' The commission element search and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("NetworkProductCategoryCommissionElementList", New Object() {pSearchParam, pAuthentication})
            ' The cast expects the commission structure type. A response mapped to a different
            ' type would fail here with InvalidCastException.
            Return CType(results(0),BusinessObjectOutOfPriceBookCommissionStructure)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub NetworkProductCategoryCommissionElementListAsync(ByVal pSearchParam As NetworkProductCategoryCommissionElementSearchParam, ByVal pAuthentication As Authentication)
            ' Calls made this way are indistinguishable from each other on completion.
            Me.NetworkProductCategoryCommissionElementListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through
        ''' NetworkProductCategoryCommissionElementListCompleted.
        ''' </summary>
        Public Overloads Sub NetworkProductCategoryCommissionElementListAsync(ByVal pSearchParam As NetworkProductCategoryCommissionElementSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.NetworkProductCategoryCommissionElementListOperationCompleted Is Nothing) Then
                ' This binds the handler for this operation to this instance.
                Me.NetworkProductCategoryCommissionElementListOperationCompleted = AddressOf Me.OnNetworkProductCategoryCommissionElementListOperationCompleted
            End If
            ' The operation name must stay identical to the synchronous method's name for the base
            ' class to find its SOAP attributes.
            Me.InvokeAsync("NetworkProductCategoryCommissionElementList", New Object() {pSearchParam, pAuthentication}, Me.NetworkProductCategoryCommissionElementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background commission element list ends.
        ''' </summary>
        Private Sub OnNetworkProductCategoryCommissionElementListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.NetworkProductCategoryCommissionElementListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The structure result stays inside Results until a handler reads it through the
                ' typed args.
                RaiseEvent NetworkProductCategoryCommissionElementListCompleted(Me, New NetworkProductCategoryCommissionElementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This saves a single price book rather than an array, unlike the category and commission
        ''' saves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookSave(ByVal pPriceBook As PriceBook, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBook
            ' A single PriceBook object is sent, not an array, so one call saves one price book.
            Dim results() As Object = Me.Invoke("PriceBookSave", New Object() {pPriceBook, pAuthentication})
            ' The saved price book comes back in the same wrapper type that PriceBookList and
            ' PriceBookSelect use.
            Return CType(results(0),BusinessObjectOutOfPriceBook)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookSaveAsync(ByVal pPriceBook As PriceBook, ByVal pAuthentication As Authentication)
            ' Saves started this way cannot be matched to their completions when several run at
            ' once.
            Me.PriceBookSaveAsync(pPriceBook, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing the price book itself as userState is one way to learn on completion which
        ''' object the result belongs to.
        ''' </summary>
        Public Overloads Sub PriceBookSaveAsync(ByVal pPriceBook As PriceBook, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first save.
            If (Me.PriceBookSaveOperationCompleted Is Nothing) Then
                ' This binds the save handler to this instance.
                Me.PriceBookSaveOperationCompleted = AddressOf Me.OnPriceBookSaveOperationCompleted
            End If
            ' The PriceBook is serialized when the background request is sent. Changes made to it
            ' before then may be included.
            Me.InvokeAsync("PriceBookSave", New Object() {pPriceBook, pAuthentication}, Me.PriceBookSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background price book save ends.
        ''' </summary>
        Private Sub OnPriceBookSaveOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, a failed save goes unreported.
            If (Not (Me.PriceBookSaveCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled, Error and the result are copied through unchanged for the handler to
                ' inspect.
                RaiseEvent PriceBookSaveCompleted(Me, New PriceBookSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PriceBookSelectParam is shared with SellingPriceBookProductList, so a change to that
        ''' type affects both calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookSelect(ByVal pSelectParam As PriceBookSelectParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBook
            ' The select parameter and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("PriceBookSelect", New Object() {pSelectParam, pAuthentication})
            ' The result type is shared with PriceBookList and PriceBookSave.
            Return CType(results(0),BusinessObjectOutOfPriceBook)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookSelectAsync(ByVal pSelectParam As PriceBookSelectParam, ByVal pAuthentication As Authentication)
            ' There is no per-call state, so cancelling through this overload is not possible.
            Me.PriceBookSelectAsync(pSelectParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The selected price book arrives through PriceBookSelectCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookSelectAsync(ByVal pSelectParam As PriceBookSelectParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookSelectOperationCompleted Is Nothing) Then
                ' This binds the select handler to this instance.
                Me.PriceBookSelectOperationCompleted = AddressOf Me.OnPriceBookSelectOperationCompleted
            End If
            ' Using "SellingPriceBookProductList" here by mistake would still compile, because the
            ' parameter type is the same, but it would fetch a different result type.
            Me.InvokeAsync("PriceBookSelect", New Object() {pSelectParam, pAuthentication}, Me.PriceBookSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background select ends.
        ''' </summary>
        Private Sub OnPriceBookSelectOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.PriceBookSelectCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed straight into PriceBookSelectCompletedEventArgs.
                RaiseEvent PriceBookSelectCompleted(Me, New PriceBookSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The call returns the same result type as PriceBookCommissionSave, PriceBookProductList
        ''' and PriceBookHandsetTariffCombinationList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookCommissionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookCommissionList(ByVal pSearchParam As PriceBookCommissionSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCommission
            ' The commission search and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("PriceBookCommissionList", New Object() {pSearchParam, pAuthentication})
            ' The result type is shared by four operations here, so the result alone does not show
            ' which one produced it.
            Return CType(results(0),BusinessObjectOutOfPriceBookCommission)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionListAsync(ByVal pSearchParam As PriceBookCommissionSearchParam, ByVal pAuthentication As Authentication)
            ' Commission lists started this way report no per-call state.
            Me.PriceBookCommissionListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through PriceBookCommissionListCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionListAsync(ByVal pSearchParam As PriceBookCommissionSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookCommissionListOperationCompleted Is Nothing) Then
                ' This binds the commission list handler to this instance.
                Me.PriceBookCommissionListOperationCompleted = AddressOf Me.OnPriceBookCommissionListOperationCompleted
            End If
            ' This keeps the name and argument order of PriceBookCommissionList.
            Me.InvokeAsync("PriceBookCommissionList", New Object() {pSearchParam, pAuthentication}, Me.PriceBookCommissionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background commission list ends.
        ''' </summary>
        Private Sub OnPriceBookCommissionListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.PriceBookCommissionListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookCommissionListCompleted(Me, New PriceBookCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes an array of commissions. Element order and content are sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookCommissionSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookCommissionSave(ByVal pPriceBookCommissionList() As PriceBookCommission, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCommission
            ' The whole array is sent in one request. An empty array still sends the request, with
            ' no commission elements in it.
            Dim results() As Object = Me.Invoke("PriceBookCommissionSave", New Object() {pPriceBookCommissionList, pAuthentication})
            ' The reply uses the same commission wrapper that the commission list returns.
            Return CType(results(0),BusinessObjectOutOfPriceBookCommission)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionSaveAsync(ByVal pPriceBookCommissionList() As PriceBookCommission, ByVal pAuthentication As Authentication)
            ' Commission saves started this way cannot be told apart on completion.
            Me.PriceBookCommissionSaveAsync(pPriceBookCommissionList, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array reference is kept until the background request serializes it.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionSaveAsync(ByVal pPriceBookCommissionList() As PriceBookCommission, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookCommissionSaveOperationCompleted Is Nothing) Then
                ' This binds the array-save handler to this instance.
                Me.PriceBookCommissionSaveOperationCompleted = AddressOf Me.OnPriceBookCommissionSaveOperationCompleted
            End If
            ' The name must stay "PriceBookCommissionSave" and not the WithCompression name, which
            ' expects a byte array.
            Me.InvokeAsync("PriceBookCommissionSave", New Object() {pPriceBookCommissionList, pAuthentication}, Me.PriceBookCommissionSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background array commission save ends.
        ''' </summary>
        Private Sub OnPriceBookCommissionSaveOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed save leaves no trace.
            If (Not (Me.PriceBookCommissionSaveCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookCommissionSaveCompleted(Me, New PriceBookCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The bytes are sent as a base64Binary element exactly as given. This client does not
        ''' compress them, so the caller supplies the payload in the form the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookCommissionSaveWithCompression", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookCommissionSaveWithCompression(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal pPriceBookCommissionList() As Byte, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCommission
            ' The byte array is sent as one base64 element with the authentication after it.
            Dim results() As Object = Me.Invoke("PriceBookCommissionSaveWithCompression", New Object() {pPriceBookCommissionList, pAuthentication})
            ' The reply type is the same as for the array commission save.
            Return CType(results(0),BusinessObjectOutOfPriceBookCommission)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionSaveWithCompressionAsync(ByVal pPriceBookCommissionList() As Byte, ByVal pAuthentication As Authentication)
            ' The byte array is passed on as the same reference.
            Me.PriceBookCommissionSaveWithCompressionAsync(pPriceBookCommissionList, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller should not reuse the buffer until the completion event fires.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionSaveWithCompressionAsync(ByVal pPriceBookCommissionList() As Byte, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookCommissionSaveWithCompressionOperationCompleted Is Nothing) Then
                ' This binds the byte-array commission save handler to this instance.
                Me.PriceBookCommissionSaveWithCompressionOperationCompleted = AddressOf Me.OnPriceBookCommissionSaveWithCompressionOperationCompleted
            End If
            ' The operation name selects the base64Binary mapping declared on the synchronous
            ' method.
            Me.InvokeAsync("PriceBookCommissionSaveWithCompression", New Object() {pPriceBookCommissionList, pAuthentication}, Me.PriceBookCommissionSaveWithCompressionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background byte-array commission save ends.
        ''' </summary>
        Private Sub OnPriceBookCommissionSaveWithCompressionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.PriceBookCommissionSaveWithCompressionCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through and not raised here.
                RaiseEvent PriceBookCommissionSaveWithCompressionCompleted(Me, New PriceBookCommissionSaveWithCompressionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' History entries come back as BusinessObjectOutOfPriceBookActivity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookHistoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookHistoryList(ByVal pSearchParam As PriceBookHistorySearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookActivity
            ' The history search and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("PriceBookHistoryList", New Object() {pSearchParam, pAuthentication})
            ' This yields the activity wrapper, which no other operation in this class returns.
            Return CType(results(0),BusinessObjectOutOfPriceBookActivity)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookHistoryListAsync(ByVal pSearchParam As PriceBookHistorySearchParam, ByVal pAuthentication As Authentication)
            ' History requests started this way cannot be cancelled one at a time.
            Me.PriceBookHistoryListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. History arrives through PriceBookHistoryListCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookHistoryListAsync(ByVal pSearchParam As PriceBookHistorySearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookHistoryListOperationCompleted Is Nothing) Then
                ' This binds the history handler to this instance.
                Me.PriceBookHistoryListOperationCompleted = AddressOf Me.OnPriceBookHistoryListOperationCompleted
            End If
            ' This keeps the name and arguments of PriceBookHistoryList.
            Me.InvokeAsync("PriceBookHistoryList", New Object() {pSearchParam, pAuthentication}, Me.PriceBookHistoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background history list ends.
        ''' </summary>
        Private Sub OnPriceBookHistoryListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.PriceBookHistoryListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookHistoryListCompleted(Me, New PriceBookHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same parameter and result types as PriceBookHandsetTariffCombinationList.
        ''' Only the operation name sent to the service differs, so the two are easy to swap by
        ''' mistake.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookProductList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookProductList(ByVal pSearchParam As PriceBookProductSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCommission
            ' The operation name is the only thing that makes this a product list rather than a
            ' combination list.
            Dim results() As Object = Me.Invoke("PriceBookProductList", New Object() {pSearchParam, pAuthentication})
            ' The cast targets the commission wrapper shared with three other operations.
            Return CType(results(0),BusinessObjectOutOfPriceBookCommission)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookProductListAsync(ByVal pSearchParam As PriceBookProductSearchParam, ByVal pAuthentication As Authentication)
            ' Product lists started this way report no per-call state.
            Me.PriceBookProductListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through PriceBookProductListCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookProductListAsync(ByVal pSearchParam As PriceBookProductSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookProductListOperationCompleted Is Nothing) Then
                ' This binds the product list handler to this instance.
                Me.PriceBookProductListOperationCompleted = AddressOf Me.OnPriceBookProductListOperationCompleted
            End If
            ' The name here must be "PriceBookProductList". Swapping it for the combination name
            ' would still compile but would call the other operation.
            Me.InvokeAsync("PriceBookProductList", New Object() {pSearchParam, pAuthentication}, Me.PriceBookProductListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background product list ends.
        ''' </summary>
        Private Sub OnPriceBookProductListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.PriceBookProductListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookProductListCompleted(Me, New PriceBookProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This shares PriceBookProductSearchParam and the commission result type with
        ''' PriceBookProductList. Only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookHandsetTariffCombinationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookHandsetTariffCombinationList(ByVal pSearchParam As PriceBookProductSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookCommission
            ' The same search object sent here and to PriceBookProductList gives two different
            ' requests, told apart only by this operation name.
            Dim results() As Object = Me.Invoke("PriceBookHandsetTariffCombinationList", New Object() {pSearchParam, pAuthentication})
            ' The cast targets the commission wrapper, as in the product list.
            Return CType(results(0),BusinessObjectOutOfPriceBookCommission)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookHandsetTariffCombinationListAsync(ByVal pSearchParam As PriceBookProductSearchParam, ByVal pAuthentication As Authentication)
            ' Calls made this way cannot be matched to their completions.
            Me.PriceBookHandsetTariffCombinationListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through
        ''' PriceBookHandsetTariffCombinationListCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookHandsetTariffCombinationListAsync(ByVal pSearchParam As PriceBookProductSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookHandsetTariffCombinationListOperationCompleted Is Nothing) Then
                ' This binds the combination list handler to this instance.
                Me.PriceBookHandsetTariffCombinationListOperationCompleted = AddressOf Me.OnPriceBookHandsetTariffCombinationListOperationCompleted
            End If
            ' The operation name must match the synchronous method exactly.
            Me.InvokeAsync("PriceBookHandsetTariffCombinationList", New Object() {pSearchParam, pAuthentication}, Me.PriceBookHandsetTariffCombinationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background combination list ends.
        ''' </summary>
        Private Sub OnPriceBookHandsetTariffCombinationListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.PriceBookHandsetTariffCombinationListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookHandsetTariffCombinationListCompleted(Me, New PriceBookHandsetTariffCombinationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses its own search and result types, unlike the combination list above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookHandsetTariffList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookHandsetTariffList(ByVal pSearchParam As PriceBookHandsetTariffSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPriceBookHandsetTariff
            ' The handset tariff search and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("PriceBookHandsetTariffList", New Object() {pSearchParam, pAuthentication})
            ' The cast targets the handset tariff wrapper, used by no other operation here.
            Return CType(results(0),BusinessObjectOutOfPriceBookHandsetTariff)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookHandsetTariffListAsync(ByVal pSearchParam As PriceBookHandsetTariffSearchParam, ByVal pAuthentication As Authentication)
            ' Calls made this way report no per-call state.
            Me.PriceBookHandsetTariffListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through PriceBookHandsetTariffListCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookHandsetTariffListAsync(ByVal pSearchParam As PriceBookHandsetTariffSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookHandsetTariffListOperationCompleted Is Nothing) Then
                ' This binds the handset tariff handler to this instance.
                Me.PriceBookHandsetTariffListOperationCompleted = AddressOf Me.OnPriceBookHandsetTariffListOperationCompleted
            End If
            ' This keeps the name and arguments of PriceBookHandsetTariffList.
            Me.InvokeAsync("PriceBookHandsetTariffList", New Object() {pSearchParam, pAuthentication}, Me.PriceBookHandsetTariffListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background handset tariff list ends.
        ''' </summary>
        Private Sub OnPriceBookHandsetTariffListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.PriceBookHandsetTariffListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookHandsetTariffListCompleted(Me, New PriceBookHandsetTariffListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The result wraps a Boolean, not the calculated values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PriceBookCommissionDefaultValueCalculate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceBookCommissionDefaultValueCalculate(ByVal pParam As PriceBookCommissionDefaultValueCalculateParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfBoolean
            ' The calculation parameter and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("PriceBookCommissionDefaultValueCalculate", New Object() {pParam, pAuthentication})
            ' Only the Boolean wrapper comes back, so any calculated values must be fetched by a
            ' later list call.
            Return CType(results(0),BusinessObjectOutOfBoolean)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionDefaultValueCalculateAsync(ByVal pParam As PriceBookCommissionDefaultValueCalculateParam, ByVal pAuthentication As Authentication)
            ' Calculations started this way cannot be cancelled one at a time.
            Me.PriceBookCommissionDefaultValueCalculateAsync(pParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The Boolean wrapper arrives through
        ''' PriceBookCommissionDefaultValueCalculateCompleted.
        ''' </summary>
        Public Overloads Sub PriceBookCommissionDefaultValueCalculateAsync(ByVal pParam As PriceBookCommissionDefaultValueCalculateParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.PriceBookCommissionDefaultValueCalculateOperationCompleted Is Nothing) Then
                ' This binds the calculation handler to this instance.
                Me.PriceBookCommissionDefaultValueCalculateOperationCompleted = AddressOf Me.OnPriceBookCommissionDefaultValueCalculateOperationCompleted
            End If
            ' This keeps the name and arguments of the synchronous calculation.
            Me.InvokeAsync("PriceBookCommissionDefaultValueCalculate", New Object() {pParam, pAuthentication}, Me.PriceBookCommissionDefaultValueCalculateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background calculation ends.
        ''' </summary>
        Private Sub OnPriceBookCommissionDefaultValueCalculateOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.PriceBookCommissionDefaultValueCalculateCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent PriceBookCommissionDefaultValueCalculateCompleted(Me, New PriceBookCommissionDefaultValueCalculateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter type is the same as in CopyPriceBookExistingCommission, but here the
        ''' result wraps a Boolean and there it wraps an Int32.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyPriceBookCommission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CopyPriceBookCommission(ByVal pParam As CopyPriceBookCommissionParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfBoolean
            ' The copy parameter and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("CopyPriceBookCommission", New Object() {pParam, pAuthentication})
            ' This yields the Boolean wrapper. CopyPriceBookExistingCommission, given the same
            ' input, yields an Int32 wrapper instead.
            Return CType(results(0),BusinessObjectOutOfBoolean)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CopyPriceBookCommissionAsync(ByVal pParam As CopyPriceBookCommissionParam, ByVal pAuthentication As Authentication)
            ' Copies started this way report no per-call state.
            Me.CopyPriceBookCommissionAsync(pParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The outcome arrives through CopyPriceBookCommissionCompleted.
        ''' </summary>
        Public Overloads Sub CopyPriceBookCommissionAsync(ByVal pParam As CopyPriceBookCommissionParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.CopyPriceBookCommissionOperationCompleted Is Nothing) Then
                ' This binds the copy handler to this instance.
                Me.CopyPriceBookCommissionOperationCompleted = AddressOf Me.OnCopyPriceBookCommissionOperationCompleted
            End If
            ' The name must be "CopyPriceBookCommission". The existing-commission name accepts the
            ' same argument but replies with a different type.
            Me.InvokeAsync("CopyPriceBookCommission", New Object() {pParam, pAuthentication}, Me.CopyPriceBookCommissionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background copy ends.
        ''' </summary>
        Private Sub OnCopyPriceBookCommissionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.CopyPriceBookCommissionCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent CopyPriceBookCommissionCompleted(Me, New CopyPriceBookCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This shares CopyPriceBookCommissionParam with CopyPriceBookCommission but returns a
        ''' wrapped Int32 instead of a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyPriceBookExistingCommission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CopyPriceBookExistingCommission(ByVal pParam As CopyPriceBookCommissionParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfInt32
            ' The same copy parameter is sent as in CopyPriceBookCommission, under a different
            ' operation name.
            Dim results() As Object = Me.Invoke("CopyPriceBookExistingCommission", New Object() {pParam, pAuthentication})
            ' The cast targets the Int32 wrapper. Using the Boolean wrapper here would throw
            ' InvalidCastException.
            Return CType(results(0),BusinessObjectOutOfInt32)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CopyPriceBookExistingCommissionAsync(ByVal pParam As CopyPriceBookCommissionParam, ByVal pAuthentication As Authentication)
            ' Calls made this way cannot be matched to their completions.
            Me.CopyPriceBookExistingCommissionAsync(pParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. The Int32 wrapper arrives through
        ''' CopyPriceBookExistingCommissionCompleted.
        ''' </summary>
        Public Overloads Sub CopyPriceBookExistingCommissionAsync(ByVal pParam As CopyPriceBookCommissionParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.CopyPriceBookExistingCommissionOperationCompleted Is Nothing) Then
                ' This binds the existing-commission copy handler to this instance.
                Me.CopyPriceBookExistingCommissionOperationCompleted = AddressOf Me.OnCopyPriceBookExistingCommissionOperationCompleted
            End If
            ' This keeps the name and arguments of the synchronous existing-commission copy.
            Me.InvokeAsync("CopyPriceBookExistingCommission", New Object() {pParam, pAuthentication}, Me.CopyPriceBookExistingCommissionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background existing-commission copy ends.
        ''' </summary>
        Private Sub OnCopyPriceBookExistingCommissionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.CopyPriceBookExistingCommissionCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent CopyPriceBookExistingCommissionCompleted(Me, New CopyPriceBookExistingCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns the same result type as ApplicationPriceBookCategorySave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplicationPriceBookCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationPriceBookCategoryList(ByVal pSearchParam As ApplicationPriceBookCategorySearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfApplicationPriceBookCategory
            ' The application category search and authentication are sent in this order.
            Dim results() As Object = Me.Invoke("ApplicationPriceBookCategoryList", New Object() {pSearchParam, pAuthentication})
            ' The cast targets the application category wrapper shared with its save.
            Return CType(results(0),BusinessObjectOutOfApplicationPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ApplicationPriceBookCategoryListAsync(ByVal pSearchParam As ApplicationPriceBookCategorySearchParam, ByVal pAuthentication As Authentication)
            ' Lists started this way report no per-call state.
            Me.ApplicationPriceBookCategoryListAsync(pSearchParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through ApplicationPriceBookCategoryListCompleted.
        ''' </summary>
        Public Overloads Sub ApplicationPriceBookCategoryListAsync(ByVal pSearchParam As ApplicationPriceBookCategorySearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.ApplicationPriceBookCategoryListOperationCompleted Is Nothing) Then
                ' This binds the application category list handler to this instance.
                Me.ApplicationPriceBookCategoryListOperationCompleted = AddressOf Me.OnApplicationPriceBookCategoryListOperationCompleted
            End If
            ' This keeps the name and arguments of the synchronous list.
            Me.InvokeAsync("ApplicationPriceBookCategoryList", New Object() {pSearchParam, pAuthentication}, Me.ApplicationPriceBookCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background application category list ends.
        ''' </summary>
        Private Sub OnApplicationPriceBookCategoryListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.ApplicationPriceBookCategoryListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent ApplicationPriceBookCategoryListCompleted(Me, New ApplicationPriceBookCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This saves an array of categories in one request, sent in the order given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplicationPriceBookCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationPriceBookCategorySave(ByVal pApplicationPriceBookCategory() As ApplicationPriceBookCategory, ByVal pAuthentication As Authentication) As BusinessObjectOutOfApplicationPriceBookCategory
            ' The category array and authentication are sent in this order, in one request.
            Dim results() As Object = Me.Invoke("ApplicationPriceBookCategorySave", New Object() {pApplicationPriceBookCategory, pAuthentication})
            ' The reply uses the same wrapper as the application category list.
            Return CType(results(0),BusinessObjectOutOfApplicationPriceBookCategory)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ApplicationPriceBookCategorySaveAsync(ByVal pApplicationPriceBookCategory() As ApplicationPriceBookCategory, ByVal pAuthentication As Authentication)
            ' Saves started this way cannot be told apart on completion.
            Me.ApplicationPriceBookCategorySaveAsync(pApplicationPriceBookCategory, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array reference is kept until the background request serializes it.
        ''' </summary>
        Public Overloads Sub ApplicationPriceBookCategorySaveAsync(ByVal pApplicationPriceBookCategory() As ApplicationPriceBookCategory, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.ApplicationPriceBookCategorySaveOperationCompleted Is Nothing) Then
                ' This binds the application category save handler to this instance.
                Me.ApplicationPriceBookCategorySaveOperationCompleted = AddressOf Me.OnApplicationPriceBookCategorySaveOperationCompleted
            End If
            ' This keeps the name and arguments of the synchronous save.
            Me.InvokeAsync("ApplicationPriceBookCategorySave", New Object() {pApplicationPriceBookCategory, pAuthentication}, Me.ApplicationPriceBookCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background application category save ends.
        ''' </summary>
        Private Sub OnApplicationPriceBookCategorySaveOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed save goes unreported.
            If (Not (Me.ApplicationPriceBookCategorySaveCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent ApplicationPriceBookCategorySaveCompleted(Me, New ApplicationPriceBookCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The bytes are sent as a base64Binary element exactly as given. This client does not
        ''' compress them, so the caller supplies the payload in the form the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SellingPriceBookProductSaveWithCompression", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SellingPriceBookProductSaveWithCompression(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal pSellingPriceBookStructureList() As Byte, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSellingPriceBookStructure
            ' The byte array is sent as one base64 element with the authentication after it.
            Dim results() As Object = Me.Invoke("SellingPriceBookProductSaveWithCompression", New Object() {pSellingPriceBookStructureList, pAuthentication})
            ' The selling structure wrapper is shared with SellingPriceBookProductList.
            Return CType(results(0),BusinessObjectOutOfSellingPriceBookStructure)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SellingPriceBookProductSaveWithCompressionAsync(ByVal pSellingPriceBookStructureList() As Byte, ByVal pAuthentication As Authentication)
            ' The buffer is passed on as the same reference.
            Me.SellingPriceBookProductSaveWithCompressionAsync(pSellingPriceBookStructureList, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller should leave the buffer untouched until the completion event fires.
        ''' </summary>
        Public Overloads Sub SellingPriceBookProductSaveWithCompressionAsync(ByVal pSellingPriceBookStructureList() As Byte, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.SellingPriceBookProductSaveWithCompressionOperationCompleted Is Nothing) Then
                ' This binds the selling save handler to this instance.
                Me.SellingPriceBookProductSaveWithCompressionOperationCompleted = AddressOf Me.OnSellingPriceBookProductSaveWithCompressionOperationCompleted
            End If
            ' The operation name selects the base64Binary mapping declared on the synchronous
            ' method.
            Me.InvokeAsync("SellingPriceBookProductSaveWithCompression", New Object() {pSellingPriceBookStructureList, pAuthentication}, Me.SellingPriceBookProductSaveWithCompressionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background selling save ends.
        ''' </summary>
        Private Sub OnSellingPriceBookProductSaveWithCompressionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's outcome is dropped.
            If (Not (Me.SellingPriceBookProductSaveWithCompressionCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent SellingPriceBookProductSaveWithCompressionCompleted(Me, New SellingPriceBookProductSaveWithCompressionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes PriceBookSelectParam, the same parameter as PriceBookSelect, but returns the
        ''' selling price structure instead of a price book.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SellingPriceBookProductList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SellingPriceBookProductList(ByVal pSelectParam As PriceBookSelectParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSellingPriceBookStructure
            ' The select parameter is sent under the selling list operation name, not under
            ' PriceBookSelect.
            Dim results() As Object = Me.Invoke("SellingPriceBookProductList", New Object() {pSelectParam, pAuthentication})
            ' The cast targets the selling structure wrapper. Reading the reply as a price book
            ' wrapper would throw InvalidCastException.
            Return CType(results(0),BusinessObjectOutOfSellingPriceBookStructure)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SellingPriceBookProductListAsync(ByVal pSelectParam As PriceBookSelectParam, ByVal pAuthentication As Authentication)
            ' Calls made this way report no per-call state.
            Me.SellingPriceBookProductListAsync(pSelectParam, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once. Results arrive through SellingPriceBookProductListCompleted.
        ''' </summary>
        Public Overloads Sub SellingPriceBookProductListAsync(ByVal pSelectParam As PriceBookSelectParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The callback is created on the first call.
            If (Me.SellingPriceBookProductListOperationCompleted Is Nothing) Then
                ' This binds the selling list handler to this instance.
                Me.SellingPriceBookProductListOperationCompleted = AddressOf Me.OnSellingPriceBookProductListOperationCompleted
            End If
            ' This keeps the name and arguments of the synchronous selling list.
            Me.InvokeAsync("SellingPriceBookProductList", New Object() {pSelectParam, pAuthentication}, Me.SellingPriceBookProductListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a background selling list ends.
        ''' </summary>
        Private Sub OnSellingPriceBookProductListOperationCompleted(ByVal arg As Object)
            ' With no handler attached, this call's result is dropped.
            If (Not (Me.SellingPriceBookProductListCompletedEvent) Is Nothing) Then
                ' This recovers the base completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The values are passed through unchanged.
                RaiseEvent SellingPriceBookProductListCompleted(Me, New SellingPriceBookProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is Shadows only to make the base method public and adds nothing. userState must be
        ''' the same object that was passed to the Async call being cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' A cancelled call still ends through its completion callback, so its Completed event
            ' is raised with Cancelled set when a handler is attached.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This returns True only for an absolute URI whose host is localhost, compared without
        ''' case, and whose port is 1024 or higher. Nothing or an empty string gives False. For
        ''' example, localhost:8080 gives True, localhost on port 80 gives False, and a named server
        ''' on port 8080 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' This check comes first because System.Uri throws on Nothing or an empty string.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An empty address can never be local, so there is no endpoint whose credentials
                ' the Url setter would need to switch off.
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here. The exception
            ' reaches whoever called the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' A True result here is what lets the constructor turn default credentials on.
                Return true
            End If
            ' Any other absolute address, including an https address on its default port 443, ends
            ' here.
            Return false
        End Function
    End Class
    
End Namespace
