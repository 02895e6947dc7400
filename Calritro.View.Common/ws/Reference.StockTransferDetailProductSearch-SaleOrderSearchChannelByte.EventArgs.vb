' Carries the outcome of asynchronous web-service calls, with one event-argument class per
' operation. Each constructor passes the exception, cancelled flag and user state to
' AsyncCompletedEventArgs and keeps the raw results array as it was given. Code that receives one
' of these objects reads Result. Result first calls RaiseExceptionIfNecessary, so a failed or
' cancelled call throws instead of giving a value, and then converts slot zero of the array to
' DataSet, Integer, Boolean or Byte(). The classes share no state, and the only order that matters
' is that the constructor supplies the array before Result is read.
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StockTransferDetailProductSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference given to the constructor; the array is not copied, and only
        ''' index zero is ever read from it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly. The array may hold more than
        ''' one element, but Result ignores everything after index zero.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancellation flag and the user state that
            ' RaiseExceptionIfNecessary checks later, so all three must be passed through
            ' unchanged.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If Error is set, this throws a TargetInvocationException that wraps it; if
                ' Cancelled is True, it throws InvalidOperationException. Either way, Result never
                ' returns a value from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to DataSet. A Nothing element gives Nothing and an element of
                ' another type throws InvalidCastException. A Nothing array throws
                ' NullReferenceException and an empty one throws IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StockTransferDetailProductSearchForWelsaNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' StockTransferDetailProductSearchForWelsaNo has its own event type, so a handler written
        ''' for StockTransferDetailProductSearch cannot be attached to it. Slot zero holds a DataSet
        ''' here as well.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Uses the same argument order as the other constructors in this namespace: results first,
        ''' then exception, cancelled flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Because the base state is checked before indexing, a failed call surfaces its
                ' own error rather than an index or cast error from an incomplete results array.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet object held in slot zero. Every read of Result gives back
                ' the same instance, so changes made through one read are visible through the
                ' next.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StockTransferLocationUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike most result arrays in this namespace, slot zero here is converted to a value
        ''' type, so a missing element cannot come back as Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results reference is stored without any check; a Nothing array fails only later,
        ''' when Result indexes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Because this check runs first, a returned 0 always comes from a call that
                ' neither failed nor was cancelled. A 0 may still mean that slot zero held
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType from Object to Integer uses the Visual Basic
                ' conversion routines. Nothing gives 0, a boxed Long 7 gives 7 and the string "12"
                ' gives 12. A Double 2.5 rounds to even and gives 2, and a value above
                ' Integer.MaxValue throws OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExternalSupplierListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Whatever the constructor receives, including Nothing, is kept as it is, with no check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the base class sees the exception and cancelled flag; this class keeps no copy of
        ''' them, so Error and Cancelled come from the base alone.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result on a failed call throws, so check Error or Cancelled first when
                ' an exception is not wanted.
                Me.RaiseExceptionIfNecessary
                ' A DataSet element is returned directly; a Nothing element comes back as Nothing
                ' rather than as an empty DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveExternalSupplierCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares the single-slot layout of the other DataSet-returning classes here; only index
        ''' zero matters.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is assigned after the base constructor runs, so the base state is always in
        ''' place before this field is set.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The same exception surfaces on every read while Error is set, because the base
                ' state never changes after construction.
                Me.RaiseExceptionIfNecessary
                ' Any element that is not a DataSet, such as a string, throws InvalidCastException
                ' here rather than being converted.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanyListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The field is never reassigned after construction, so Result reads the same slot on every
        ''' call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The user state passed here comes back unchanged through the base class UserState
        ''' property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The state check comes before the array is touched, so a cancelled call with a
                ' Nothing array throws InvalidOperationException rather than
                ' NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' Slot zero becomes the result, and any further slots in the array are left
                ' unread.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results reference as received; it is the only state this class adds to its
        ''' base.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A Nothing exception together with a False cancelled flag is the only combination under
        ''' which Result returns instead of throwing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Calling this before the cast is what makes Error and Cancelled take precedence
                ' over the contents of the array.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared DataSet in slot zero; callers that need an independent copy
                ' have to make one themselves.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LicenseModuleListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the classes above: one element is expected at index zero.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assigning Me.results copies only the array reference, so later changes to elements of
        ''' that array are seen by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Both failure paths raise from inside the property getter, so wrap the read in
                ' Try when a handler must survive a failed call.
                Me.RaiseExceptionIfNecessary
                ' An element of the wrong type fails the cast here with InvalidCastException, and
                ' nothing is silently converted.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LicenseModuleSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The results array is kept as given, in the same way as by the list classes above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the three base values in the order that AsyncCompletedEventArgs expects:
        ''' exception, cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If Error is non-Nothing the call throws even when Cancelled is False, so an
                ' error alone is enough to block Result.
                Me.RaiseExceptionIfNecessary
                ' Yields the DataSet in slot zero, or Nothing when that slot is empty.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanySupplierListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index zero of this array is read by the class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no validation; an empty array is accepted and fails only when
        ''' Result reads index zero.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Prevents a partly filled array from a failed call from being read as a valid
                ' result.
                Me.RaiseExceptionIfNecessary
                ' For a one-element array holding a DataSet, this returns that DataSet as it is.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanySupplierAddressListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stored once at construction and read-only afterwards through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Sets up the base state first, then keeps the array for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result on a cancelled instance throws InvalidOperationException every
                ' time, not just on the first read.
                Me.RaiseExceptionIfNecessary
                ' A boxed DataSet in slot zero passes the cast; any other object type throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanyCustomerAddressListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results reference for Result; no other member reads it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because construction is Friend, code in other assemblies receives these objects but
        ''' cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' This check runs on each read, so the error state is consulted every time Result
                ' is accessed.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet, so a Nothing element gives Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanySupplierSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the array exactly as handed over, with no copy and no check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Mirrors the constructor of the other DataSet-returning classes; only the class name
        ''' differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Any failure recorded in the base class is rethrown here before the array is
                ' indexed.
                Me.RaiseExceptionIfNecessary
                ' The DataSet in slot zero is handed back by reference rather than cloned.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanyCustomerListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element of this array is ever used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing a non-Nothing exception makes every later read of Result throw, whatever the
        ''' array contains.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the cast below so that a faulted call never returns a DataSet.
                Me.RaiseExceptionIfNecessary
                ' An empty results array reaches this line only when the call neither failed nor
                ' was cancelled, and then throws IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanyCustomerSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array reference is held unchanged for the lifetime of the object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag passed here decides whether Result throws InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for errors first; a cancellation is reported only when no error is set.
                Me.RaiseExceptionIfNecessary
                ' Returns the element at index zero as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanySupplierTypesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single-slot results holder of the same shape as the other DataSet classes here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Results come first in the argument list, ahead of the three values meant for the base
        ''' class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Makes Result unusable after a failed call; read Error instead to see what went
                ' wrong.
                Me.RaiseExceptionIfNecessary
                ' Casting Nothing to DataSet gives Nothing rather than throwing, so callers should
                ' allow for a Nothing result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanySupplierTypesSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array that Result reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor has to run before the field is set, because Visual Basic requires
        ''' MyBase.New as the first statement.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' With neither an error nor a cancellation, this returns without effect and the
                ' cast proceeds.
                Me.RaiseExceptionIfNecessary
                ' Gives back the DataSet in slot zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores only the results reference; Error, Cancelled and UserState live in the base
        ''' class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the values that decide whether Result throws or returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A non-Nothing Error wins over any DataSet present in the array.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet at index zero without copying it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomer1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The same single-element contract as the class above, under a different name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the instance from the same four values as every other constructor here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Any failure stored at construction is rethrown here on each read.
                Me.RaiseExceptionIfNecessary
                ' A DataSet in slot zero comes back as it is; other element types throw
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index zero is the only slot this class reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked; a Nothing results array fails later at the index in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before indexing, so a Nothing array is only a problem on a successful,
                ' uncancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet reference held in slot zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerWithNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array whose first element is the DataSet result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the error, cancelled and user state values to the base class before storing the
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Stops faulted or cancelled calls from reaching the cast below.
                Me.RaiseExceptionIfNecessary
                ' Yields Nothing when slot zero is Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerWithNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array reference, kept without a copy.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor leaves the array unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rethrows the stored error wrapped in TargetInvocationException; the wrapped
                ' exception is its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerWithNote1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element zero of this array contributes to Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction sequence as the rest: base state first, then the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Neither Error nor Cancelled can change after construction, so the outcome of
                ' this check is the same on every read.
                Me.RaiseExceptionIfNecessary
                ' The same DataSet object is returned each time Result is read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerWithNotes1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reference to the results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The user state given here is exposed through UserState regardless of how the call ended.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading UserState does not throw; only Result does, through this check.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet at index zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single-slot holder of the same shape as the other classes that return a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after the base state is initialised.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Any stored error surfaces here rather than inside the cast.
                Me.RaiseExceptionIfNecessary
                ' A non-DataSet element throws InvalidCastException; Nothing passes through as
                ' Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForCustomerWithNotewithInvoiceDtlFlag1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the array reference for Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the same four values as every other constructor in this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Required before reading slot zero, so that failed calls throw rather than
                ' return.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet held in slot zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this class, slot zero is expected to hold a Byte array rather than a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference; the byte data inside it is not copied here or by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The error and cancellation checks apply to byte results in the same way as to
                ' DataSet results.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Byte array that sits in slot zero, so writing into the returned
                ' array changes what later reads of Result see. A Nothing element gives Nothing,
                ' not an empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a results array whose first element is a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the byte-returning class above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A faulted call throws here, so callers never see a partial byte payload.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to Byte(); an element of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class returns a DataSet, unlike the byte-returning classes on either side of it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for errors or cancellation before any data is returned.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet at index zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelReturnableOnlyWithNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot results holder.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Hands the error, cancelled flag and user state to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Keeps Result from returning data after a failure.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet, or Nothing if that slot is empty.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteWithNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero is expected to be a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference as received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Error is checked before Cancelled, so an errored call throws
                ' TargetInvocationException even if it was also marked cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the Byte array in slot zero by reference; its length is whatever that
                ' element already has.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteWithNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a one-element array containing a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument construction as the rest.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Rethrows a stored failure on every read of Result.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as Byte(), so a Nothing element gives Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for a byte-returning operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after the base constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A cancelled call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' The returned array is the element itself, so callers that change it should copy
                ' it first.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array whose first slot is read as Byte().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does nothing beyond storing these four values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Must run before the cast so that failures are reported as exceptions rather than
                ' as a Nothing array.
                Me.RaiseExceptionIfNecessary
                ' Casts slot zero to Byte(); a wrong element type throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelWithNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Returns a DataSet rather than bytes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Standard construction: base state, then results array.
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
                ' Returns the DataSet at index zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelWithNotesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot DataSet results holder.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is kept as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rechecks the base state on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelWithNoteforAllTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the three base values and keeps the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A stored error is thrown here, wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Yields the DataSet in slot zero, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelWithNoteforAllTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-element results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the cast when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet held at index zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchForChannelReturnableOnlyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array whose first element is the DataSet result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without checking it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Blocks Result after a failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns slot zero as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertPrintDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero is read as Boolean here, so a missing element gives False rather than Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array for the Boolean conversion in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A False result therefore always comes from a completed call, although it may
                ' also mean slot zero held Nothing.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, this uses the Visual Basic Boolean conversion: Nothing
                ' gives False, a boxed nonzero number such as 3 gives True, 0 gives False, and the
                ' string "True" gives True. A string that is neither a Boolean word nor a number
                ' throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSearchChannelByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot zero holds the Byte array that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument construction as every other class in this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws for a stored error or cancellation before the bytes are returned.
                Me.RaiseExceptionIfNecessary
                ' Returns the Byte array from slot zero without copying it, or Nothing when that
                ' slot is Nothing.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
End Namespace
