' Client-side SOAP calls for dealer searches, customer searches and customer lists for a sale,
' each of which returns a DataSet from the remote service. Each synchronous method packs its
' arguments into an object array in the server's parameter order, calls the inherited Invoke and
' casts the first result to DataSet. Each asynchronous overload either forwards with Nothing as
' userState, or hands the same array to InvokeAsync along with a completion callback kept in a
' per-operation field. That callback turns the base class's InvokeCompletedEventArgs into an
' operation-specific Completed event. Overloads that share a VB name are told apart on the wire by
' MessageName, and each Customer operation carries the cCalritroAuthenticationValue SOAP header.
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
        ''' Each of these callback fields belongs to exactly one operation. It starts as Nothing,
        ''' gets its delegate on the first async call for that operation, and the same delegate is
        ''' then reused by every later call on this proxy instance.
        ''' </summary>
        Private DealerSearchWithVatNumberForDistributionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is shared by both DealerSearchWithVatNumberForDisplayAsync overloads, because
        ''' the one without userState forwards to the one that takes it.
        ''' </summary>
        Private DealerSearchWithVatNumberForDisplayOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerSearchForDisplayWithEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerSearchForDisplayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The fields with a 1 suffix serve the overloads whose MessageName ends in 1, so their
        ''' callbacks and events stay separate from the plain-named overloads.
        ''' </summary>
        Private CustomerSearchForDisplay1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerListForSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerListForSale1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This sends 25 values. Slot 22 is SaleEmployeeID, where the display search uses SourceID,
        ''' and there is no ApprovalStatus. The two dealer searches therefore cannot share an
        ''' argument array.
        ''' </summary>
        Public Overloads Sub DealerSearchWithVatNumberForDistributionAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SaleEmployeeID As Integer, ByVal DealerCode As String, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean, ByVal userState As Object)
            ' The delegate is built lazily, so a proxy that never calls this operation
            ' asynchronously never allocates it. After the first call, the check finds the field
            ' already set.
            If (Me.DealerSearchWithVatNumberForDistributionOperationCompleted Is Nothing) Then
                Me.DealerSearchWithVatNumberForDistributionOperationCompleted = AddressOf Me.OnDealerSearchWithVatNumberForDistributionOperationCompleted
            End If
            ' Invoke and InvokeAsync map the array onto the server's parameters by position, so
            ' the order must match the declared order exactly. userState is not sent; it comes
            ' back as UserState in the completed event args.
            Me.InvokeAsync("DealerSearchWithVatNumberForDistribution", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SaleEmployeeID, DealerCode, bDeleted, bShowAll}, Me.DealerSearchWithVatNumberForDistributionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the asynchronous call finishes. The base class delivers it through the
        ''' SendOrPostCallback, with arg holding the outcome of the request.
        ''' </summary>
        Private Sub OnDealerSearchWithVatNumberForDistributionOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent name is the hidden backing field VB generates for the event.
            ' When no handler is attached it is Nothing, and the args object is never built.
            If (Not (Me.DealerSearchWithVatNumberForDistributionCompletedEvent) Is Nothing) Then
                ' arg arrives typed as Object, so it is cast back to the base class's
                ' InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call is reported here through Error and Cancelled, instead
                ' of being thrown from the Async method that started it.
                RaiseEvent DealerSearchWithVatNumberForDistributionCompleted(Me, New DealerSearchWithVatNumberForDistributionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has no SoapHeaderAttribute, so the cCalritroAuthenticationValue header is
        ''' not sent with it, unlike the customer searches below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSearchWithVatNumberForDisplay", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerSearchWithVatNumberForDisplay(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SourceID As Integer, ByVal DealerCode As String, ByVal ApprovalStatus As Integer, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' This sends 26 values, with SourceID in slot 22 and ApprovalStatus in slot 24. With
            ' the Wrapped parameter style, each value becomes a child element of one request
            ' element named after the operation.
            Dim results() As Object = Me.Invoke("DealerSearchWithVatNumberForDisplay", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SourceID, DealerCode, ApprovalStatus, bDeleted, bShowAll})
            ' The wrapped response has one return value, so it sits at index 0. If the service
            ' returns no DataSet, CType yields Nothing rather than throwing. A SOAP fault is
            ' raised by Invoke before this line is reached.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means completions from this overload all report the same
        ''' UserState, so callers cannot tell concurrent calls apart by it.
        ''' </summary>
        Public Overloads Sub DealerSearchWithVatNumberForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SourceID As Integer, ByVal DealerCode As String, ByVal ApprovalStatus As Integer, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean)
            Me.DealerSearchWithVatNumberForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SourceID, DealerCode, ApprovalStatus, bDeleted, bShowAll, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async form. The caller's userState travels alongside the request and is
        ''' returned unchanged in DealerSearchWithVatNumberForDisplayCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub DealerSearchWithVatNumberForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SourceID As Integer, ByVal DealerCode As String, ByVal ApprovalStatus As Integer, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean, ByVal userState As Object)
            If (Me.DealerSearchWithVatNumberForDisplayOperationCompleted Is Nothing) Then
                Me.DealerSearchWithVatNumberForDisplayOperationCompleted = AddressOf Me.OnDealerSearchWithVatNumberForDisplayOperationCompleted
            End If
            ' This call returns at once. The result arrives later through
            ' OnDealerSearchWithVatNumberForDisplayOperationCompleted.
            Me.InvokeAsync("DealerSearchWithVatNumberForDisplay", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SourceID, DealerCode, ApprovalStatus, bDeleted, bShowAll}, Me.DealerSearchWithVatNumberForDisplayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This mirrors the distribution handler, but raises the display event and builds its own
        ''' args type from the same four values.
        ''' </summary>
        Private Sub OnDealerSearchWithVatNumberForDisplayOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerSearchWithVatNumberForDisplayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on whole, so the args class decides how to read the DataSet
                ' from it.
                RaiseEvent DealerSearchWithVatNumberForDisplayCompleted(Me, New DealerSearchWithVatNumberForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The header attribute makes the base class read the cCalritroAuthenticationValue member
        ''' before each call and send it as a SOAP header. Its value must be set before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForDisplayWithEmail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSearchForDisplayWithEmail(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal EmailAddress As String) As System.Data.DataSet
            ' This sends 23 values, with EmailAddress last. Birthday is a Date value type, so it
            ' is always sent. A caller with no birthday still sends Date's default value, not an
            ' absent element.
            Dim results() As Object = Me.Invoke("CustomerSearchForDisplayWithEmail", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, EmailAddress})
            ' This returns the single DataSet from the wrapped response, or Nothing if the
            ' response carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards to the userState overload with Nothing. It therefore shares that
        ''' overload's callback field and its Completed event.
        ''' </summary>
        Public Overloads Sub CustomerSearchForDisplayWithEmailAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal EmailAddress As String)
            Me.CustomerSearchForDisplayWithEmailAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, EmailAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' This keeps the same argument order as the synchronous CustomerSearchForDisplayWithEmail,
        ''' with userState added at the end. The header attribute on the synchronous method also
        ''' governs what this async call sends, because both name the same operation.
        ''' </summary>
        Public Overloads Sub CustomerSearchForDisplayWithEmailAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal EmailAddress As String, ByVal userState As Object)
            If (Me.CustomerSearchForDisplayWithEmailOperationCompleted Is Nothing) Then
                Me.CustomerSearchForDisplayWithEmailOperationCompleted = AddressOf Me.OnCustomerSearchForDisplayWithEmailOperationCompleted
            End If
            ' The operation name string must match the one used by the synchronous call, since the
            ' base class looks up the SOAP metadata by it.
            Me.InvokeAsync("CustomerSearchForDisplayWithEmail", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, EmailAddress}, Me.CustomerSearchForDisplayWithEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises CustomerSearchForDisplayWithEmailCompleted only when a handler is attached.
        ''' Otherwise the outcome, including any Error, is dropped.
        ''' </summary>
        Private Sub OnCustomerSearchForDisplayWithEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchForDisplayWithEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerSearchForDisplayWithEmailCompleted(Me, New CustomerSearchForDisplayWithEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the first of two CustomerSearchForDisplay overloads. It has no MessageName, so
        ''' its operation name on the wire is the VB method name itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForDisplay", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSearchForDisplay(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' This sends 22 values, the same as the WithEmail search minus EmailAddress. The order
            ' from FirstName through bShowAll is identical.
            Dim results() As Object = Me.Invoke("CustomerSearchForDisplay", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll})
            ' This returns the single DataSet from the wrapped response, cast from Object.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState. Every completion from this form therefore
        ''' carries the same UserState.
        ''' </summary>
        Public Overloads Sub CustomerSearchForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean)
            Me.CustomerSearchForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, Nothing)
        End Sub
        
        ''' <summary>
        ''' This async form of the 22-argument overload uses the unsuffixed field and event. The
        ''' 23-argument overload uses the 1-suffixed ones.
        ''' </summary>
        Public Overloads Sub CustomerSearchForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal userState As Object)
            If (Me.CustomerSearchForDisplayOperationCompleted Is Nothing) Then
                Me.CustomerSearchForDisplayOperationCompleted = AddressOf Me.OnCustomerSearchForDisplayOperationCompleted
            End If
            ' This is the same 22-value array as the synchronous call, sent without blocking.
            Me.InvokeAsync("CustomerSearchForDisplay", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll}, Me.CustomerSearchForDisplayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler serves only the 22-argument overload. Results from the phone-number variant
        ''' go through OnCustomerSearchForDisplay1OperationCompleted instead.
        ''' </summary>
        Private Sub OnCustomerSearchForDisplayOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchForDisplayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerSearchForDisplayCompleted(Me, New CustomerSearchForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' VB overloads share the name CustomerSearchForDisplay, so MessageName gives this one the
        ''' distinct name CustomerSearchForDisplay1 inside the proxy. On the wire, the request and
        ''' response elements are named CustomerSearchForDisplayWithOpprtunityPhoneNo, and that
        ''' spelling must stay as is to match the service.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="CustomerSearchForDisplay1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchForDisplayWithOpprtunityPhoneNo", RequestElementName:="CustomerSearchForDisplayWithOpprtunityPhoneNo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerSearchForDisplayWithOpprtunityPhoneNoResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerSearchForDisplay(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerSearchForDisplayWithOpprtunityPhoneNoResult")> System.Data.DataSet
            ' The string passed to Invoke is the MessageName, not the VB method name. That string
            ' is what selects this overload's SOAP metadata. OpprPhoneNumber is the 23rd value.
            Dim results() As Object = Me.Invoke("CustomerSearchForDisplay1", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, OpprPhoneNumber})
            ' The response element is named by the XmlElementAttribute on the return type,
            ' CustomerSearchForDisplayWithOpprtunityPhoneNoResult, and its DataSet is read from
            ' index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState to CustomerSearchForDisplay1Async. The async
        ''' pair keeps the 1 suffix because async methods are not overloaded by the base class's
        ''' naming.
        ''' </summary>
        Public Overloads Sub CustomerSearchForDisplay1Async(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String)
            Me.CustomerSearchForDisplay1Async(FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, OpprPhoneNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the full async form of the phone-number search. userState comes back in
        ''' CustomerSearchForDisplay1CompletedEventArgs.
        ''' </summary>
        Public Overloads Sub CustomerSearchForDisplay1Async(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String, ByVal userState As Object)
            If (Me.CustomerSearchForDisplay1OperationCompleted Is Nothing) Then
                Me.CustomerSearchForDisplay1OperationCompleted = AddressOf Me.OnCustomerSearchForDisplay1OperationCompleted
            End If
            ' It uses the MessageName CustomerSearchForDisplay1 as the operation name, the same as
            ' the synchronous overload.
            Me.InvokeAsync("CustomerSearchForDisplay1", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Birthday, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, CustomerTypeID, LoggingEmpID, DealerCode, NetworkReference, bDeleted, AccountManagerID, SourceID, bShowAll, OpprPhoneNumber}, Me.CustomerSearchForDisplay1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises CustomerSearchForDisplay1Completed, the event that belongs to the
        ''' phone-number variant only.
        ''' </summary>
        Private Sub OnCustomerSearchForDisplay1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchForDisplay1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerSearchForDisplay1Completed(Me, New CustomerSearchForDisplay1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the two-argument CustomerListForSale. Its wire name equals the VB name, because
        ''' it has no MessageName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerListForSale(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' This sends two values, CustomerID then DealerCode.
            Dim results() As Object = Me.Invoke("CustomerListForSale", New Object() {CustomerID, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState to the three-argument async form.
        ''' </summary>
        Public Overloads Sub CustomerListForSaleAsync(ByVal CustomerID As Integer, ByVal DealerCode As String)
            Me.CustomerListForSaleAsync(CustomerID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This async form of the two-argument list shares CustomerListForSaleOperationCompleted
        ''' across every call on this proxy.
        ''' </summary>
        Public Overloads Sub CustomerListForSaleAsync(ByVal CustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.CustomerListForSaleOperationCompleted Is Nothing) Then
                Me.CustomerListForSaleOperationCompleted = AddressOf Me.OnCustomerListForSaleOperationCompleted
            End If
            ' The array matches the synchronous call, with CustomerID first and DealerCode second.
            Me.InvokeAsync("CustomerListForSale", New Object() {CustomerID, DealerCode}, Me.CustomerListForSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises CustomerListForSaleCompleted with the base class's four values.
        ''' </summary>
        Private Sub OnCustomerListForSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerListForSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerListForSaleCompleted(Me, New CustomerListForSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName CustomerListForSale1 separates this overload from the two-argument one. On
        ''' the wire the operation is CustomerListForSaleWithCheckCreditTerms. bCheckCreditTerms
        ''' sits between CustomerID and DealerCode, so DealerCode moves from position 2 to position
        ''' 3.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="CustomerListForSale1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForSaleWithCheckCreditTerms", RequestElementName:="CustomerListForSaleWithCheckCreditTerms", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerListForSaleWithCheckCreditTermsResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerListForSale(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerListForSaleWithCheckCreditTermsResult")> System.Data.DataSet
            ' This sends three values in the order CustomerID, bCheckCreditTerms, DealerCode,
            ' looked up under the name CustomerListForSale1.
            Dim results() As Object = Me.Invoke("CustomerListForSale1", New Object() {CustomerID, bCheckCreditTerms, DealerCode})
            ' The return value is read from the CustomerListForSaleWithCheckCreditTermsResult
            ' element and cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState to the full async form.
        ''' </summary>
        Public Overloads Sub CustomerListForSale1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            Me.CustomerListForSale1Async(CustomerID, bCheckCreditTerms, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This full async form uses the 1-suffixed field, so its completions never reach the
        ''' two-argument list's event.
        ''' </summary>
        Public Overloads Sub CustomerListForSale1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.CustomerListForSale1OperationCompleted Is Nothing) Then
                Me.CustomerListForSale1OperationCompleted = AddressOf Me.OnCustomerListForSale1OperationCompleted
            End If
            ' The array order must match the synchronous three-argument overload, with the
            ' credit-terms flag second.
            Me.InvokeAsync("CustomerListForSale1", New Object() {CustomerID, bCheckCreditTerms, DealerCode}, Me.CustomerListForSale1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises CustomerListForSale1Completed for the credit-terms variant.
        ''' </summary>
        Private Sub OnCustomerListForSale1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerListForSale1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerListForSale1Completed(Me, New CustomerListForSale1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wire request element is CustomerSearchSaleAdvance, without the final d, while the VB
        ''' method is CustomerSearchSaleAdvanced. The response element follows the same shorter
        ''' spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSaleAdvance", RequestElementName:="CustomerSearchSaleAdvance", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerSearchSaleAdvanceResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSearchSaleAdvanced(ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("CustomerSearchSaleAdvanceResult")> System.Data.DataSet
            ' Without a MessageName, Invoke uses the VB method name. This search takes 13 values
            ' in its own order: Name first, Postcode second, Birthday eighth, and strDealerCode
            ' last. It does not reuse the field order of the display searches.
            Dim results() As Object = Me.Invoke("CustomerSearchSaleAdvanced", New Object() {Name, Postcode, Mobile, CustomerCode, Company, Phone, Street, Birthday, City, CountryID, Active, CustomerTypeID, strDealerCode})
            ' This returns the DataSet read from the CustomerSearchSaleAdvanceResult element, or
            ' Nothing if none was returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwards all 13 search values in the same order, with Nothing as userState, to the
        ''' overload that takes a userState.
        ''' </summary>
        Public Overloads Sub CustomerSearchSaleAdvancedAsync(ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String)
            Me.CustomerSearchSaleAdvancedAsync(Name, Postcode, Mobile, CustomerCode, Company, Phone, Street, Birthday, City, CountryID, Active, CustomerTypeID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
