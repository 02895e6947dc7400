' Carries the outcome of asynchronous wsUtilityAPI web service calls to completion handlers as
' typed results. Each class inherits AsyncCompletedEventArgs and receives the raw results array
' from its Friend constructor when an operation finishes. Its Result property first checks for a
' failure or cancellation, then casts the first array element to that operation's output type.
' Several classes share an output type, such as the two profile quick-link classes, but each is a
' separate type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsUtilityAPI
    
    ''' <summary>
    ''' DebuggerStepThroughAttribute makes the debugger step over these members rather than into
    ''' them, so breakpoints inside Result are not hit during step-through.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProfileQuickLinkListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values in order; only element 0 is ever read, so any further
        ''' elements are kept but unused.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so handlers can only receive these objects,
        ''' never build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores exception as Error and cancelled as Cancelled, which
            ' RaiseExceptionIfNecessary later consults.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept as passed, so later changes to that array by its owner
            ' would be visible through Result.
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProfileQuickLinks
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping Error if it failed, so handlers should test
                ' e.Error and e.Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' An element of Nothing yields Nothing, a wrongly typed element raises
                ' InvalidCastException, and an empty array raises IndexOutOfRangeException.
                Return CType(Me.results(0),BusinessObjectOutOfProfileQuickLinks)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProfileQuickLinkDataListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout as the quick-link list arguments; element 0 carries the output.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProfileQuickLinks
            Get
                ' Checking before the cast means a failed call surfaces its error here instead of
                ' returning a stale or empty value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProfileQuickLinks)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProfileUserListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw values for the profile user request, held until Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProfileUser
            Get
                ' Reading Result after cancellation throws, so a handler that only logs
                ' cancellations must not touch this property.
                Me.RaiseExceptionIfNecessary
                ' The element is cast to BusinessObjectOutOfProfileUser, not the list types used
                ' above.
                Return CType(Me.results(0),BusinessObjectOutOfProfileUser)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProfileSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Error, Cancelled and UserState come from the base class; userState lets a handler match
        ''' this completion to the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProfile
            Get
                ' Each read repeats the check, so Result is safe to read only when the call
                ' succeeded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProfile)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProfileSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Save completions are built the same way as searches, with the same output type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProfile
            Get
                Me.RaiseExceptionIfNecessary
                ' Save and search both yield BusinessObjectOutOfProfile, so shared handling code
                ' can take either result.
                Return CType(Me.results(0),BusinessObjectOutOfProfile)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FileTypeSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Holds the file type selection outcome; no validation happens until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportFileType
            Get
                Me.RaiseExceptionIfNecessary
                ' Selection and save of export file types share BusinessObjectOutOfExportFileType.
                Return CType(Me.results(0),BusinessObjectOutOfExportFileType)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveExportFileTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportFileType
            Get
                ' On success this returns element 0 unchanged; on error the property throws and
                ' returns nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportFileType)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportFileColumnListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The column list completion follows the same constructor contract as the other classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportFileColumn
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets BusinessObjectOutOfExportFileColumn, so a column list result
                ' cannot be read as a file type.
                Return CType(Me.results(0),BusinessObjectOutOfExportFileColumn)
            End Get
        End Property
    End Class
    
    '<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ApplicationListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The application list completion receives its results array here, after the operation
        ''' ends.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfApplication
            Get
                ' As with every class here, cancellation or error is raised before the array is
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the application list output from element 0 as
                ' BusinessObjectOutOfApplication.
                Return CType(Me.results(0),BusinessObjectOutOfApplication)
            End Get
        End Property
    End Class
    
End Namespace
