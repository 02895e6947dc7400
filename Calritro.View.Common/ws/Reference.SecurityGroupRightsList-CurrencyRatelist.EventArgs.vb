' Defines one completion-argument class per asynchronous web-service operation. Each class carries
' the raw results array from a finished call, plus the error, cancellation flag and caller token
' held by AsyncCompletedEventArgs. Every class follows the same pattern: a Friend constructor
' stores the array, and a read-only Result property calls RaiseExceptionIfNecessary and then casts
' element zero to the operation's return type, which is a DataSet, Boolean, XmlNode or plain
' Object. Because the constructors are Friend, only code in the same assembly creates these
' objects, and handlers elsewhere can only read them. Reading Result on a failed or cancelled call
' throws instead of returning data, so a handler that wants to treat those cases quietly should
' test Error and Cancelled first.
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
    
    '''<summary>
    '''The SecurityGroupRightsListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityGroupRightsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values from the completed call. Only element zero is read, through Result, and the
        ''' field holds the same array reference that was passed in, not a copy.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments; handlers in other
        ''' assemblies can only read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the error, cancellation flag and caller token to the base class, which exposes
            ' them as Error, Cancelled and UserState and consults them in
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before any result is read: a TargetInvocationException wrapping Error
                ' when the call failed, or an InvalidOperationException when it was cancelled. A
                ' failed call therefore never hands back data.
                Me.RaiseExceptionIfNecessary
                ' Casts element zero to DataSet. A null element gives Nothing. Any other element
                ' type throws InvalidCastException, and a Nothing or empty array throws before the
                ' cast is reached.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SecurityGroupRightsList_SecureCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityGroupRightsList_SecureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout as SecurityGroupRightsListCompletedEventArgs: element zero
        ''' carries the DataSet for this operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only same-assembly code can construct this; the three trailing arguments go to the base
        ''' class unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs on every read of Result and nothing is cached, so each access after an
                ' error or cancellation throws again.
                Me.RaiseExceptionIfNecessary
                ' Example: if results holds one DataSet, every read of Result returns that same
                ' instance, so changes one handler makes to it are seen by later readers.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SecurityFunctionCategoryListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityFunctionCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values; this class looks only at index zero.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' In Visual Basic the base constructor call must come first, so error, cancellation
            ' and state are recorded before the array is stored on the next line.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call throws here even when a results array was supplied, because
                ' this check runs before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' If element zero is Nothing, CType yields Nothing, so the handler receives no
                ' DataSet rather than an exception.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SecurityFunctionCategoryList_SecureCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityFunctionCategoryList_SecureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this operation; index zero is expected to hold a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four arguments, in the same order, as every other constructor in this
        ''' namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Ordering matters: without this line, a failed call whose array is Nothing would
                ' surface as a NullReferenceException instead of the real error.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet reference held in slot zero unchanged; no copy or merge
                ' takes place.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SecurityGroupRightsSaveCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityGroupRightsSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero here holds the Boolean outcome of the save operation, boxed as Object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the argument from the finished call; userState lets the caller match this
        ''' completion to the request that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base storage for Error, Cancelled and UserState, which the check in Result relies
            ' on.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Surfaces a failure or cancellation as an exception, so False from Result always
                ' means the call itself completed.
                Me.RaiseExceptionIfNecessary
                ' Converts element zero to Boolean: True stays True and a null element becomes
                ' False. A value that cannot be converted, such as a DataSet, throws
                ' InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SearchUserGroupsCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SearchUserGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-element results array; element zero is cast to DataSet by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor shared in shape with the other classes; the array is stored as given, with
        ''' no length check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If Error is set, the original exception reaches the handler as the
                ' InnerException of the TargetInvocationException thrown here.
                Me.RaiseExceptionIfNecessary
                ' A search that returns a DataSet with no rows still returns that DataSet. Only a
                ' null slot gives Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SecurityGroupRightsSave_SecureCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityGroupRightsSave_SecureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Boxed Boolean outcome in slot zero, read by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the error, cancellation and state values pass through unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Must precede the conversion. On a cancelled call the slot may not hold a real
                ' outcome, and without this check it would quietly read as False.
                Me.RaiseExceptionIfNecessary
                ' Example: slot zero holding True gives True. With Option Strict Off in effect, a
                ' slot holding the string "True" also converts to True through the Visual Basic
                ' runtime conversion.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SecurityIsUserHavingFunctionPermissionCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SecurityIsUserHavingFunctionPermissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero carries the Boolean permission answer returned by the call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after the base class has recorded the completion status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws instead of answering when the call failed, so a communication error is
                ' never mistaken for a False permission result.
                Me.RaiseExceptionIfNecessary
                ' A null slot converts to False, which looks the same as a real False answer. Only
                ' the check above tells these apart from a failed call.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The EmployeeApplicationMenuXMLCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EmployeeApplicationMenuXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds an XML node instead of a DataSet for this operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern; the results array may hold any object type until Result casts
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Error and cancellation are checked before the XML is handed out, as in the
                ' DataSet-returning classes.
                Me.RaiseExceptionIfNecessary
                ' An XmlElement or XmlDocument in slot zero passes this cast because both derive
                ' from XmlNode. A string in that slot would throw InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductTypeListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this operation; Result reads slot zero as a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the completion arguments; the exception argument is Nothing when the call
        ''' succeeded.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A Nothing exception and False cancelled flag let execution pass this line to the
                ' cast.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet, or Nothing when the slot is null.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductTypeSaveCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductTypeSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds a DataSet even though this is a save operation; Result does not return a
        ''' Boolean here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; arguments go in the same order as for the other classes in this
        ''' namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rethrows the stored failure, wrapped, on every access to Result.
                Me.RaiseExceptionIfNecessary
                ' Callers expecting a success flag must inspect the returned DataSet, since this
                ' property yields the DataSet itself.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassSearchCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array for this operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Creates the argument from the finished call's values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation before the cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' Example: a slot holding a DataSet with two tables returns that DataSet with both
                ' tables intact; nothing is filtered here.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; index zero carries the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly construction only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Check placed first so a failed call cannot return stale or missing data.
                Me.RaiseExceptionIfNecessary
                ' Null slot gives Nothing; a slot of the wrong type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassList1Completed event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassList1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this operation; only slot zero is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor shared in form with the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error and cancellation surface here as exceptions.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to DataSet and returns the same reference the array holds.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassList2Completed event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array; Result reads index zero as a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the given array after the base class records status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet in slot zero, or Nothing for a null slot.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassListWithLookupDataCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassListWithLookupDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; slot zero holds the DataSet returned for this operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly constructor; the array is kept as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The stored exception is rethrown on each read of Result, wrapped in a
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Any extra tables carried in the DataSet come back as they are; this property
                ' does no further work on them.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassSaveCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero of this save operation holds a DataSet, not a flag.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the argument; the array reference is kept, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation throws InvalidOperationException here, regardless of what the array
                ' holds.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet from slot zero; a wrong type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassCountryTaxGroupCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassCountryTaxGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this operation, read at index zero.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the shared four-argument shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure check precedes the read, as in every Result property here.
                Me.RaiseExceptionIfNecessary
                ' A null slot yields Nothing, so callers should test for Nothing before reading
                ' tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassDeleteCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassDeleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds the Boolean outcome of the delete.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores completion data for the delete call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' An exception here means the call failed; a returned False means it completed
                ' with a False answer.
                Me.RaiseExceptionIfNecessary
                ' A null slot converts to False; a non-convertible slot throws
                ' InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ProductClassDeletewithTransactionCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ProductClassDeletewithTransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Boolean outcome in slot zero for this delete operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; status values go to the base class first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before conversion on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Example: slot zero holding boxed False returns False. A slot holding Nothing
                ' also returns False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The CheckServiceCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CheckServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds the Boolean answer of the service check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly construction of the completion arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' When the call failed, reading Result throws here instead of returning False.
                Me.RaiseExceptionIfNecessary
                ' Converts slot zero to Boolean; a null slot reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The DealerCodeCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DealerCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero may hold any object type for this operation, since Result does no cast.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array contents are not checked or converted when stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' The failure check still applies even though no cast follows.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as it stands, so callers must test or convert the type
                ' themselves; Nothing passes through as Nothing.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ListChannelSaleProcessCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ListChannelSaleProcessCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; slot zero carries the DataSet for this list call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the argument from the finished call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet in slot zero, or Nothing for a null slot.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ListCompanyWorkflowLookupCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ListCompanyWorkflowLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array read as a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor of the shared shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure surfaces before any data is read.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to DataSet; a wrong type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The ChannelSaleProcessUpdateCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ChannelSaleProcessUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero of this update operation holds a DataSet, not a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after the base class records status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rethrows the stored failure, wrapped, on each access.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet reference held in slot zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The CampaignSaveCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CampaignSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this save operation; slot zero is a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly constructor; values are passed through as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancelled or failed calls throw here.
                Me.RaiseExceptionIfNecessary
                ' A null slot gives Nothing, not an empty DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The CampaignCodeListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CampaignCodeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array for this list call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the shared argument order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Check runs before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The BinBulkListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BinBulkListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; index zero holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the completion arguments from the call's outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet, or Nothing for a null slot.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The BinBulkListWithInstockQtyCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BinBulkListWithInstockQtyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array read as a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error check precedes the cast.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type throws InvalidCastException instead of returning Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The BinBulkListForDespatchCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BinBulkListForDespatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this list call; slot zero only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on failure or cancellation before reading.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The BinBulkUpdateCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BinBulkUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero of this update holds a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the shared shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Each read rechecks the stored failure.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet reference; a null slot gives Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SuspendedReasonListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SuspendedReasonListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; slot zero holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores completion values for this list call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for an errored or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to DataSet and returns it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The SuspendedReasonUpdateCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SuspendedReasonUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero of this update holds a DataSet result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array is stored after the base call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure surfaces before any data is read.
                Me.RaiseExceptionIfNecessary
                ' Null slot gives Nothing; a wrong type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The LeadMandatoryFieldListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class LeadMandatoryFieldListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array for this list call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet from slot zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The LeadMandatoryFieldListAllCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class LeadMandatoryFieldListAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; only index zero is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the argument from the finished call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Check precedes the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The GetCustomerMandatoryFieldsFromLeadCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetCustomerMandatoryFieldsFromLeadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds the DataSet returned by this call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the shared four arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failed or cancelled calls throw here.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The LeadMandatoryFieldUpdateCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class LeadMandatoryFieldUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero of this update holds a DataSet, not a flag.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the results array as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rethrows the stored failure on each access.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet reference in slot zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The RegionListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RegionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array for this list call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before reading on failure.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The RegionSaveCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RegionSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds the Boolean outcome of this save, unlike CurrencySave, which returns a
        ''' DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; status goes to the base class first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before conversion, so False here always comes from a completed call.
                Me.RaiseExceptionIfNecessary
                ' A null slot converts to False; a non-convertible value throws
                ' InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The CurrencyListCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CurrencyListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; slot zero holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the completion arguments for this list call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet, or Nothing for a null slot.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The CurrencySaveCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CurrencySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero of this save holds a DataSet rather than a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same-assembly constructor with the shared shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Check runs before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet; a wrong type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''The CurrencyRatelistCompleted event argument class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CurrencyRatelistCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results array for this list call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array reference is stored as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet in slot zero, or Nothing when the slot is null.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
