' Carries the outcome of three asynchronous web service calls to their completion handlers, with
' one event-args class per call. Each constructor passes the error, cancellation flag and caller
' state to the AsyncCompletedEventArgs base and keeps the raw results array by reference. Reading
' Result first lets the base throw if the call failed or was cancelled, and only then casts the
' first array element to that call's typed business object.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsNetworkIntegration
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class FetchSharerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values; Result reads only element 0, so an empty array raises an index error
        ''' and Nothing raises a null reference error.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base must receive exception and cancelled so that RaiseExceptionIfNecessary can
            ' act on them when Result is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSharerInfo
            Get
                ' Throws TargetInvocationException wrapping Error when one is set, otherwise
                ' InvalidOperationException when Cancelled is true, so a failed call yields no
                ' result.
                Me.RaiseExceptionIfNecessary
                ' CType throws InvalidCastException if element 0 is another type; a Nothing
                ' element comes back as Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfSharerInfo)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class FetchCTNUsageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Laid out like the array in FetchSharerInfoCompletedEventArgs; only element 0 is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCTNUsage
            Get
                ' Same error-then-cancel check as the other Result getters.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfCTNUsage)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Class FetchAvailableSOCsForUpgradeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfAvailableSOCs
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast rules match the other classes: wrong type throws, Nothing passes through.
                Return CType(Me.results(0),BusinessObjectOutOfAvailableSOCs)
            End Get
        End Property
    End Class
    
End Namespace
