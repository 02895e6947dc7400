' Client-side proxy methods that call operations of a SOAP web service over HTTP through the
' SoapHttpClientProtocol base class, with each operation offered in a blocking form and an
' event-based form. The synchronous function packs its arguments into an object array, passes it
' with the operation name to Invoke, and casts the first result back to the declared return type.
' The asynchronous overload without userState forwards Nothing to the overload that takes it. That
' overload lazily stores a completion callback in a per-operation field and starts InvokeAsync.
' When the call finishes, the private callback wraps the InvokeCompletedEventArgs in an
' operation-specific event-args object and raises the matching Completed event, but only when a
' handler is attached.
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
        ''' The attribute fixes the SOAP action and the request and response namespaces. With
        ''' Wrapped style the body is one element named after the operation, and its children are
        ''' named after the parameters, so renaming a parameter changes what the service receives.
        ''' The base64Binary setting on the return type makes the serializer decode the response
        ''' text into a byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function DataForLoadSaleByteList(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal WelsaNoSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks the operation up by this name string, not by the calling function, so
            ' the string must stay equal to the function name. The array is matched to the
            ' parameters by position, so it must list them in signature order. A SOAP fault or an
            ' HTTP failure is thrown from here, before the cast is reached.
            Dim results() As Object = Me.Invoke("DataForLoadSaleByteList", New Object() {FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode})
            ' results(0) holds the return value already decoded from base64, so CType only casts
            ' the deserialized object to Byte().
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload for callers that do not need to tell concurrent requests apart; it supplies
        ''' Nothing as userState.
        ''' </summary>
        Overloads Sub DataForLoadSaleByteListAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal WelsaNoSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.DataForLoadSaleByteListAsync(FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking the caller. userState is carried unchanged into the
        ''' Completed event args, so a handler can match a result to the request that started it.
        ''' </summary>
        Overloads Sub DataForLoadSaleByteListAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal WelsaNoSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in the
            ' field, so later calls reuse the same instance instead of building a new one each
            ' time.
            If (Me.DataForLoadSaleByteListOperationCompleted Is Nothing) Then
                Me.DataForLoadSaleByteListOperationCompleted = AddressOf Me.OnDataForLoadSaleByteListOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context through
            ' AsyncOperationManager. On a UI thread the completion callback therefore runs back on
            ' that thread. The argument array follows the same positional rule as the synchronous
            ' Invoke.
            Me.InvokeAsync("DataForLoadSaleByteList", New Object() {FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode}, Me.DataForLoadSaleByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync delivers an InvokeCompletedEventArgs typed as Object, because
        ''' SendOrPostCallback takes a single Object argument; hence the cast below.
        ''' </summary>
        Private Sub OnDataForLoadSaleByteListOperationCompleted(ByVal arg As Object)
            ' DataForLoadSaleByteListCompletedEvent is the delegate field Visual Basic keeps
            ' behind the event. When nobody has subscribed, the outcome is dropped without
            ' building event args.
            If (Not (Me.DataForLoadSaleByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received. When
                ' Error is set, Results carries no return value, which is why the error and cancel
                ' flags travel alongside it.
                RaiseEvent DataForLoadSaleByteListCompleted(Me, New DataForLoadSaleByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same eight arguments as DataForLoadSaleByteList, but the response is read as a
        ''' DataSet. The serializer rebuilds it from the schema and diffgram in the response rather
        ''' than from a base64 block.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function DataForLoadSale(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal WelsaNoSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The eight values go out in signature order. bVirtual is written as an xsd boolean
            ' and strDealerCode as a string element.
            Dim results() As Object = Me.Invoke("DataForLoadSale", New Object() {FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode})
            ' If results(0) is Nothing, CType returns Nothing instead of throwing, so an empty
            ' response reaches the caller as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload below.
        ''' </summary>
        Overloads Sub DataForLoadSaleAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal WelsaNoSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            Me.DataForLoadSaleAsync(FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub DataForLoadSaleAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal WelsaNoSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the callback for this operation; each operation keeps its own field,
            ' so completions of different operations never share a callback.
            If (Me.DataForLoadSaleOperationCompleted Is Nothing) Then
                Me.DataForLoadSaleOperationCompleted = AddressOf Me.OnDataForLoadSaleOperationCompleted
            End If
            ' The operation name here must match both the attribute's action and the synchronous
            ' Invoke call, or the async path would target a different operation.
            Me.InvokeAsync("DataForLoadSale", New Object() {FunctionID, ApplicationID, EmployeeID, channelID, bVirtual, WelsaNoSupplierID, SiteID, strDealerCode}, Me.DataForLoadSaleOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataForLoadSaleOperationCompleted(ByVal arg As Object)
            ' Raises DataForLoadSaleCompleted only when a handler is attached; otherwise the
            ' finished call is ignored.
            If (Not (Me.DataForLoadSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if any, reaches the handler inside Results of the new event args,
                ' together with any error.
                RaiseEvent DataForLoadSaleCompleted(Me, New DataForLoadSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation that takes only the dealer code and returns its payload as a base64-decoded
        ''' byte array. It mirrors DataForLoadSaleCommon below, which returns a DataSet instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleCommonByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function DataForLoadSaleCommonByteList(ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' A one-element array, since strDealerCode is the only parameter.
            Dim results() As Object = Me.Invoke("DataForLoadSaleCommonByteList", New Object() {strDealerCode})
            ' Like the other byte-returning operations, this is only a cast of the already decoded
            ' array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Overloads Sub DataForLoadSaleCommonByteListAsync(ByVal strDealerCode As String)
            Me.DataForLoadSaleCommonByteListAsync(strDealerCode, Nothing)
        End Sub
        
        Overloads Sub DataForLoadSaleCommonByteListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once and then reused by every later call of this operation.
            If (Me.DataForLoadSaleCommonByteListOperationCompleted Is Nothing) Then
                Me.DataForLoadSaleCommonByteListOperationCompleted = AddressOf Me.OnDataForLoadSaleCommonByteListOperationCompleted
            End If
            ' The request is queued and this method returns immediately; the result arrives
            ' through OnDataForLoadSaleCommonByteListOperationCompleted.
            Me.InvokeAsync("DataForLoadSaleCommonByteList", New Object() {strDealerCode}, Me.DataForLoadSaleCommonByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataForLoadSaleCommonByteListOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is subscribed.
            If (Not (Me.DataForLoadSaleCommonByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataForLoadSaleCommonByteListCompleted(Me, New DataForLoadSaleCommonByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet counterpart of DataForLoadSaleCommonByteList, taking the same single argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleCommon", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function DataForLoadSaleCommon(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("DataForLoadSaleCommon", New Object() {strDealerCode})
            ' Yields Nothing when results(0) is Nothing, so callers that read tables from the
            ' DataSet must allow for it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Overloads Sub DataForLoadSaleCommonAsync(ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing.
            Me.DataForLoadSaleCommonAsync(strDealerCode, Nothing)
        End Sub
        
        Overloads Sub DataForLoadSaleCommonAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback on the first call only.
            If (Me.DataForLoadSaleCommonOperationCompleted Is Nothing) Then
                Me.DataForLoadSaleCommonOperationCompleted = AddressOf Me.OnDataForLoadSaleCommonOperationCompleted
            End If
            Me.InvokeAsync("DataForLoadSaleCommon", New Object() {strDealerCode}, Me.DataForLoadSaleCommonOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataForLoadSaleCommonOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before raising DataForLoadSaleCommonCompleted.
            If (Not (Me.DataForLoadSaleCommonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataForLoadSaleCommonCompleted(Me, New DataForLoadSaleCommonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the service's Boolean answer for the given employee, user name and dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IsUserNameExist", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function IsUserNameExist(ByVal EmployeeID As Integer, ByVal UserName As String, ByVal strDealerCode As String) As Boolean
            ' Three arguments in signature order: EmployeeID, UserName, strDealerCode.
            Dim results() As Object = Me.Invoke("IsUserNameExist", New Object() {EmployeeID, UserName, strDealerCode})
            ' The response is deserialized as an xsd boolean, so results(0) is a boxed Boolean.
            ' CType unboxes it, and a Nothing value would convert to False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        Overloads Sub IsUserNameExistAsync(ByVal EmployeeID As Integer, ByVal UserName As String, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.IsUserNameExistAsync(EmployeeID, UserName, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub IsUserNameExistAsync(ByVal EmployeeID As Integer, ByVal UserName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the callback delegate for this operation.
            If (Me.IsUserNameExistOperationCompleted Is Nothing) Then
                Me.IsUserNameExistOperationCompleted = AddressOf Me.OnIsUserNameExistOperationCompleted
            End If
            Me.InvokeAsync("IsUserNameExist", New Object() {EmployeeID, UserName, strDealerCode}, Me.IsUserNameExistOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsUserNameExistOperationCompleted(ByVal arg As Object)
            ' Raises IsUserNameExistCompleted only when a handler is attached.
            If (Not (Me.IsUserNameExistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsUserNameExistCompleted(Me, New IsUserNameExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet for the given EmployeeID and dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListEmployeeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ListEmployeeList(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two arguments, matched to the parameters by position.
            Dim results() As Object = Me.Invoke("ListEmployeeList", New Object() {EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Overloads Sub ListEmployeeListAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.ListEmployeeListAsync(EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub ListEmployeeListAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback on the first asynchronous call.
            If (Me.ListEmployeeListOperationCompleted Is Nothing) Then
                Me.ListEmployeeListOperationCompleted = AddressOf Me.OnListEmployeeListOperationCompleted
            End If
            Me.InvokeAsync("ListEmployeeList", New Object() {EmployeeID, strDealerCode}, Me.ListEmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnListEmployeeListOperationCompleted(ByVal arg As Object)
            ' Drops the result when no handler is attached to ListEmployeeListCompleted.
            If (Not (Me.ListEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListEmployeeListCompleted(Me, New ListEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name ListCutomerList appears in the action, the Invoke string and the function name.
        ''' Renaming the function alone would leave Invoke looking up a name that no longer exists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCutomerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ListCutomerList(ByVal bApproved As Boolean, ByVal bActive As Boolean, ByVal iCustomerCategoryID As Integer, ByVal iAccountManagerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments in order: two Boolean filters, two integer IDs, then the dealer code.
            ' Swapping the two Booleans would compile but send each value under the other's name.
            Dim results() As Object = Me.Invoke("ListCutomerList", New Object() {bApproved, bActive, iCustomerCategoryID, iAccountManagerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Overloads Sub ListCutomerListAsync(ByVal bApproved As Boolean, ByVal bActive As Boolean, ByVal iCustomerCategoryID As Integer, ByVal iAccountManagerID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ListCutomerListAsync(bApproved, bActive, iCustomerCategoryID, iAccountManagerID, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub ListCutomerListAsync(ByVal bApproved As Boolean, ByVal bActive As Boolean, ByVal iCustomerCategoryID As Integer, ByVal iAccountManagerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once per proxy instance and reused.
            If (Me.ListCutomerListOperationCompleted Is Nothing) Then
                Me.ListCutomerListOperationCompleted = AddressOf Me.OnListCutomerListOperationCompleted
            End If
            Me.InvokeAsync("ListCutomerList", New Object() {bApproved, bActive, iCustomerCategoryID, iAccountManagerID, strDealerCode}, Me.ListCutomerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCutomerListOperationCompleted(ByVal arg As Object)
            ' Raises ListCutomerListCompleted only if a handler is attached.
            If (Not (Me.ListCutomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListCutomerListCompleted(Me, New ListCutomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the dealer code, login name and password, and returns whatever string the service
        ''' answers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateDistributerEmployeeByVal", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ValidateDistributerEmployeeByVal(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String) As String
            ' The login name and password travel as ordinary child elements of the request body,
            ' in this order.
            Dim results() As Object = Me.Invoke("ValidateDistributerEmployeeByVal", New Object() {strDealerCode, strLoginName, strPassword})
            ' CType on a Nothing result gives Nothing, so callers receive Nothing rather than an
            ' empty string when the service returns no value.
            Return CType(results(0),String)
        End Function
        
        Overloads Sub ValidateDistributerEmployeeByValAsync(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String)
            Me.ValidateDistributerEmployeeByValAsync(strDealerCode, strLoginName, strPassword, Nothing)
        End Sub
        
        Overloads Sub ValidateDistributerEmployeeByValAsync(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String, ByVal userState As Object)
            ' Creates the callback on the first call only.
            If (Me.ValidateDistributerEmployeeByValOperationCompleted Is Nothing) Then
                Me.ValidateDistributerEmployeeByValOperationCompleted = AddressOf Me.OnValidateDistributerEmployeeByValOperationCompleted
            End If
            Me.InvokeAsync("ValidateDistributerEmployeeByVal", New Object() {strDealerCode, strLoginName, strPassword}, Me.ValidateDistributerEmployeeByValOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateDistributerEmployeeByValOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is subscribed.
            If (Not (Me.ValidateDistributerEmployeeByValCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateDistributerEmployeeByValCompleted(Me, New ValidateDistributerEmployeeByValCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole batch of order IDs in one request and receives a single Boolean for the
        ''' batch. The array is serialized as a sequence of int elements inside one SOIDs element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderChangeFulfillMentSite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function SaleOrderChangeFulfillMentSite(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal NewSiteID As Integer, ByVal strDealerCode As String) As Boolean
            ' The array occupies one slot of the object array, so there are still four entries
            ' matching the four parameters.
            Dim results() As Object = Me.Invoke("SaleOrderChangeFulfillMentSite", New Object() {SOIDs, EmployeeID, NewSiteID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Overloads Sub SaleOrderChangeFulfillMentSiteAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal NewSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.SaleOrderChangeFulfillMentSiteAsync(SOIDs, EmployeeID, NewSiteID, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub SaleOrderChangeFulfillMentSiteAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal NewSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the callback for this operation.
            If (Me.SaleOrderChangeFulfillMentSiteOperationCompleted Is Nothing) Then
                Me.SaleOrderChangeFulfillMentSiteOperationCompleted = AddressOf Me.OnSaleOrderChangeFulfillMentSiteOperationCompleted
            End If
            ' The same SOIDs array reference is handed to InvokeAsync. Changing its contents
            ' before the request is serialized could alter what is sent.
            Me.InvokeAsync("SaleOrderChangeFulfillMentSite", New Object() {SOIDs, EmployeeID, NewSiteID, strDealerCode}, Me.SaleOrderChangeFulfillMentSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderChangeFulfillMentSiteOperationCompleted(ByVal arg As Object)
            ' Raises SaleOrderChangeFulfillMentSiteCompleted only when a handler exists.
            If (Not (Me.SaleOrderChangeFulfillMentSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderChangeFulfillMentSiteCompleted(Me, New SaleOrderChangeFulfillMentSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dtDateFor is serialized as an xsd dateTime, including its time part, so the service
        ''' receives the full value rather than only the calendar date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForCompanyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ConnectionKeyIndicatorsForCompanyList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments in order: date, channel, logging employee, dealer code.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsForCompanyList", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Overloads Sub ConnectionKeyIndicatorsForCompanyListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            Me.ConnectionKeyIndicatorsForCompanyListAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub ConnectionKeyIndicatorsForCompanyListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback on the first asynchronous call.
            If (Me.ConnectionKeyIndicatorsForCompanyListOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsForCompanyListOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsForCompanyListOperationCompleted
            End If
            Me.InvokeAsync("ConnectionKeyIndicatorsForCompanyList", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsForCompanyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionKeyIndicatorsForCompanyListOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.ConnectionKeyIndicatorsForCompanyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionKeyIndicatorsForCompanyListCompleted(Me, New ConnectionKeyIndicatorsForCompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the company-level call but with intSiteID inserted after intChannelID. Callers
        ''' moving between the two must shift their arguments accordingly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForSiteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ConnectionKeyIndicatorsForSiteList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments; intSiteID is the third entry, matching the signature.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsForSiteList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Overloads Sub ConnectionKeyIndicatorsForSiteListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            Me.ConnectionKeyIndicatorsForSiteListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        Overloads Sub ConnectionKeyIndicatorsForSiteListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once and reused.
            If (Me.ConnectionKeyIndicatorsForSiteListOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsForSiteListOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsForSiteListOperationCompleted
            End If
            Me.InvokeAsync("ConnectionKeyIndicatorsForSiteList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsForSiteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionKeyIndicatorsForSiteListOperationCompleted(ByVal arg As Object)
            ' Drops the result when no handler is subscribed to
            ' ConnectionKeyIndicatorsForSiteListCompleted.
            If (Not (Me.ConnectionKeyIndicatorsForSiteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionKeyIndicatorsForSiteListCompleted(Me, New ConnectionKeyIndicatorsForSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split with &amp; across a line continuation. Both parts are
        ''' constants, so they join at compile time into the single constant an attribute requires.
        ''' The joined text must read exactly as the operation name used in Invoke below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForAccountManagementLi"& _ 
            "st", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function ConnectionKeyIndicatorsForAccountManagementList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same five parameters, in the same order, as
            ' ConnectionKeyIndicatorsForSiteList.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsForAccountManagementList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode})
            ' Returns Nothing rather than throwing when results(0) is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Overloads Sub ConnectionKeyIndicatorsForAccountManagementListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload that also takes userState, passing Nothing. Visual Basic
            ' binds this call by position, so the order must match that overload's signature.
            Me.ConnectionKeyIndicatorsForAccountManagementListAsync(dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
