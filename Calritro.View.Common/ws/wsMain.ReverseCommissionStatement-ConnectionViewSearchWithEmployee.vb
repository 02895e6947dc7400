' Client-side SOAP calls to the wsMain service for reversing commission statements, searching
' reconciliations and their disputes, and searching connections. Most operations follow one
' pattern. A blocking method hands its arguments to Invoke and casts the first element of the
' returned array. A short Async overload forwards with a Nothing user state. The full Async
' overload caches a completion delegate in a field on first use and then starts InvokeAsync. A
' private completion handler re-wraps the framework's InvokeCompletedEventArgs into an
' operation-specific argument object and raises the matching Completed event. What goes on the
' wire is set by the SOAP action, the element names on each attribute and the parameter names, not
' by the VB method name.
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
        ''' With document/literal wrapped style, the three arguments travel as child elements of a
        ''' ReverseCommissionStatement element in the given namespace. Each child element takes its
        ''' name from the VB parameter name, so renaming a parameter changes the message the server
        ''' receives even though every caller still compiles. The Boolean result comes back inside a
        ''' response wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReverseCommissionStatement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReverseCommissionStatement(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' The string passed to Invoke names the proxy method whose attributes describe the
            ' message. The array must list the arguments in that method's parameter order, because
            ' they are serialized by position. A SOAP fault from the server surfaces here as a
            ' SoapException, not as a False result.
            Dim results() As Object = Me.Invoke("ReverseCommissionStatement", New Object() {CommissionStatementID, ReverseEmployeeID, strDealerCode})
            ' results(0) is the single unwrapped return value, and CType unboxes it to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as user state, so a Completed handler cannot use the state
        ''' to tell this call apart from other pending calls.
        ''' </summary>
        Public Overloads Sub ReverseCommissionStatementAsync(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String)
            Me.ReverseCommissionStatementAsync(CommissionStatementID, ReverseEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once. The outcome arrives only through
        ''' ReverseCommissionStatementCompleted, and userState comes back unchanged in that event's
        ''' arguments.
        ''' </summary>
        Public Overloads Sub ReverseCommissionStatementAsync(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused by every later call. All
            ' async calls of this operation therefore share one completion handler.
            If (Me.ReverseCommissionStatementOperationCompleted Is Nothing) Then
                Me.ReverseCommissionStatementOperationCompleted = AddressOf Me.OnReverseCommissionStatementOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking call, so both paths
            ' send identical messages.
            Me.InvokeAsync("ReverseCommissionStatement", New Object() {CommissionStatementID, ReverseEmployeeID, strDealerCode}, Me.ReverseCommissionStatementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the async call ends and passes an
        ''' InvokeCompletedEventArgs boxed as Object. Under the event-based async pattern it runs on
        ''' the synchronization context captured when the call began, if there was one.
        ''' </summary>
        Private Sub OnReverseCommissionStatementOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed, the result is dropped without notice, along with any error
            ' or cancellation.
            If (Not (Me.ReverseCommissionStatementCompletedEvent) Is Nothing) Then
                ' The cast holds because this private handler is wired only as the InvokeAsync
                ' callback above, which supplies this type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are all copied across, so subscribers
                ' must check Error and Cancelled before reading the result.
                RaiseEvent ReverseCommissionStatementCompleted(Me, New ReverseCommissionStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same parameters and returns the same Boolean as ReverseCommissionStatement,
        ''' but it has its own SOAP action and request element. The server therefore receives it as
        ''' a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/QuickReverseCommissionStatement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QuickReverseCommissionStatement(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' The order is CommissionStatementID, ReverseEmployeeID, strDealerCode. Because the
            ' first two are both Integer, swapping them would compile and be sent without
            ' complaint.
            Dim results() As Object = Me.Invoke("QuickReverseCommissionStatement", New Object() {CommissionStatementID, ReverseEmployeeID, strDealerCode})
            ' Unboxes the single return value, exactly as the other reverse call does.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub QuickReverseCommissionStatementAsync(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String)
            Me.QuickReverseCommissionStatementAsync(CommissionStatementID, ReverseEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the result is delivered only through
        ''' QuickReverseCommissionStatementCompleted.
        ''' </summary>
        Public Overloads Sub QuickReverseCommissionStatementAsync(ByVal CommissionStatementID As Integer, ByVal ReverseEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This delegate field is separate from the ReverseCommissionStatement one, so
            ' completions of the two operations reach different handlers and events.
            If (Me.QuickReverseCommissionStatementOperationCompleted Is Nothing) Then
                Me.QuickReverseCommissionStatementOperationCompleted = AddressOf Me.OnQuickReverseCommissionStatementOperationCompleted
            End If
            ' The argument array must match the blocking QuickReverseCommissionStatement call
            ' element for element.
            Me.InvokeAsync("QuickReverseCommissionStatement", New Object() {CommissionStatementID, ReverseEmployeeID, strDealerCode}, Me.QuickReverseCommissionStatementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the quick reversal finishes and converts the framework arguments into
        ''' QuickReverseCommissionStatementCompletedEventArgs.
        ''' </summary>
        Private Sub OnQuickReverseCommissionStatementOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Boolean outcome and any error are discarded.
            If (Not (Me.QuickReverseCommissionStatementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QuickReverseCommissionStatementCompleted(Me, New QuickReverseCommissionStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends nine filters and returns a DataSet. Here the network selection is the String
        ''' sSelectedNetworks, whereas the disputes searches take iSelectedNetworks as an Integer,
        ''' so a caller moving between them must convert the selection.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationSearch(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Date is a value type, so an unset date is Date.MinValue (1 January 0001). That value
            ' is still serialized and sent; it is not left out of the message.
            Dim results() As Object = Me.Invoke("ReconciliationSearch", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, sStatementRef, strDealerCode})
            ' If results(0) is Nothing, CType returns Nothing, so callers should test the DataSet
            ' before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all nine filters unchanged with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ReconciliationSearchAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String)
            Me.ReconciliationSearchAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, sStatementRef, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the DataSet arrives later through ReconciliationSearchCompleted.
        ''' </summary>
        Public Overloads Sub ReconciliationSearchAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The handler is cached on first use and shared by every later ReconciliationSearch
            ' async call on this proxy.
            If (Me.ReconciliationSearchOperationCompleted Is Nothing) Then
                Me.ReconciliationSearchOperationCompleted = AddressOf Me.OnReconciliationSearchOperationCompleted
            End If
            ' The nine values appear in the same order as in the blocking ReconciliationSearch.
            Me.InvokeAsync("ReconciliationSearch", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, sStatementRef, strDealerCode}, Me.ReconciliationSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async search ends and wraps the outcome in
        ''' ReconciliationSearchCompletedEventArgs.
        ''' </summary>
        Private Sub OnReconciliationSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside the Results array until the event arguments expose it.
                ' Error and Cancelled travel alongside it.
                RaiseEvent ReconciliationSearchCompleted(Me, New ReconciliationSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds bResolved to the reconciliation filters and takes the network selection as the
        ''' Integer iSelectedNetworks. The ten values in the array below must follow this signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputesSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationDisputesSearch(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' bResolved sits between iReconciliationStatusID and sFilter. Moving it in the array
            ' would shift every later value into the wrong slot.
            Dim results() As Object = Me.Invoke("ReconciliationDisputesSearch", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode})
            ' Returns Nothing when no result value came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the ten filters with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ReconciliationDisputesSearchAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String)
            Me.ReconciliationDisputesSearchAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReconciliationDisputesSearchAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the completion handler for this operation only.
            If (Me.ReconciliationDisputesSearchOperationCompleted Is Nothing) Then
                Me.ReconciliationDisputesSearchOperationCompleted = AddressOf Me.OnReconciliationDisputesSearchOperationCompleted
            End If
            ' The argument order matches the blocking ReconciliationDisputesSearch exactly.
            Me.InvokeAsync("ReconciliationDisputesSearch", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode}, Me.ReconciliationDisputesSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async disputes search ends and wraps the outcome in
        ''' ReconciliationDisputesSearchCompletedEventArgs.
        ''' </summary>
        Private Sub OnReconciliationDisputesSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationDisputesSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; otherwise the DataSet is dropped.
                RaiseEvent ReconciliationDisputesSearchCompleted(Me, New ReconciliationDisputesSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' On the wire this is the ReconciliationDisputesSearchGeneral operation: the SOAP action,
        ''' request element and response element all use that name, although the VB method is
        ''' ReconciliationDisputesSearchByteList. The result arrives as base64 text inside
        ''' ReconciliationDisputesSearchGeneralResult, and the serializer decodes it into a Byte
        ''' array. It takes the same ten parameters as ReconciliationDisputesSearch.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputesSearchGeneral", RequestElementName:="ReconciliationDisputesSearchGeneral", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ReconciliationDisputesSearchGeneralResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationDisputesSearchByteList(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ReconciliationDisputesSearchGeneralResult", DataType:="base64Binary")> Byte()
            ' Invoke is keyed by the proxy's method name, not the wire name. The plain name here
            ' selects this ten-parameter overload, whose attributes then send
            ' ReconciliationDisputesSearchGeneral.
            Dim results() As Object = Me.Invoke("ReconciliationDisputesSearchByteList", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode})
            ' The decoded bytes are returned as they are, and their layout is left to the caller.
            ' The result is Nothing if no value came back.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This async form belongs to the ten-parameter overload. It raises
        ''' ReconciliationDisputesSearchByteListCompleted, not the event used by the
        ''' thirteen-parameter form.
        ''' </summary>
        Public Overloads Sub ReconciliationDisputesSearchByteListAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String)
            Me.ReconciliationDisputesSearchByteListAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReconciliationDisputesSearchByteListAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Uses its own delegate field, separate from the one used by the ...1 variant.
            If (Me.ReconciliationDisputesSearchByteListOperationCompleted Is Nothing) Then
                Me.ReconciliationDisputesSearchByteListOperationCompleted = AddressOf Me.OnReconciliationDisputesSearchByteListOperationCompleted
            End If
            ' The array holds the same ten values as the blocking call, in the same order.
            Me.InvokeAsync("ReconciliationDisputesSearchByteList", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, strDealerCode}, Me.ReconciliationDisputesSearchByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call ends and wraps the result in
        ''' ReconciliationDisputesSearchByteListCompletedEventArgs.
        ''' </summary>
        Private Sub OnReconciliationDisputesSearchByteListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationDisputesSearchByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Byte array stays boxed in Results until a subscriber reads it through the
                ' event arguments.
                RaiseEvent ReconciliationDisputesSearchByteListCompleted(Me, New ReconciliationDisputesSearchByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two methods share the VB name ReconciliationDisputesSearchByteList. MessageName gives
        ''' this overload the distinct key ReconciliationDisputesSearchByteList1 inside the proxy.
        ''' On the wire it is sent as ReconciliationDisputesSearchByteList, so the suffixed name
        ''' never leaves the client. It adds a dispute value range and an unrecognised-only flag to
        ''' the ten filters.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="ReconciliationDisputesSearchByteList1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputesSearchByteList", RequestElementName:="ReconciliationDisputesSearchByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ReconciliationDisputesSearchByteListResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationDisputesSearchByteList(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ReconciliationDisputesSearchByteListResult", DataType:="base64Binary")> Byte()
            ' The suffixed name is required here. Passing the plain name would select the
            ' ten-parameter overload, and this thirteen-element array would not match its
            ' parameters.
            Dim results() As Object = Me.Invoke("ReconciliationDisputesSearchByteList1", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, dDisputeValueGreaterThan, dDisputeValueLessThan, IsUnrecognisedOnly, strDealerCode})
            ' Decoded from the base64 text in ReconciliationDisputesSearchByteListResult.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The Async names carry the 1 suffix, which pairs them with the ...1 delegate field,
        ''' handler and event.
        ''' </summary>
        Public Overloads Sub ReconciliationDisputesSearchByteList1Async(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String)
            Me.ReconciliationDisputesSearchByteList1Async(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, dDisputeValueGreaterThan, dDisputeValueLessThan, IsUnrecognisedOnly, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' dDisputeValueGreaterThan and dDisputeValueLessThan are Decimal value types and cannot be
        ''' omitted. A zero is therefore sent as 0, not as "no bound".
        ''' </summary>
        Public Overloads Sub ReconciliationDisputesSearchByteList1Async(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the ...1 handler on first use, separately from the ten-parameter variant.
            If (Me.ReconciliationDisputesSearchByteList1OperationCompleted Is Nothing) Then
                Me.ReconciliationDisputesSearchByteList1OperationCompleted = AddressOf Me.OnReconciliationDisputesSearchByteList1OperationCompleted
            End If
            ' Uses the same MessageName key and the same thirteen-value order as the blocking
            ' call.
            Me.InvokeAsync("ReconciliationDisputesSearchByteList1", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, iSelectedNetworks, bPrePay, iReconciliationStatusID, bResolved, sFilter, sStatementRef, dDisputeValueGreaterThan, dDisputeValueLessThan, IsUnrecognisedOnly, strDealerCode}, Me.ReconciliationDisputesSearchByteList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call ends and wraps the outcome in
        ''' ReconciliationDisputesSearchByteList1CompletedEventArgs.
        ''' </summary>
        Private Sub OnReconciliationDisputesSearchByteList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationDisputesSearchByteList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to ReconciliationDisputesSearchByteList1Completed receive only the
                ' results of the thirteen-parameter overload.
                RaiseEvent ReconciliationDisputesSearchByteList1Completed(Me, New ReconciliationDisputesSearchByteList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an activation date range together with connection reference, phone number, IMEI
        ''' and note text, narrowed by site, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionSearch(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The service provider parameter here is named iServiceproviderID, while the
            ' reconciliation calls name it iServiceprovider. Because parameter names become
            ' element names, each call must keep its own spelling.
            Dim results() As Object = Me.Invoke("ConnectionSearch", New Object() {iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, strDealerCode})
            ' Returns Nothing when no result value came back, so test before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the nine values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ConnectionSearchAsync(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.ConnectionSearchAsync(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionSearchAsync(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once per proxy and reuses it for later calls.
            If (Me.ConnectionSearchOperationCompleted Is Nothing) Then
                Me.ConnectionSearchOperationCompleted = AddressOf Me.OnConnectionSearchOperationCompleted
            End If
            ' The array order matches the blocking ConnectionSearch.
            Me.InvokeAsync("ConnectionSearch", New Object() {iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, strDealerCode}, Me.ConnectionSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async search ends and wraps the outcome in
        ''' ConnectionSearchCompletedEventArgs.
        ''' </summary>
        Private Sub OnConnectionSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; otherwise the result is dropped.
                RaiseEvent ConnectionSearchCompleted(Me, New ConnectionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends the ConnectionSearch filters with EmployeeID, SalePersonDealerManagerIDs and
        ''' bShowAll. Here strDealerCode comes before bShowAll rather than last, and the array below
        ''' mirrors that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearchWithEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionSearchWithEmployee(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' Twelve values are sent. SalePersonDealerManagerIDs is passed as one String, and any
            ' formatting of multiple IDs within it is up to the caller.
            Dim results() As Object = Me.Invoke("ConnectionSearchWithEmployee", New Object() {iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll})
            ' Returns Nothing when no result value came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the twelve values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ConnectionSearchWithEmployeeAsync(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean)
            Me.ConnectionSearchWithEmployeeAsync(iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionSearchWithEmployeeAsync(ByVal iServiceproviderID As Integer, ByVal dtActivatedDateFrom As Date, ByVal dtActivatedDateTo As Date, ByVal sConnectionReference As String, ByVal sPhoneNo As String, ByVal sIMEI As String, ByVal sNote As String, ByVal iSiteID As Integer, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean, ByVal userState As Object)
            ' Lazily binds the handler for this operation only.
            If (Me.ConnectionSearchWithEmployeeOperationCompleted Is Nothing) Then
                Me.ConnectionSearchWithEmployeeOperationCompleted = AddressOf Me.OnConnectionSearchWithEmployeeOperationCompleted
            End If
            ' The order matches the blocking call, including strDealerCode before bShowAll.
            Me.InvokeAsync("ConnectionSearchWithEmployee", New Object() {iServiceproviderID, dtActivatedDateFrom, dtActivatedDateTo, sConnectionReference, sPhoneNo, sIMEI, sNote, iSiteID, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll}, Me.ConnectionSearchWithEmployeeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async search ends and wraps the outcome in
        ''' ConnectionSearchWithEmployeeCompletedEventArgs.
        ''' </summary>
        Private Sub OnConnectionSearchWithEmployeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionSearchWithEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, error and cancellation flag all reach subscribers together.
                RaiseEvent ConnectionSearchWithEmployeeCompleted(Me, New ConnectionSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The header value is read from the member named cCalritroAuthenticationValue when this
        ''' call is made. That member must hold the authentication value before the call. This is
        ''' the only call in this class that carries the header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionViewSearchWithEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionViewSearchWithEmployee(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' Twenty-four values are sent in signature order. Names such as SaleOrderReferance,
            ' sTarrifName, dtDisconnecteDateFrom and dtRenivalDateFrom become element names on the
            ' wire, so correcting their spelling would change the message. The three pairs of Date
            ' bounds are always sent, even when unset.
            Dim results() As Object = Me.Invoke("ConnectionViewSearchWithEmployee", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, SaleOrderReferance, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, sDealerName, sCustomerName, sPostCode, EmployeeID, iConStatusID, dtRenivalDateFrom, dtRenivalDateTo, SalePersonDealerManagerIDs, DealerCode, bShowAll})
            ' Returns Nothing when no result value came back, so callers should test before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
