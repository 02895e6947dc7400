' Calls seven remote product-search operations of a SOAP web service, either blocking through the
' proxy base class's Invoke or event-based through InvokeAsync. A blocking method packs its
' arguments into an Object array in signature order and sends them as one document/literal wrapped
' request. It then casts the first result element to a DataSet or to a base64-decoded Byte array.
' An async method creates and caches a SendOrPostCallback for its operation on first use and
' starts the call; when the base class posts completion, the matching On...OperationCompleted
' handler wraps results, error, cancellation flag and user state in a typed argument and raises
' the event only if a handler is attached. Each async method reaches the SOAP metadata through the
' name string of its blocking method, so names and parameter lists of each pair must stay in step.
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
        ''' Completion delegate for ProductSearchRetailAsync, Nothing until the first async call and
        ''' then reused by every later call on this instance. It must keep pointing at
        ''' OnProductSearchRetailOperationCompleted, or completions would no longer raise
        ''' ProductSearchRetailCompleted.
        ''' </summary>
        Private ProductSearchRetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate cache for ProductSearchRetail2Async, so its completions reach
        ''' ProductSearchRetail2Completed and never the first operation's event.
        ''' </summary>
        Private ProductSearchRetail2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for the byte-returning ProductSearchRetailByte operation, filled on its first
        ''' async call.
        ''' </summary>
        Private ProductSearchRetailByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for ProductSearchRetailByte2Async, bound to its own completion handler.
        ''' </summary>
        Private ProductSearchRetailByte2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for ProductSearchRetail3Async, the DataSet search that takes the extra Boolean
        ''' argument.
        ''' </summary>
        Private ProductSearchRetail3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for ProductSearchRetailByte3Async, the byte counterpart of the previous operation.
        ''' </summary>
        Private ProductSearchRetailByte3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The attribute supplies the SOAP action and request and response namespaces. Literal use
        ''' with Wrapped style sends the 17 arguments as child elements of a single request element
        ''' named after the operation, and reads the reply from a single wrapper element. These
        ''' strings must stay equal to what the service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchRetail(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by the name string, names each element after the matching
            ' parameter of this signature, and blocks until the reply arrives. A SOAP fault
            ' surfaces as a thrown SoapException, not a return value. The array must mirror the
            ' parameter list exactly: swapping two same-typed values such as iCountryID and
            ' iSiteID still compiles but sends each under the other's element name.
            Dim results() As Object = Me.Invoke("ProductSearchRetail", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode})
            ' Element 0 holds the deserialized return value, with the DataSet's schema and rows
            ' read from the response XML. If the reply has no return element the cast gives
            ' Nothing, so callers need to check before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the search with no user state. Several such calls may be in flight at once, but
        ''' CancelAsync identifies a call by its user state, so these calls cannot be singled out.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String)
            ' Nothing is passed as the 18th argument, leaving all the work to the userState
            ' overload below.
            Me.ProductSearchRetailAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives only through the ProductSearchRetailCompleted
        ''' event. userState comes back unchanged in the event arguments, so a caller running
        ''' several searches can tell the replies apart. The base class rejects a non-Nothing
        ''' userState equal to one whose call is still pending.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The check means the delegate is built once per client instance for this operation
            ' instead of on every call.
            If (Me.ProductSearchRetailOperationCompleted Is Nothing) Then
                Me.ProductSearchRetailOperationCompleted = AddressOf Me.OnProductSearchRetailOperationCompleted
            End If
            ' InvokeAsync uses the name string to find the blocking ProductSearchRetail method and
            ' its SOAP attribute. It captures the caller's synchronization context and later posts
            ' the callback through it, so in a forms application the handler runs on the UI
            ' thread. Errors are not thrown here; they come back in the completion arguments.
            Me.InvokeAsync("ProductSearchRetail", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode}, Me.ProductSearchRetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs that InvokeAsync posts when the request ends,
        ''' whether it succeeds, fails or is cancelled.
        ''' </summary>
        Private Sub OnProductSearchRetailOperationCompleted(ByVal arg As Object)
            ' ProductSearchRetailCompletedEvent is the hidden delegate field Visual Basic keeps
            ' for the ProductSearchRetailCompleted event. It is Nothing while no handler is
            ' attached, and in that case the result and any error are discarded.
            If (Not (Me.ProductSearchRetailCompletedEvent) Is Nothing) Then
                ' Results holds the deserialized return value at index 0, Error carries any
                ' exception from the call, and Cancelled is True after the call was cancelled.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four pieces go into the typed argument, so a handler can look at Error and
                ' Cancelled before using the result; the sender is this client instance.
                RaiseEvent ProductSearchRetailCompleted(Me, New ProductSearchRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductSearchRetail2 differs from the first operation only by an extra Integer,
        ''' iProductTypeID, placed ninth between iProductCategoryID and sBarcode, which gives 18
        ''' wrapped elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetail2", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchRetail2(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iProductTypeID sits at index 8. Placing it anywhere else would misalign sBarcode and
            ' every later value against the element names taken from the signature.
            Dim results() As Object = Me.Invoke("ProductSearchRetail2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts operation 2 without user state by forwarding to the overload below with Nothing
        ''' as the 19th argument.
        ''' </summary>
        Public Overloads Sub ProductSearchRetail2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String)
            Me.ProductSearchRetail2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as ProductSearchRetailAsync but bound to its own cached delegate and event,
        ''' so completions of the two searches do not mix even when both run at once.
        ''' </summary>
        Public Overloads Sub ProductSearchRetail2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchRetail2OperationCompleted Is Nothing) Then
                Me.ProductSearchRetail2OperationCompleted = AddressOf Me.OnProductSearchRetail2OperationCompleted
            End If
            ' The name string must be ProductSearchRetail2. Reusing the first operation's name
            ' would pair this 18-element array with the 17-parameter signature of
            ' ProductSearchRetail.
            Me.InvokeAsync("ProductSearchRetail2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode}, Me.ProductSearchRetail2OperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchRetail2OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached to ProductSearchRetail2Completed.
            If (Not (Me.ProductSearchRetail2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in ProductSearchRetail2CompletedEventArgs, the argument
                ' type for this operation.
                RaiseEvent ProductSearchRetail2Completed(Me, New ProductSearchRetail2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same 17 parameters as ProductSearchRetail, but the return element is marked
        ''' base64Binary. The XML serializer therefore decodes the base64 text of the reply into raw
        ''' bytes instead of building a DataSet. What those bytes encode is up to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetailByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchRetailByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same positional order as ProductSearchRetail's array, sent under the
            ' ProductSearchRetailByte operation name.
            Dim results() As Object = Me.Invoke("ProductSearchRetailByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode})
            ' The cast yields the decoded bytes exactly as received. A missing return element
            ' leaves Nothing, so check before reading Length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the byte search with Nothing as user state.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String)
            Me.ProductSearchRetailByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The bytes reach the caller through the ProductSearchRetailByteCompleted event arguments,
        ''' not a return value.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchRetailByteOperationCompleted Is Nothing) Then
                Me.ProductSearchRetailByteOperationCompleted = AddressOf Me.OnProductSearchRetailByteOperationCompleted
            End If
            ' Completion goes through this operation's own delegate. The name string ties the call
            ' to the base64Binary return attribute of ProductSearchRetailByte, so the async result
            ' is also a byte array.
            Me.InvokeAsync("ProductSearchRetailByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode}, Me.ProductSearchRetailByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchRetailByteOperationCompleted(ByVal arg As Object)
            ' Skips raising when ProductSearchRetailByteCompleted has no subscribers.
            If (Not (Me.ProductSearchRetailByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the byte-specific argument type, so handlers get the decoded array rather
                ' than a DataSet.
                RaiseEvent ProductSearchRetailByteCompleted(Me, New ProductSearchRetailByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte counterpart of ProductSearchRetail2: the same 18 parameters with iProductTypeID
        ''' ninth, returning base64-decoded bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetailByte2", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchRetailByte2(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eighteen values in signature order under the ProductSearchRetailByte2 operation
            ' name.
            Dim results() As Object = Me.Invoke("ProductSearchRetailByte2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing appended as the 19th argument.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailByte2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String)
            Me.ProductSearchRetailByte2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate, start, and event sequence, bound to the
        ''' ProductSearchRetailByte2 members.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailByte2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchRetailByte2OperationCompleted Is Nothing) Then
                Me.ProductSearchRetailByte2OperationCompleted = AddressOf Me.OnProductSearchRetailByte2OperationCompleted
            End If
            ' The operation name must match the blocking ProductSearchRetailByte2 method so the
            ' 18-parameter metadata is used.
            Me.InvokeAsync("ProductSearchRetailByte2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, strDealerCode}, Me.ProductSearchRetailByte2OperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchRetailByte2OperationCompleted(ByVal arg As Object)
            ' Nothing is raised while ProductSearchRetailByte2Completed has no handler.
            If (Not (Me.ProductSearchRetailByte2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the completion into ProductSearchRetailByte2CompletedEventArgs for this
                ' operation's handlers.
                RaiseEvent ProductSearchRetailByte2Completed(Me, New ProductSearchRetailByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a Boolean, bLoanphoneLocation, after iProductTariffID and before strDealerCode on
        ''' top of the ProductSearchRetail2 parameters, giving 19 wrapped elements. The Boolean
        ''' travels as the XML text true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetail3", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchRetail3(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal bLoanphoneLocation As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' bLoanphoneLocation sits at index 17 and strDealerCode moves to index 18, the last
            ' slot.
            Dim results() As Object = Me.Invoke("ProductSearchRetail3", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, bLoanphoneLocation, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts operation 3 with no user state; Nothing becomes the 20th argument.
        ''' </summary>
        Public Overloads Sub ProductSearchRetail3Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal bLoanphoneLocation As Boolean, ByVal strDealerCode As String)
            Me.ProductSearchRetail3Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, bLoanphoneLocation, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the earlier userState overloads with its own delegate field and event.
        ''' </summary>
        Public Overloads Sub ProductSearchRetail3Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal bLoanphoneLocation As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchRetail3OperationCompleted Is Nothing) Then
                Me.ProductSearchRetail3OperationCompleted = AddressOf Me.OnProductSearchRetail3OperationCompleted
            End If
            ' Same 19 values in the same order as the blocking call, under the
            ' ProductSearchRetail3 name.
            Me.InvokeAsync("ProductSearchRetail3", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, bLoanphoneLocation, strDealerCode}, Me.ProductSearchRetail3OperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchRetail3OperationCompleted(ByVal arg As Object)
            ' Drops the result when ProductSearchRetail3Completed has no subscribers.
            If (Not (Me.ProductSearchRetail3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds ProductSearchRetail3CompletedEventArgs from the base class's completion
                ' record.
                RaiseEvent ProductSearchRetail3Completed(Me, New ProductSearchRetail3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte counterpart of ProductSearchRetail3: 19 parameters including bLoanphoneLocation,
        ''' with the reply decoded from base64 into bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchRetailByte3", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchRetailByte3(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal bLoanphoneLocation As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Nineteen values with bLoanphoneLocation at index 17, matching the signature above.
            Dim results() As Object = Me.Invoke("ProductSearchRetailByte3", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, bLoanphoneLocation, strDealerCode})
            ' Returns the decoded bytes, or Nothing when the reply has no return element.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state, the 20th argument.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailByte3Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal bLoanphoneLocation As Boolean, ByVal strDealerCode As String)
            Me.ProductSearchRetailByte3Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, bLoanphoneLocation, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the ProductSearchRetailByte3 delegate and event, keeping its completions apart from
        ''' the DataSet version of the same search.
        ''' </summary>
        Public Overloads Sub ProductSearchRetailByte3Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal iProductTypeID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal bLoanphoneLocation As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchRetailByte3OperationCompleted Is Nothing) Then
                Me.ProductSearchRetailByte3OperationCompleted = AddressOf Me.OnProductSearchRetailByte3OperationCompleted
            End If
            ' The name string selects the byte-returning metadata of ProductSearchRetailByte3.
            Me.InvokeAsync("ProductSearchRetailByte3", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, iProductTypeID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, bLoanphoneLocation, strDealerCode}, Me.ProductSearchRetailByte3OperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchRetailByte3OperationCompleted(ByVal arg As Object)
            ' No handler attached to ProductSearchRetailByte3Completed means no event is raised.
            If (Not (Me.ProductSearchRetailByte3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises with ProductSearchRetailByte3CompletedEventArgs carrying results, error,
                ' cancel flag and user state.
                RaiseEvent ProductSearchRetailByte3Completed(Me, New ProductSearchRetailByte3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest search here. The first 16 parameters match ProductSearchRetail (without
        ''' iProductTypeID), followed by 21 more filters from SearchType to DealerCode, for 37
        ''' wrapped elements in all. The reply is a base64-decoded byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelForNetDelaers", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelForNetDelaers(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Dates are value types, so SaleDate, DateFrom and DateTo are always sent, and an
            ' unset one goes out as Date.MinValue rather than being omitted. Likewise every
            ' Integer and Boolean filter is sent, with 0 or False when unset; only the nine String
            ' parameters can be Nothing.
            Dim results() As Object = Me.Invoke("ProductSearchChannelForNetDelaers", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' The proxy does no further decoding; the bytes are returned exactly as the base64
            ' text decodes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the 37-parameter search without user state.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelForNetDelaersAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            ' Passes all 37 values in signature order, plus Nothing as the 38th argument for the
            ' user state. The result can therefore be matched to this call only through the
            ' completion event, not by state.
            Me.ProductSearchChannelForNetDelaersAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
