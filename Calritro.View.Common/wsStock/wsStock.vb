' Declares the XML-serializable shapes of a stock web service's replies and the event-argument
' types that deliver asynchronous call results. Two envelope classes carry an error flag, a status
' text, an error code and an array of records: one holds ProductDepartment records and the other
' holds ProductCategory records. ProductCategory is the one record type shown here, and its fields
' are mostly nullable so that absent values can travel as nil elements. Each completion event-args
' class keeps the raw results array from an asynchronous call. Its Result property checks for a
' failure or a cancellation before casting the first element to the expected return type.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsStock
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BusinessObjectOutOfProductDepartment
        
        ''' <summary>
        ''' Defaults to False on a new instance and stays False until something sets IsError, so a
        ''' reply that leaves the flag unset is not an error.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' Holds a free-form status message. XmlSerializer leaves the element out when this is
        ''' Nothing, because the property carries no IsNullable setting.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Stays Nothing until BusinessObjectList is set. Callers must check for Nothing as well as
        ''' for an empty array before reading any elements.
        ''' </summary>
        Private businessObjectListField() As ProductDepartment
        
        ''' <summary>
        ''' Starts at 0 on a new instance. The code sets no rule linking it to IsError, so both
        ''' values have to be read together.
        ''' </summary>
        Private errorCodeField As Integer
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As ProductDepartment()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                ' Keeps the reference it is given rather than a copy, so later changes to the
                ' caller's array also show up here.
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductCategory
        
        ''' <summary>
        ''' Every Nullable field below has no value on a new instance, and XmlSerializer writes each
        ''' of them as a nil element because its property is marked IsNullable:=true.
        ''' </summary>
        Private productCategoryIDField As System.Nullable(Of Integer)
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private departmentIDField As System.Nullable(Of Integer)
        
        Private activeField As System.Nullable(Of Boolean)
        
        Private createdEmployeeIDField As System.Nullable(Of Integer)
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private updatedEmployeeIDField As System.Nullable(Of Integer)
        
        Private updatedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This is a non-nullable TimeSpan, so it reads as TimeSpan.Zero when unset, unlike the
        ''' nullable fields around it.
        ''' </summary>
        Private lastUpdatedField As TimeSpan
        
        ''' <summary>
        ''' Holds an ObjectState value. As an enum field it starts at the value whose underlying
        ''' number is 0.
        ''' </summary>
        Private objectModeField As ObjectState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProductCategoryID() As System.Nullable(Of Integer)
            Get
                ' Returns Nothing when no value has been set. Callers should test HasValue before
                ' reading Value, or they get an InvalidOperationException.
                Return Me.productCategoryIDField
            End Get
            Set
                Me.productCategoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DepartmentID() As System.Nullable(Of Integer)
            Get
                Return Me.departmentIDField
            End Get
            Set
                Me.departmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Active() As System.Nullable(Of Boolean)
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.createdEmployeeIDField
            End Get
            Set
                Me.createdEmployeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.updatedEmployeeIDField
            End Get
            Set
                Me.updatedEmployeeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedDate() As System.Nullable(Of Date)
            Get
                Return Me.updatedDateField
            End Get
            Set
                Me.updatedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastUpdated() As TimeSpan
            Get
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ObjectMode() As ObjectState
            Get
                Return Me.objectModeField
            End Get
            Set
                Me.objectModeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BusinessObjectOutOfProductCategory
        
        Private isErrorField As Boolean
        
        Private statusField As String
        
        ''' <summary>
        ''' This field holds ProductCategory records in place of ProductDepartment records, but
        ''' otherwise follows the same rules as the department envelope above: Nothing until set,
        ''' with the reference stored as given.
        ''' </summary>
        Private businessObjectListField() As ProductCategory
        
        Private errorCodeField As Integer
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As ProductCategory()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StockServiceTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values of one asynchronous call. Only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Marked Friend, so only code in the same assembly can build these arguments, normally
        ''' when an asynchronous call completes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the error, the cancel flag and the caller's state object to
            ' AsyncCompletedEventArgs, which then exposes them as Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is touched. If Error is set, it throws a
                ' TargetInvocationException that wraps that error. If Cancelled is True, it throws
                ' an InvalidOperationException. A failed or cancelled call therefore never reaches
                ' the cast below.
                Me.RaiseExceptionIfNecessary
                ' Reads the first element as a String. For example, if results holds a single
                ' string "ok", Result returns "ok". An element of another type makes CType throw
                ' an InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled from the constructor with the raw return values. Element 0 is expected to hold a
        ''' BusinessObjectOutOfProductCategory.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProductCategory
            Get
                ' As in the string variant, reading Result on a failed or cancelled call throws
                ' here, so handlers should check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Returns the envelope itself, not its inner array. The caller still has to
                ' inspect IsError, ErrorCode and BusinessObjectList, because a call that completes
                ' without any exception can still report an error inside the envelope.
                Return CType(Me.results(0),BusinessObjectOutOfProductCategory)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductDepartmentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same role as in the category variant, except that element 0 is expected to hold a
        ''' BusinessObjectOutOfProductDepartment.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProductDepartment
            Get
                ' Must run before the cast so that errors and cancellations surface as exceptions
                ' instead of a cast on missing data.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when element 0 is Nothing, so handlers need a Nothing check as
                ' well as the envelope's own IsError check.
                Return CType(Me.results(0),BusinessObjectOutOfProductDepartment)
            End Get
        End Property
    End Class
End Namespace
