' Holds the serializable shapes exchanged with the commission web service, plus the event-argument
' classes that deliver its asynchronous results. Two record classes each carry one commission row:
' one for a handset and tariff, one for a product. Each record class has an envelope class that
' pairs an array of those rows with an error flag, status text and an error code. When an
' asynchronous call finishes, its completed-event arguments receive the raw results as an object
' array, and each typed property first throws if the call failed or was cancelled, then reads a
' fixed slot of that array. Because Option Strict is on, every slot read needs the explicit CType
' conversion seen in the getters.
Option Strict On
Option Explicit On


Namespace wsCommission
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class HandsetTariffStaffCommission
        
        ''' <summary>
        ''' Nullable, so the row can carry no key value at all; the IsNullable attribute on its
        ''' property makes XmlSerializer write an unset key as an xsi:nil element instead of leaving
        ''' the element out.
        ''' </summary>
        Private handsetTariffStaffCommissionIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Handset key; nothing in this class requires it, or the tariff key below, to be set
        ''' before the row is sent.
        ''' </summary>
        Private handsetIDField As System.Nullable(Of Integer)
        
        Private tariffIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable Date, so an unset value is Nothing rather than the default Date; comparisons
        ''' must check HasValue to tell the two apart.
        ''' </summary>
        Private effectiveDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Decimal keeps the amount exact in base ten, so a value such as 12.35 passes through the
        ''' XML text without binary rounding; Nothing means no amount was supplied.
        ''' </summary>
        Private connectionCommissionField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Audit key pair with createdDateField; the string fields createdEmployeeField and
        ''' updatedEmployeeField are stored separately, and nothing here keeps a key and its text in
        ''' step.
        ''' </summary>
        Private createdEmployeeIDField As System.Nullable(Of Integer)
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private updatedEmployeeIDField As System.Nullable(Of Integer)
        
        Private updatedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Inside namespace wsCommission, TimeSpan resolves to the TimeSpan class declared in this
        ''' namespace, not to System.TimeSpan, so this field is a reference that stays Nothing until
        ''' assigned.
        ''' </summary>
        Private lastUpdatedField As TimeSpan
        
        ''' <summary>
        ''' Plain strings with no IsNullable attribute: XmlSerializer omits the element when the
        ''' value is Nothing, so a reader sees a null name and an absent one the same way.
        ''' </summary>
        Private handsetNameField As String
        
        Private createdEmployeeField As String
        
        Private updatedEmployeeField As String
        
        Private tariffNameField As String
        
        ''' <summary>
        ''' Value of type ObjectState carried with the row; this class only stores and returns it
        ''' and never reads it itself.
        ''' </summary>
        Private objectModeField As ObjectState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HandsetTariffStaffCommissionID() As System.Nullable(Of Integer)
            Get
                ' Every getter and setter here passes the field through unchanged, with no
                ' validation, defaulting or change notification, so any rule on these values has
                ' to be enforced by the code that sets them.
                Return Me.handsetTariffStaffCommissionIDField
            End Get
            Set
                Me.handsetTariffStaffCommissionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HandsetID() As System.Nullable(Of Integer)
            Get
                Return Me.handsetIDField
            End Get
            Set
                Me.handsetIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TariffID() As System.Nullable(Of Integer)
            Get
                Return Me.tariffIDField
            End Get
            Set
                Me.tariffIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EffectiveDate() As System.Nullable(Of Date)
            Get
                ' An unset date comes back as Nothing; calling .Value on it throws
                ' InvalidOperationException, so callers test HasValue first.
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ConnectionCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.connectionCommissionField
            End Get
            Set
                ' Assigning Nothing clears the amount, and because of IsNullable:=true it is then
                ' sent as a nil element rather than dropped.
                Me.connectionCommissionField = value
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
                ' Returns the stored reference itself, so changes made through the returned object
                ' are seen by this row as well.
                Return Me.lastUpdatedField
            End Get
            Set
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HandsetName() As String
            Get
                Return Me.handsetNameField
            End Get
            Set
                ' Setting the name does not touch handsetIDField, so the name and the key can
                ' disagree unless the caller sets both.
                Me.handsetNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedEmployee() As String
            Get
                Return Me.createdEmployeeField
            End Get
            Set
                Me.createdEmployeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdatedEmployee() As String
            Get
                Return Me.updatedEmployeeField
            End Get
            Set
                Me.updatedEmployeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TariffName() As String
            Get
                ' Like HandsetName, this text is independent of tariffIDField and is never derived
                ' from it here.
                Return Me.tariffNameField
            End Get
            Set
                Me.tariffNameField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class TimeSpan
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfHandsetTariffStaffCommission
        
        ''' <summary>
        ''' Envelope flag; it defaults to False, so an envelope whose IsError element is missing
        ''' from the XML reads as not in error.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' Status text that accompanies the flag; it stays Nothing when the element is absent.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Rows returned by the service. XmlSerializer writes the array as a wrapper element with
        ''' one child per row; a missing wrapper leaves this Nothing, so callers should test for
        ''' Nothing before reading Length or looping.
        ''' </summary>
        Private businessObjectListField() As HandsetTariffStaffCommission
        
        ''' <summary>
        ''' Integer code paired with IsError; it defaults to 0 when not sent, and this class gives
        ''' no meaning to any particular value.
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
        Public Property BusinessObjectList() As HandsetTariffStaffCommission()
            Get
                ' Returns the stored array itself, not a copy, so editing its elements changes the
                ' envelope's contents.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ProductStaffCommission
        
        Private productStaffCommissionIDField As System.Nullable(Of Integer)
        
        Private productIDField As System.Nullable(Of Integer)
        
        Private effectiveDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Connection and non-connection amounts below are separate and each independently
        ''' Nullable; either can be set while the other is Nothing, and nothing in this class
        ''' chooses between them.
        ''' </summary>
        Private connectionCommissionField As System.Nullable(Of Decimal)
        
        Private nonConnectionCommissionField As System.Nullable(Of Decimal)
        
        Private createdEmployeeIDField As System.Nullable(Of Integer)
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private updatedEmployeeIDField As System.Nullable(Of Integer)
        
        Private updatedDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Same namespace-local TimeSpan reference type as in HandsetTariffStaffCommission, not
        ''' System.TimeSpan.
        ''' </summary>
        Private lastUpdatedField As TimeSpan
        
        Private productNameField As String
        
        ''' <summary>
        ''' Product code and name are independent strings; neither is derived from productIDField
        ''' here.
        ''' </summary>
        Private productCodeField As String
        
        Private createdEmployeeField As String
        
        Private updatedEmployeeField As String
        
        Private objectModeField As ObjectState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProductStaffCommissionID() As System.Nullable(Of Integer)
            Get
                Return Me.productStaffCommissionIDField
            End Get
            Set
                Me.productStaffCommissionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ProductID() As System.Nullable(Of Integer)
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EffectiveDate() As System.Nullable(Of Date)
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ConnectionCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.connectionCommissionField
            End Get
            Set
                Me.connectionCommissionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NonConnectionCommission() As System.Nullable(Of Decimal)
            Get
                Return Me.nonConnectionCommissionField
            End Get
            Set
                ' Setting one commission amount leaves the other untouched, so a row can carry a
                ' connection amount with a Nothing non-connection amount.
                Me.nonConnectionCommissionField = value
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
                ' Returns the same object reference that was stored, as with the handset-tariff
                ' row.
                Me.lastUpdatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedEmployee() As String
            Get
                Return Me.createdEmployeeField
            End Get
            Set
                Me.createdEmployeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdatedEmployee() As String
            Get
                Return Me.updatedEmployeeField
            End Get
            Set
                Me.updatedEmployeeField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class BusinessObjectOutOfProductStaffCommission
        
        ''' <summary>
        ''' Same envelope shape as BusinessObjectOutOfHandsetTariffStaffCommission, but its array
        ''' holds ProductStaffCommission rows, so the two envelope types are not interchangeable.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private businessObjectListField() As ProductStaffCommission
        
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
        Public Property BusinessObjectList() As ProductStaffCommission()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                ' Stores the caller's array reference; later edits to that array by the caller
                ' show through BusinessObjectList.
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Partial Public Class StaffCommissionTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the finished call; Result reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments; the base constructor
        ''' records the error, cancel flag and user state that RaiseExceptionIfNecessary later
        ''' checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigns the array reference rather than copying it, so the arguments and whoever
            ' filled the array share the same elements.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled, so
                ' handlers should check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' A String slot comes back unchanged and a Nothing slot yields Nothing; an empty
                ' results array throws IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductStaffCommissionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeping the array reference means later changes to that array by its owner show
            ' through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProductStaffCommission
            Get
                ' Same failure check as StaffCommissionTestCompletedEventArgs.Result; slot 0 must
                ' hold this envelope type or Nothing, because CType to a class type throws
                ' InvalidCastException for any other type.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProductStaffCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductStaffCommissionSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfProductStaffCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' The list and save calls both deliver the same envelope type, so a handler reads
                ' IsError and BusinessObjectList the same way for either.
                Return CType(Me.results(0),BusinessObjectOutOfProductStaffCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HandsetTariffStaffCommissionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfHandsetTariffStaffCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' The handset-tariff list, search and save arguments all expose the same envelope
                ' type through slot 0, so a single handler routine can serve all three.
                Return CType(Me.results(0),BusinessObjectOutOfHandsetTariffStaffCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HandsetTariffStaffCommissionListSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfHandsetTariffStaffCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' Search results arrive in the same envelope as the plain list, so a caller cannot
                ' tell from the type alone which call produced them.
                Return CType(Me.results(0),BusinessObjectOutOfHandsetTariffStaffCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HandsetTariffStaffCommissionSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfHandsetTariffStaffCommission
            Get
                Me.RaiseExceptionIfNecessary
                ' After a save, the returned envelope is the only place the service's IsError and
                ' ErrorCode for that save can be read.
                Return CType(Me.results(0),BusinessObjectOutOfHandsetTariffStaffCommission)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CalculateSaleOrderStaffCommissionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Unlike the other argument classes, this one reads three slots: the Decimal return value
        ''' in slot 0 and DataTable values in slots 1 and 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Decimal
            Get
                ' Each of the three properties repeats the failure check, so reading any of them
                ' after a failed or cancelled call throws the same way.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Decimal turns a Nothing slot into 0, the same value a zero
                ' result gives; a boxed Decimal such as 150.75 comes back as 150.75.
                Return CType(Me.results(0),Decimal)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dtSaleOrderDetail() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the first table; a results array with fewer than two entries throws
                ' IndexOutOfRangeException here, and a Nothing slot returns Nothing.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dtConnectionComponent() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 holds the second table. The slot index, not the property name, decides
                ' which table is returned, so whatever fills the array must place the
                ' dtSaleOrderDetail table at index 1 and the dtConnectionComponent table at index
                ' 2.
                Return CType(Me.results(2),System.Data.DataTable)
            End Get
        End Property
    End Class
End Namespace
