' Defines the completion arguments for asynchronous web-service calls. Each type adds the raw
' array of returned values to the base error, cancellation flag and user state from
' AsyncCompletedEventArgs. Only code in this assembly can build one, through the Friend
' constructor, passing the reply array with the exception and cancelled flag. A handler then reads
' the typed Result property. Every Result getter, and the extra biteArray getter on the
' template-document type, first calls RaiseExceptionIfNecessary, so a failed or cancelled call
' throws instead of yielding a value. Only after that check is an array element cast to the
' declared type.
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
    
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveMailMergeDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by the call in the order the constructor received them; Result
        ''' reads index 0. The reference is kept as passed, so later changes its creator makes to
        ''' the array show through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly can create the arguments. Pass Nothing for exception on
        ''' success and True for cancelled only for a cancelled call, because both drive the check
        ''' in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first and stores exception, cancelled and userState, which
            ' RaiseExceptionIfNecessary consults and handlers read through Error, Cancelled and
            ' UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws before any cast. A failed call raises TargetInvocationException wrapping
                ' Error, and a cancelled call raises InvalidOperationException, so a failed call
                ' never yields a default number.
                Me.RaiseExceptionIfNecessary
                ' Object-to-Integer goes through the Visual Basic runtime conversion: a boxed 7
                ' gives 7, a string "42" gives 42, and Nothing gives 0, so a 0 can mean either a
                ' real zero or no value.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveMailMergeFeildsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other argument types here: element 0 carries the Integer reply read
        ''' by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Reading Result on a cancelled call raises InvalidOperationException. Handlers
                ' that must not throw should check Cancelled and Error before touching Result.
                Me.RaiseExceptionIfNecessary
                ' With results = {3} this returns 3, and with {Nothing} it returns 0. An empty
                ' array throws IndexOutOfRangeException here, after the error check has already
                ' passed.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTemplateDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Expected to carry two elements, a DataSet at index 0 and a byte array at index 1. A
        ''' one-element array still serves Result but makes biteArray throw.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying, so the DataSet and byte array handed out later are the very
            ' objects placed in the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A reference cast, not a value conversion: Nothing stays Nothing and an element
                ' of another type raises InvalidCastException. Handlers should test the returned
                ' DataSet for Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property biteArray() As Byte()
            Get
                ' The error and cancellation check is repeated here because biteArray can be read
                ' without reading Result first.
                Me.RaiseExceptionIfNecessary
                ' With results = {ds, bytes} this returns bytes, and with a one-element array it
                ' throws IndexOutOfRangeException. The stored array itself is returned, so writing
                ' into it changes what later reads see.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTemplateFieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is read; any further elements in the array are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Performs the same failure and cancellation check as every getter in this file,
                ' so no DataSet is handed out for a failed call.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet instance on every read rather than a fresh one, so
                ' changes one handler makes to its tables are seen by any other code reading
                ' Result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteTemplateFieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing the exception to the base is what lets Result throw instead of returning a
            ' value when the call failed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Integer reply: Nothing in element 0 becomes 0 rather than an error, so a 0 alone
                ' does not prove the service sent a value.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState reaches handlers unchanged through UserState, which lets them tell apart
        ''' completions of several calls running at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion: a boxed Integer passes through as is, and a numeric string
                ' is parsed. A non-numeric string throws InvalidCastException after the error
                ' check has passed.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UpdateMailMergeDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Integer reply; the array is kept by reference, not copied.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' The check reads only state fixed at construction, so each repeated read of
                ' Result on a failed call throws again.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {1} gives 1, and results = {Nothing} gives 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchMailMergeDocumentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is used, as a DataSet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation takes precedence over casting: a cancelled call throws here even if
                ' the array holds a DataSet.
                Me.RaiseExceptionIfNecessary
                ' May return Nothing when element 0 is Nothing; no exception is raised for that
                ' case, so callers must test it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SearchMailMergeDocumentsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array after the base constructor has recorded the error, cancellation
        ''' and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException with the original exception as InnerException
                ' when the call failed; inspect InnerException for the cause.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0; an element that is not a DataSet raises
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckTemplateNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean reply of the call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Without this check a failed call could read as False, which a caller might take
                ' for a valid answer.
                Me.RaiseExceptionIfNecessary
                ' Object-to-Boolean via the runtime: True stays True, Nothing gives False, a
                ' string "True" gives True, and a string that is neither Boolean nor numeric
                ' throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MailMergeTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Created only within this assembly; handlers receive the instance and read its
        ''' properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for failed or cancelled calls before reading the array.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as a DataSet, or Nothing if that element is Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MailMergeFieldListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values; only index 0 is exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The base check runs on every read, not once, so it costs little but always
                ' applies.
                Me.RaiseExceptionIfNecessary
                ' The DataSet is the stored instance, shared by all readers of this argument
                ' object.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveMailMergeTemplateFieldConfigurationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the Integer reply of this save call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed save throws here rather than reporting 0.
                Me.RaiseExceptionIfNecessary
                ' Nothing becomes 0 and a boxed Integer passes through, so results = {12} gives
                ' 12.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMailMergeTemplateFieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element is read, as a DataSet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same failure and cancellation guard as the other getters.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when element 0 is Nothing, and raises InvalidCastException for
                ' any other non-DataSet element.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteMailMergeTemplateFieldsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the Integer reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The results array may be Nothing only if Result is never read; reading it then throws
        ''' NullReferenceException after the error check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' results = {0} and results = {Nothing} both yield 0 and cannot be told apart
                ' through Result.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteMailMergeTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array by reference.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws for a failed or cancelled call before any array access.
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion to Integer; Nothing becomes 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MailMergeTemplateSearchForChannelCustomerTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet or Nothing; the instance is not copied.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerCommunocationHistoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 of this array is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; a non-DataSet element raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LeadCommunicationHistoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failed calls surface as TargetInvocationException wrapping Error.
                Me.RaiseExceptionIfNecessary
                ' May be Nothing; handlers should test before using its tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CallViewUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds a Boolean reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Keeps a failed call from reading as False.
                Me.RaiseExceptionIfNecessary
                ' Nothing converts to False, so an absent reply reads the same as a negative one.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CallViewListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as every getter in this file.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared stored DataSet instance, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CommunicationHistoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element is exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0 to DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CommunicationHistoryForLeadScreenListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when element 0 is Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AudioContentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the cast when the call did not succeed.
                Me.RaiseExceptionIfNecessary
                ' A non-DataSet element raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveCommunicationHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Integer reply of this save.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed save throws here rather than returning 0.
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion: results = {8} gives 8, and results = {Nothing} gives 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductImportListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read as in the other types.
                Me.RaiseExceptionIfNecessary
                ' Shared DataSet instance, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductImportSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean reply of this save.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Without this check a failed save could read as False.
                Me.RaiseExceptionIfNecessary
                ' Nothing gives False, and a boxed True gives True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SelectProductImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet; the instance is not copied.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProofCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as the other getters.
                Me.RaiseExceptionIfNecessary
                ' May return Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProofCategorySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike the Integer-returning save types above, this save's reply is a DataSet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled save before the cast.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; Nothing stays Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProofCategoryListAndProofFieldValuesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is exposed, as a single DataSet.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Any tables inside travel in this one DataSet instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaleSourceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before any array access when the call failed.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaleSourceSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This save also replies with a DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed save throws here instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Reference cast; a non-DataSet element raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LeadSourceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard as in the other types.
                Me.RaiseExceptionIfNecessary
                ' May be Nothing; test before use.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LeadSourceSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This save replies with a DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled save.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared stored instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CampaignCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as every getter here.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CampaignCategorySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This save replies with a DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed save throws TargetInvocationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if element 0 is Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CampaignGroupListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' The returned DataSet is the stored instance, shared by every reader.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CampaignGroupSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This save replies with a DataSet at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' A non-DataSet element raises InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CampaignListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the DataSet reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' May return Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     DebuggerStepThroughAttribute(),  _
     ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SaveCampaignForPreviousCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds this save's DataSet reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as for every type here; the base records the error and cancellation
        ''' state before the array is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed or cancelled call throws here, so no partial reply is handed out.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of element 0; Nothing stays Nothing, and another type raises
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
End Namespace
