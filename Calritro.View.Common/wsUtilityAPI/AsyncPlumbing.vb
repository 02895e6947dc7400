' Generated from the UtilityService pieces beside it: the completion delegates and EventArgs that
' the pieces use and none of them declares. Regenerate rather than edit.
Option Strict Off
Option Explicit On

Namespace wsUtilityAPI
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CurrencyListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values from the finished call; only element 0 of the array is ever read, by
        ''' Result below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create one; the base class keeps exception,
        ''' cancelled and userState and exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored unchecked, so a null or empty array fails only later,
            ' when Result indexes element 0.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this on a failed or cancelled call throws instead of returning, so a handler
        ''' should check e.Error and e.Cancelled before touching it.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfCurrency
            Get
                ' Throws TargetInvocationException wrapping Error when Error is set, or else
                ' InvalidOperationException when Cancelled is True; with neither, control falls
                ' through to the cast.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing element into Nothing, and it throws InvalidCastException
                ' when element 0 holds some other type.
                Return CType(Me.results(0),BusinessObjectOutOfCurrency)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DealerContactDataSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array handed over at construction; the class never changes it
        ''' afterwards.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor runs first with the three status values, and then the array is
        ''' stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Every read repeats the failure check and the cast, and nothing is cached between reads.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfDealerContactReferenceData
            Get
                ' Example: if Error holds a timeout exception, this throws
                ' TargetInvocationException with that timeout as its InnerException, and the
                ' return below is skipped.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is the only slot consulted, and any further elements in the array are
                ' ignored.
                Return CType(Me.results(0),BusinessObjectOutOfDealerContactReferenceData)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DealerReferenceDataSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same order as the other constructors here: status values go to the base first, then the
        ''' array is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same type as ReferenceDataSelectCompletedEventArgs.Result further down, so
        ''' one routine can process both replies once the failure check has passed.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfReferenceData
            Get
                ' A cancelled call with no Error set produces InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfReferenceData)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the channel listing; only its first element matters.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed view of the channel reply, guarded by the base class failure check.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfChannel
            Get
                ' Error takes precedence over Cancelled: when both are set, the wrapped Error is
                ' what gets thrown.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to the channel wrapper, and a different runtime type throws
                ' InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfChannel)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetChannelConfigControlsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the channel config controls call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Unlike most Result properties here, this one returns ScreenFunctionDetail rather than a
        ''' BusinessObjectOutOf type, and GetScreenConfigControlsCompletedEventArgs returns the same
        ''' type.
        ''' </summary>
        Public ReadOnly Property Result() As ScreenFunctionDetail
            Get
                ' The failure check comes before the cast, as it does in every Result in this
                ' file.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a ScreenFunctionDetail or Nothing, or the cast throws.
                Return CType(Me.results(0),ScreenFunctionDetail)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetControlsForFunctionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array, built once by the constructor and read only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because of the Friend modifier, this can be created only from within this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The group, screens and save variants below share this result type, so the argument
        ''' class, not the value type, tells which call finished.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreenFunctionGroupControl
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts the first reply element to the screen function group control wrapper.
                Return CType(Me.results(0),BusinessObjectOutOfScreenFunctionGroupControl)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetControlsForGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the group control lookup.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the status values through MyBase.New before keeping the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same getter as in GetControlsForFunctionsCompletedEventArgs; only the owning class
        ''' differs.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreenFunctionGroupControl
            Get
                ' No value is returned at all when the call ended in error or cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfScreenFunctionGroupControl)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetControlsForScreensCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the screen control lookup.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Third class in this file whose result type is the group control wrapper.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreenFunctionGroupControl
            Get
                ' Throws before the cast, so a failed call never shows up as a cast error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfScreenFunctionGroupControl)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFunctionsForChannelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the channel function lookup.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns BusinessObjectOutOfScreenFunction, the same type as the channel-and-screen
        ''' variant that follows.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreenFunction
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: a one-element reply array holding Nothing makes this return Nothing
                ' without error.
                Return CType(Me.results(0),BusinessObjectOutOfScreenFunction)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetFunctionsForChannelScreenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Status values go to the base constructor, and then the array is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Shares its result type with GetFunctionsForChannelCompletedEventArgs above.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreenFunction
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfScreenFunction)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetScreenByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the screen lookup by name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed screen result; read it only when Error is Nothing and Cancelled is False.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreen
            Get
                ' Failure check; Error wins over Cancelled when both are present.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfScreen)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetScreenConfigControlsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the screen config controls call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same ScreenFunctionDetail type as the channel config controls result earlier in this
        ''' file.
        ''' </summary>
        Public ReadOnly Property Result() As ScreenFunctionDetail
            Get
                ' Throws here on error or cancellation, before the cast is tried.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ScreenFunctionDetail)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImportExportTemplatesListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the template listing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The list, save-list and select template replies all return this same wrapper type.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfImportExportTemplates
            Get
                ' Throws on a failed or cancelled template listing before any cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfImportExportTemplates)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImportExportTemplatesSaveListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the same parameter order as all the others: results, exception,
        ''' cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the templates wrapper even for a save reply, like the list and select variants
        ''' beside it.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfImportExportTemplates
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfImportExportTemplates)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImportExportTemplatesSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same type as the two template results above, so the event args class is what identifies
        ''' the operation.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfImportExportTemplates
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfImportExportTemplates)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImportFileSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the import file save.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed import file result, guarded by the base class failure check.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfImportFile
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfImportFile)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class LanguageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the language listing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfLanguage
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to the language wrapper; Nothing in element 0 stays Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfLanguage)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class NetworkIntegrationSetupListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed network integration setup result; it throws instead of returning when the call
        ''' failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfNetworkIntegrationSetup
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfNetworkIntegrationSetup)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProfileDetailListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Profile detail result; the profile listing below returns a different wrapper type.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfProfileDetail
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProfileDetail)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProfileListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the profile listing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProfile
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to BusinessObjectOutOfProfile; any other type in element 0 throws
                ' InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfProfile)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class QuicklinkListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the quick link listing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same wrapper type as the active-only listing and the save below.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfQuickLink
            Get
                ' The check comes before the cast, as in every Result here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfQuickLink)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class QuicklinkListOnlyActiveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same type as the full listing above, so only the args class tells the two
        ''' replies apart.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfQuickLink
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfQuickLink)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class QuickLinkSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the quick link save.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The save reply also returns the quick link wrapper, like the two listings above.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfQuickLink
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfQuickLink)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class QuicklinkTypeParameterListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the quick link type parameter listing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed quick link type parameter result.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfQuickLinkTypeParameter
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element 0; Nothing passes through unchanged.
                Return CType(Me.results(0),BusinessObjectOutOfQuickLinkTypeParameter)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReferenceDataSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the reference data select.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same type as the dealer reference data result near the top of this file.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfReferenceData
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfReferenceData)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ScreenFunctionGroupControlSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for the group control save.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Fourth result here with the group control wrapper type, after the three GetControlsFor
        ''' results.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfScreenFunctionGroupControl
            Get
                ' A failed save shows up here as TargetInvocationException wrapping the exception
                ' that was passed to the constructor.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfScreenFunctionGroupControl)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for a finished application list call: a Sub that takes sender as Object
    ''' and an ApplicationListCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ApplicationListCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationListCompletedEventArgs)
    
    ''' <summary>
    ''' Pairs with CurrencyListCompletedEventArgs above, so a handler can read e.Result once e.Error
    ''' and e.Cancelled are clear.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub CurrencyListCompletedEventHandler(ByVal sender As Object, ByVal e As CurrencyListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for dealer contact data select; e.Result is the dealer contact reference data
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub DealerContactDataSelectCompletedEventHandler(ByVal sender As Object, ByVal e As DealerContactDataSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for dealer reference data select; e.Result has the same type as in the reference
    ''' data select handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub DealerReferenceDataSelectCompletedEventHandler(ByVal sender As Object, ByVal e As DealerReferenceDataSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for export file column list completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ExportFileColumnListCompletedEventHandler(ByVal sender As Object, ByVal e As ExportFileColumnListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for file type select completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub FileTypeSelectCompletedEventHandler(ByVal sender As Object, ByVal e As FileTypeSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for channel listing completion; e.Result throws if the call failed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetAllChannelCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllChannelCompletedEventArgs)
    
    ''' <summary>
    ''' Here e.Result is a ScreenFunctionDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetChannelConfigControlsCompletedEventHandler(ByVal sender As Object, ByVal e As GetChannelConfigControlsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the function-based control lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetControlsForFunctionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetControlsForFunctionsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the group-based control lookup, with the same result type as the function and
    ''' screen variants.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetControlsForGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetControlsForGroupCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the screen-based control lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetControlsForScreensCompletedEventHandler(ByVal sender As Object, ByVal e As GetControlsForScreensCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for channel function lookup completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetFunctionsForChannelCompletedEventHandler(ByVal sender As Object, ByVal e As GetFunctionsForChannelCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for channel-and-screen function lookup completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetFunctionsForChannelScreenCompletedEventHandler(ByVal sender As Object, ByVal e As GetFunctionsForChannelScreenCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the screen lookup by name; e.Result is the screen wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetScreenByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetScreenByNameCompletedEventArgs)
    
    ''' <summary>
    ''' Here e.Result is a ScreenFunctionDetail, as it is for the channel config controls handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub GetScreenConfigControlsCompletedEventHandler(ByVal sender As Object, ByVal e As GetScreenConfigControlsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for template listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ImportExportTemplatesListCompletedEventHandler(ByVal sender As Object, ByVal e As ImportExportTemplatesListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for template save-list completion; e.Result is still the templates wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ImportExportTemplatesSaveListCompletedEventHandler(ByVal sender As Object, ByVal e As ImportExportTemplatesSaveListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for template select completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ImportExportTemplatesSelectCompletedEventHandler(ByVal sender As Object, ByVal e As ImportExportTemplatesSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for import file save completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ImportFileSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ImportFileSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for language listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub LanguageListCompletedEventHandler(ByVal sender As Object, ByVal e As LanguageListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for network integration setup listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub NetworkIntegrationSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As NetworkIntegrationSetupListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for profile detail listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileDetailListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for profile listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileListCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for profile quick link data listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileQuickLinkDataListCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileQuickLinkDataListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for profile quick link listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileQuickLinkListCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileQuickLinkListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for profile save completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for profile search completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileSearchCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileSearchCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for profile user listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ProfileUserListCompletedEventHandler(ByVal sender As Object, ByVal e As ProfileUserListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the quick link listing; e.Result is the quick link wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub QuicklinkListCompletedEventHandler(ByVal sender As Object, ByVal e As QuicklinkListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the active-only quick link listing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub QuicklinkListOnlyActiveCompletedEventHandler(ByVal sender As Object, ByVal e As QuicklinkListOnlyActiveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for quick link save completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub QuickLinkSaveCompletedEventHandler(ByVal sender As Object, ByVal e As QuickLinkSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the quick link type parameter listing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub QuicklinkTypeParameterListCompletedEventHandler(ByVal sender As Object, ByVal e As QuicklinkTypeParameterListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for reference data select completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ReferenceDataSelectCompletedEventHandler(ByVal sender As Object, ByVal e As ReferenceDataSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for export file type save completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub SaveExportFileTypeCompletedEventHandler(ByVal sender As Object, ByVal e As SaveExportFileTypeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for screen function group control save; as in every delegate in this file, sender is
    ''' Object and nothing is returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0")>  _
    Public Delegate Sub ScreenFunctionGroupControlSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ScreenFunctionGroupControlSaveCompletedEventArgs)
End Namespace
