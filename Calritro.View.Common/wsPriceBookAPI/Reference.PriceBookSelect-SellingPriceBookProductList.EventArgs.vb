' Holds the outcome of asynchronous price-book web service calls, with one event-argument class
' per operation. Each class pairs the base completion state (error, cancelled flag and the
' caller's user state) with a raw array of returned objects. Code in this assembly builds each
' instance from that array and the completion state. A handler later reads Result, which first
' checks the completion state and then casts the first array element to the operation's declared
' return type. The classes share no state, and Result is only usable once the operation has
' finished without an error and without being cancelled.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsPriceBookAPI
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the untyped return values exactly as given to the constructor. Only element 0 is
        ''' ever read, so any further elements are ignored here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, only this assembly can create an instance; outside
        ''' code can only receive one through an event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, cancel flag and user state that
            ' RaiseExceptionIfNecessary checks later. Passing Nothing for the exception and False
            ' for cancelled marks the call as successful.
            MyBase.New(exception, cancelled, userState)
            ' Stores a reference to the array, not a copy, so any later change to that array by
            ' its creator shows through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBook
            Get
                ' Throws before results is touched if the call failed or was cancelled. A non-null
                ' Error comes out wrapped in a TargetInvocationException, and Cancelled = True
                ' raises an InvalidOperationException. Without this check, a handler could read a
                ' missing or partial result as if it were valid.
                Me.RaiseExceptionIfNecessary
                ' Option Strict makes this a checked cast at run time. A Nothing element returns
                ' Nothing, and an element of another type throws InvalidCastException. A Nothing
                ' or empty array throws before the cast is reached. Each read repeats the check
                ' and the cast, because nothing is cached.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBook)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookCommissionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same single-slot layout as the other classes; this commission result type is
        ''' shared by several operations in this file.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the completion state to the base class unchanged.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCommission
            Get
                ' A failed list call throws its stored error here instead of returning Nothing. A
                ' handler that wants to avoid exceptions should test Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' Its result type matches the save operations that follow, so one handler routine
                ' can read any of them in the same way.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookCommissionSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Every class here has a constructor of exactly this shape, so the classes differ only in
        ''' the type Result casts to.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' For a save, Result gives whatever the call returned in element 0, cast to the
                ' commission type.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookCommissionSaveWithCompressionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Completion state goes to the base class exactly as for the uncompressed save.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing here decompresses anything. The element is cast as it stands, so it must
                ' already be the commission type when it reaches this array.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookHistoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array passes through as is; it is not checked for length or content until Result
            ' is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookActivity
            Get
                Me.RaiseExceptionIfNecessary
                ' History results use their own activity type, so a handler for the commission
                ' operations cannot read this Result through the same cast.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookActivity)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookProductListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' Product lists also cast to the commission type. If the array holds any other
                ' type, every read of Result throws InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookHandsetTariffCombinationListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the raw array for the later typed read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' Like the product list above, this combination list casts to the commission type.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookHandsetTariffListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookHandsetTariff
            Get
                Me.RaiseExceptionIfNecessary
                ' This plain tariff list casts to its own handset-tariff type, unlike the
                ' combination list above it.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookHandsetTariff)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PriceBookCommissionDefaultValueCalculateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Construction does no work beyond passing the state through and keeping the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfBoolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is a wrapper object, not a Boolean. A Result that is not Nothing only
                ' shows the call completed; the Boolean inside it must be read separately.
                Return CType(Me.results(0),BusinessObjectOutOfBoolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CopyPriceBookCommissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfBoolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Same wrapped-Boolean result as the default-value calculation, and read the same
                ' way.
                Return CType(Me.results(0),BusinessObjectOutOfBoolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CopyPriceBookExistingCommissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfInt32
            Get
                Me.RaiseExceptionIfNecessary
                ' The integer arrives inside a wrapper object. Reading Result gives the wrapper,
                ' and a Nothing element gives Nothing rather than zero.
                Return CType(Me.results(0),BusinessObjectOutOfInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ApplicationPriceBookCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfApplicationPriceBookCategory
            Get
                Me.RaiseExceptionIfNecessary
                ' The category list and the category save share this result type, so they can be
                ' handled alike.
                Return CType(Me.results(0),BusinessObjectOutOfApplicationPriceBookCategory)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ApplicationPriceBookCategorySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfApplicationPriceBookCategory
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled save throws InvalidOperationException here, even if the array holds
                ' a value.
                Return CType(Me.results(0),BusinessObjectOutOfApplicationPriceBookCategory)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SellingPriceBookProductSaveWithCompressionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Like every other class here, it relies on the array having at least one element by
            ' the time Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSellingPriceBookStructure
            Get
                Me.RaiseExceptionIfNecessary
                ' The compressed save and the plain list below both cast to the same selling price
                ' book structure type.
                Return CType(Me.results(0),BusinessObjectOutOfSellingPriceBookStructure)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SellingPriceBookProductListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSellingPriceBookStructure
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the last class in the file, and its Result follows the same rule: it
                ' checks the completion state first, then casts element 0.
                Return CType(Me.results(0),BusinessObjectOutOfSellingPriceBookStructure)
            End Get
        End Property
    End Class
    
End Namespace
