' Carries the outcome of asynchronous web-service calls back to the code that started them, with
' one event-argument type per operation. Each type keeps the raw object array returned by the
' call, and its AsyncCompletedEventArgs base keeps the error, the cancellation flag and the
' caller's state. Reading Result first lets the base rethrow a recorded failure or cancellation.
' Only after that does it unpack the first array element into the operation's return type: a
' DataSet for most types, a Boolean for a few save and delete operations, and a plain Object for
' one. Every constructor is Friend, so instances can only be built inside this assembly.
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
    Partial Public Class CurrencyRatelist1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by the service call. Only index 0 is ever read, so after a
        ''' successful call the array must have at least one element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Runs once the call has finished. results may be Nothing when exception is set or
        ''' cancelled is True, because Result throws before indexing the array in those cases.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps exception, cancelled and userState and exposes them as Error,
            ' Cancelled and UserState, which a handler can inspect without triggering the throw in
            ' Result.
            MyBase.New(exception, cancelled, userState)
            ' Arrays are reference types, so this stores the caller's array itself; any later
            ' change to that array's first slot shows through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If the call failed, this throws a TargetInvocationException wrapping Error. If
                ' the call was cancelled, it throws an InvalidOperationException. Nothing is read
                ' from the array until this check passes.
                Me.RaiseExceptionIfNecessary
                ' From Object to DataSet, CType is a reference cast. A Nothing element gives
                ' Nothing, and an element of any other type raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyRatelist2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same single-slot layout as the other result holders, with the service's return
        ''' value at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handlers should test Error and Cancelled on these arguments first, because Result throws
        ''' in both cases instead of returning a default.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The order matters. Checking before indexing means a failed call whose array is
                ' Nothing or empty reports its real error, not a NullReferenceException or
                ' IndexOutOfRangeException.
                Me.RaiseExceptionIfNecessary
                ' The cast is repeated on every read and nothing is cached. Because the slot never
                ' changes here, two reads return the same DataSet instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyRateSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The only state this class adds to its base. It is set once in the constructor and never
        ''' reassigned.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments are passed on in order: results is kept locally, and the rest go to
        ''' the base constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Every read of Result goes through this check, so even a handler that ignores
                ' Error cannot silently get data from a failed save.
                Me.RaiseExceptionIfNecessary
                ' If the service answered with an empty result, the element may be Nothing, and
                ' the caller then receives Nothing rather than an empty DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExchangeCurrencyRateSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read-only after construction, since no member reassigns it. Index 0 carries the DataSet
        ''' for this operation.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' With the Friend constructor, only code in this assembly can create these arguments,
        ''' normally at the point where the asynchronous call completes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call makes this throw InvalidOperationException even when results
                ' happens to hold data.
                Me.RaiseExceptionIfNecessary
                ' Converts the first element to DataSet. Extra elements, if any, are ignored.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyLookUpListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The list result for this lookup is expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception and cancellation are not checked here. Construction always succeeds, and the
        ''' check is postponed until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The base check throws TargetInvocationException with the original fault as
                ' InnerException, so handlers that catch it should look at InnerException for the
                ' service error.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type shows up here as InvalidCastException, after the error and
                ' cancellation checks have already passed.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyRateHistoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The returned history DataSet is held as element 0 of this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState goes to the base unchanged. A caller can use it to match this completion to
        ''' the request that started it when several history queries run at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on failure or cancellation before the cast runs.
                Me.RaiseExceptionIfNecessary
                ' Returns whatever DataSet object the array holds. Changes made by the handler
                ' affect that same object.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompanyDepartmentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The department list DataSet arrives at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the array exactly as given. A Nothing array is accepted and only causes trouble if
        ''' Result is read after a successful call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read: on error or cancellation no DataSet is returned and the array
                ' is not touched.
                Me.RaiseExceptionIfNecessary
                ' The element is cast to DataSet, with Nothing passed through unchanged.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListProductCategoryPriceRuleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The price-rule list DataSet is read from index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to the base, which stores them for Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result on a failed call throws. Code that only wants to log the failure
                ' should read Error instead.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to DataSet. Any other element type raises
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompanyDepartmentFunctionsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The function list DataSet sits in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Saves results by reference after the base constructor has run.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The error and cancellation state are checked before the array is read.
                Me.RaiseExceptionIfNecessary
                ' The result is a reference cast to DataSet. Nothing stays Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PrepayConnectionHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The connection-history DataSet is expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments describe one finished call and never change afterward, since no member
        ''' writes to them again.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rethrows the failure wrapped in TargetInvocationException, or throws
                ' InvalidOperationException on cancellation.
                Me.RaiseExceptionIfNecessary
                ' Hands back the first element as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PrepayConnectionHistoryDeleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike most holders in this namespace, element 0 here carries a Boolean, boxed as
        ''' Object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored the same way as the DataSet holders. Only the conversion in Result differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure and cancellation throw here instead of being reported as False, so a
                ' False that reaches the caller comes from the returned value.
                Me.RaiseExceptionIfNecessary
                ' This is the runtime Boolean conversion, not a reference cast. Nothing gives
                ' False, 0 gives False, any other number gives True, the string "True" gives True,
                ' and a string such as "yes" raises InvalidCastException. A Nothing element
                ' therefore looks the same as a genuine False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GroupCompanyDepartmentFunctionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The group function list DataSet is held in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Creates the arguments without validating results. Its length is only relied on when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for errors and cancellation before any indexing happens.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DealerReturnSearchForOpenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The search result DataSet for open returns arrives at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base state is set first, then the array, so the object is fully formed before a handler
        ''' sees it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Keeps a failed search from looking like an empty result: the failure is thrown
                ' here instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet, or Nothing if the element is Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DepartmentList1CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the department list DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results, exception, cancelled and userState arrive together for this one completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Read-time guard on Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0. A mismatched type raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DepartmentList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet for this list call is read from index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards three arguments to the base and keeps only the array itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Must run before the cast so that a cancelled call raises
                ' InvalidOperationException, not an error from the array.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DepartmentSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Search results are expected in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, handlers in other assemblies receive these arguments
        ''' but cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for failed or cancelled searches.
                Me.RaiseExceptionIfNecessary
                ' Casts the first element to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DepartmentSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' After a save, element 0 holds the DataSet returned by the service.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the completion data without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed save is reported here as TargetInvocationException, whose
                ' InnerException holds the fault.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet from slot 0, or Nothing if that slot is empty.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CountryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The country list DataSet sits at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the arguments for one completed country list call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error and cancellation are checked before reading.
                Me.RaiseExceptionIfNecessary
                ' A reference cast of element 0 to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class OperationalCountryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The operational country list DataSet is held as element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base fields come first, then the local array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws instead of returning partial data when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CountrySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet returned by the country save is stored in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts a Nothing results array for failed calls, since Result never reaches it in that
        ''' case.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Surfaces the save failure when Result is read.
                Me.RaiseExceptionIfNecessary
                ' Casts the stored element to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SelectedCountryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The selected country data comes back at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the completion data for a single call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for an error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to DataSet. Nothing passes through as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CountryListForNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet for a country list filtered by name arrives at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Records the array and passes the remaining arguments to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read against failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LoadDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The loaded DataSet is the first and only element read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the completion data for this load call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before indexing, so an empty array left by a failed load is never
                ' reached.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet. A wrong type raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListNotificationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The notification list DataSet is held in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor: only this assembly creates these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error and cancellation are checked on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VATRuleWithRateListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet of VAT rules with rates arrives at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference alongside the base state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Casts the first element to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VATRuleListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The VAT rule list DataSet sits in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the arguments for one completed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on failure before the array is read.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet, with Nothing kept as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveVATRuleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the save result with no fixed type, because Result below does no
        ''' conversion.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored like the other holders. Only the type of Result differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Object
            Get
                ' The same guard applies: a failure or cancellation throws instead of returning
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' Returns the element exactly as stored, without converting it, so callers must
                ' convert it themselves. In a file with Option Strict Off, a late-bound use
                ' compiles, and a type mismatch then only appears at run time.
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VATRuleProductTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The product type list DataSet is held at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checks the error and cancellation state first.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TaxGroupListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The tax group list DataSet arrives in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Records the completion of one call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException or InvalidOperationException as appropriate.
                Me.RaiseExceptionIfNecessary
                ' Casts the element to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TaxGroupListForDealerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The dealer's tax group list DataSet is read from index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards against reading results from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TaxGroupSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet returned by the tax group save sits in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The save's completion data arrives through this constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed save throws here, with the fault as InnerException.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to DataSet. Nothing stays Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TaxGroupListByProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The tax groups for a product are held as element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array together with the base state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for an error or cancellation before reading.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListTaxGroupTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The tax group type list DataSet is at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructs the arguments for one completed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The check runs on every access.
                Me.RaiseExceptionIfNecessary
                ' Casts the first element to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageTranslationSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The translation search DataSet arrives in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the search outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws instead of returning data when the search failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Element 0 cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DealerLanguageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The dealer language list DataSet is held at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, called once per completed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error and cancellation are checked before the read.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet from element 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageTranslationSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the save outcome as a boxed Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored without conversion. The Boolean conversion happens only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Failures throw here, so they do not reach the caller as False.
                Me.RaiseExceptionIfNecessary
                ' Uses the runtime Boolean conversion: a Nothing element gives False, numbers give
                ' False only for 0, and "True" or "False" strings are parsed.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageResourceFileSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The resource file save outcome is stored in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Creates the completion arguments for this save.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Rethrows a failure or reports cancellation before conversion.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Boolean. An unparsable string such as "yes" raises
                ' InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The language list DataSet arrives at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array and forwards the rest to the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read.
                Me.RaiseExceptionIfNecessary
                ' A reference cast to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageListWithoutFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet for languages without file data is held in element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Records the completion for this call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for an error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ALLLanguageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The DataSet listing all languages sits at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the call's results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checks the base state before reading.
                Me.RaiseExceptionIfNecessary
                ' Casts the first element to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the language save outcome as a boxed Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the arguments for one completed language save.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed or cancelled save throws here instead of yielding False.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion of element 0: Nothing gives False, so an absent value looks
                ' the same as an explicit False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TrackableFormatListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The trackable format list DataSet is held as element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor that stores this call's results and base state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before reading when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to DataSet. Nothing passes through, and any other type
                ' raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
