' Holds the event-argument objects that carry back the outcome of asynchronous web service calls,
' one class per call, each deriving from AsyncCompletedEventArgs. Every class is built from the
' same four inputs: an object array of returned values, the exception the call raised (or
' Nothing), a cancellation flag and the caller's user state. Its Result property first lets the
' base class throw if the call failed or was cancelled, and only then reads element 0 of the array
' and converts it to the call's return type: DataSet, Integer, Boolean, String, Byte() or plain
' Object. Option Strict Off is what lets those conversions from Object compile without explicit
' DirectCast.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getPaymentInfoFromExternalSupInternalRefCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Values returned by the finished call; only element 0 is ever read by Result, and the
        ''' array is kept by reference, not copied.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build these args, normally when an
        ''' asynchronous call finishes and its completion event is raised.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancel flag and the user state;
            ' RaiseExceptionIfNecessary relies on the first two.
            MyBase.New(exception, cancelled, userState)
            ' May be Nothing when the call failed or was cancelled; that is harmless because
            ' Result throws before touching it in those cases.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading this on a failed call does not return Nothing; it throws, so handlers should
        ''' check Error or Cancelled first if they want to avoid an exception.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, so the cast below only runs on
                ' success.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing; an element of any other type raises
                ' InvalidCastException here.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same layout as every other args class here: a single returned value is expected at index
        ''' 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Takes the raw results array rather than a typed value, so the conversion is deferred
        ''' until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Each read repeats the error check and the cast but returns the same DataSet instance, so
        ''' edits made by one handler are visible to the next.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Must stay ahead of the cast: on failure results may be Nothing or empty, and
                ' indexing it would hide the real error.
                Me.RaiseExceptionIfNecessary
                ' An empty results array would throw IndexOutOfRangeException here rather than
                ' returning Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteTblImportFieldPurchanseOrderTempCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the call's return values; index 0 is converted to Integer on demand.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as given; no validation of length or element type happens until Result is
            ' read.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Integer result; because the conversion is late-bound, a missing value reads as 0 rather
        ''' than raising an error.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Runs first so that a failed or cancelled call never yields a misleading 0.
                Me.RaiseExceptionIfNecessary
                ' Late-bound conversion under Option Strict Off: Nothing gives 0, a boxed 7 gives
                ' 7, and a string "12" gives 12 instead of an InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPrivacyPolicyByTemplateIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single-slot use: only results(0) is meaningful to this class.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference; later changes to the same array by its creator would show
            ' through Result.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the DataSet from the completed call, or throws if the call did not succeed.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error takes precedence over cancellation in the check, so a failed call always
                ' surfaces its own exception.
                Me.RaiseExceptionIfNecessary
                ' A plain reference cast; a Nothing element yields Nothing, not an empty DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ErasePersonalCustomerDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Receives the call's outputs; index 0 is read as an Integer.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made of the array.
            Me.results = results
        End Sub

        ''' <summary>
        ''' A boxed Double of 2.5 would convert to 2 here, since VB integer conversion rounds half
        ''' to even.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the conversion: on error or cancellation, this throws instead of
                ' returning a value.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to 0, so a zero result cannot by itself tell a null
                ' return apart from a real zero.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DataProtectionTaskSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values from the call, read lazily through Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same four-argument contract as the other classes here; the order is results, error,
        ''' cancelled, user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Integer outcome of the call, produced by converting element 0.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Prevents handing a default 0 to callers after a failure.
                Me.RaiseExceptionIfNecessary
                ' Accepts any value VB can convert to Integer; something unconvertible, such as
                ' the text "abc", throws InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerSharedAccountManagerLoadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Carries the returned DataSet in slot 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned after MyBase.New, so the base state is set before the results are attached.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Gives handlers typed access to the DataSet without casting it themselves.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation shows up here as an InvalidOperationException when Error is Nothing
                ' and Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' The same DataSet object is returned on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PostCodeValidatedCustomerListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw return values of the call.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference for the life of these event args.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Handlers get the DataSet only after the success check below passes.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result inside a handler for a failed call throws here; check e.Error
                ' first to branch without an exception.
                Me.RaiseExceptionIfNecessary
                ' Reference cast only: the DataSet is neither cloned nor validated.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BulkOutstandingSettlementImportDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the single returned value at index 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No length check; an empty array only fails when Result is read.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet returned by the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Success check that must come before indexing results.
                Me.RaiseExceptionIfNecessary
                ' InvalidCastException if element 0 is something other than a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BulkOutstandingSettlementImportHeaderListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values array; element 0 is the DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array is kept as passed in.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed view of element 0 as a DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation before the array is read.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the call completed but returned no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaleProductDataByteListBySiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds a byte array returned by the call.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the array holding the results is stored; the byte array inside is not copied.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the raw bytes; any decoding of them is left to the caller.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Keeps a failed call from surfacing as a Nothing byte array.
                Me.RaiseExceptionIfNecessary
                ' The same Byte() instance is returned on each read, so changes a caller makes to
                ' its contents are seen by later reads.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VocherMeListBySaleorderIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single-result array for this call.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without inspection.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet from the finished call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Propagates the call's failure or cancellation to whoever reads Result.
                Me.RaiseExceptionIfNecessary
                ' Nothing when the call returned nothing in slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VocherMeRepostCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 is converted to String when read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Held by reference until Result is read.
            Me.results = results
        End Sub

        ''' <summary>
        ''' String outcome; the conversion is late-bound, so non-string values are turned into text
        ''' rather than rejected.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' A failed call throws here instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Uses VB string conversion: a boxed Integer 5 becomes "5", True becomes "True",
                ' and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompanyModernAuthConfigurationListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; index 0 is expected to be a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned once; the class never changes it afterwards.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet result of the completed call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Run before the cast so errors surface as themselves.
                Me.RaiseExceptionIfNecessary
                ' Plain cast of the element; a Nothing element stays Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ModerAuthSendEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 is converted to Boolean on read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No conversion happens at construction; it is deferred to Result.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Boolean outcome; a missing value reads as False rather than throwing.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Must precede the conversion, or a failure could be mistaken for a False result.
                Me.RaiseExceptionIfNecessary
                ' Late-bound: Nothing gives False, a non-zero number gives True, and the string
                ' "True" gives True; other text throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PasswordRefDataSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the DataSet returned by the call.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed; it may be Nothing when the call did not succeed.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed accessor for the returned DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Stops the read when Error is set or the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored instance itself, not a copy.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DespatchDetailBySaleOrderIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Return values of the call, read only at index 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned after the base constructor has run.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet produced by the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Surfaces the failure before any access to results.
                Me.RaiseExceptionIfNecessary
                ' A non-DataSet element throws InvalidCastException here.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ChangePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the Integer outcome.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged for Result to convert.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Integer result; a Nothing element reads as 0.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Keeps a failed call from returning a default 0.
                Me.RaiseExceptionIfNecessary
                ' Late-bound conversion, so a numeric string such as "1" also converts, to 1.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetNetworkIntegratePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; element 0 is a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Held by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet returned by this call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation instead of returning data.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class NetworkChangePasswordRequestSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Result values; only index 0 is used.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned as given, with no copy.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet from the completed call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Success check ahead of the cast.
                Me.RaiseExceptionIfNecessary
                ' Same DataSet instance on each read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class NetworkChangePasswordRequestListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the returned DataSet in slot 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not validated at construction.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed DataSet accessor.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure or cancellation becomes an exception here.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; wrong types throw InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConnectionForEligibilityCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values for this call.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs before element 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Nothing when the call returned no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConnectionForEligibilityCheckSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 is exposed with no conversion at all.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed in.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Untyped result: callers must check for Nothing and the element's actual type themselves.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' Even without a cast, a failed or cancelled call still throws here.
                Me.RaiseExceptionIfNecessary
                ' Whatever object occupies slot 0 is returned as is; because nothing is cast, no
                ' InvalidCastException can occur.
                Return Me.results(0)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetWorkflowCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; index 0 is a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Held by reference for the life of the args.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet returned by the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before any read of results when the call failed.
                Me.RaiseExceptionIfNecessary
                ' Plain cast; a Nothing element stays Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WorkFlowSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single-result array for this call.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned without a copy.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet outcome of the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the cast below.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet object on each read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RetailSaleConnectionWizardLookupByteListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds a byte array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as given.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Raw bytes from the call; interpreting them is up to the caller.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Stops a failed call from surfacing as a Nothing array.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; the returned array is the one held in results(0), not a copy.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TrackableItemByteListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; element 0 is a Byte().
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Held by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Byte array returned by the call.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Success check before indexing.
                Me.RaiseExceptionIfNecessary
                ' A non-array element throws InvalidCastException; Nothing stays Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaleOrderRetailSaveByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds a DataSet, despite the call returning bytes in other cases.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned without validation.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet result of the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure or cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet itself.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class InitDataByteListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; index 0 is a byte array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Raw Byte() result, with no decoding done here.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Runs first so that errors are not masked.
                Me.RaiseExceptionIfNecessary
                ' Returns the same array instance on every read.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveNetworkIntegTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 is converted to Integer.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Integer outcome; Nothing reads as 0.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Prevents a failure from being reported as 0.
                Me.RaiseExceptionIfNecessary
                ' Late-bound conversion, so a boxed Long such as 10 becomes 10, while a value
                ' beyond the Integer range throws OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchEquipmentPendingConnectionsByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds a byte array at index 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Raw bytes from the call.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchEquipmentPendingConnectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; element 0 is a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Held by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet counterpart of the byte-returning args class above it.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Success check before the cast.
                Me.RaiseExceptionIfNecessary
                ' Nothing when slot 0 is empty.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateEquipmentPendingStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the Integer outcome.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored for deferred conversion.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Integer result of the status update call.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Keeps a failed call from returning a default 0.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to 0; a boxed Short 3 becomes 3.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MultipleListProductSupplierCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; index 0 is a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet from the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the read on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Same DataSet instance on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductSearchChannelByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 is a byte array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Raw Byte() result.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Surfaces failure before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing; other non-array types throw InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductSearchChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; element 0 is a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Held by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet counterpart of the byte-returning args class above.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Success check first.
                Me.RaiseExceptionIfNecessary
                ' Plain cast of element 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetNetworkIntegTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Single-result array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without inspection.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws when Error is set or the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored instance unchanged.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; only index 0 is read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigned after the base constructor.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet from the search call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards against reading results after a failure.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type throws InvalidCastException here.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchConnectionsWithNetworkIntegTransactionByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds a byte array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Raw bytes from the call.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Success check before indexing.
                Me.RaiseExceptionIfNecessary
                ' Returns the array from results(0) itself.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchConnectionsWithNetworkIntegTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Returned values; element 0 is a DataSet.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet counterpart of the byte-returning args class above.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure or cancellation throws here.
                Me.RaiseExceptionIfNecessary
                ' Nothing when the call returned no DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetReferenceDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the DataSet at index 0.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not validated until Result is read.
            Me.results = results
        End Sub

        ''' <summary>
        ''' DataSet returned by the call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Must run before the cast, like every Result getter in this namespace.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet instance on each read; an empty results array would
                ' throw IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

End Namespace
