' Defines the data types and the completion arguments used when calling an integration web
' service, shaped so that XmlSerializer can read and write them. The address, customer and date
' classes only hold data. Each public property reads and writes one private field with no checks,
' and the serializer names each XML element after its property. Each class deriving from
' AsyncCompletedEventArgs is built from the object array of a finished call, together with its
' error, its cancellation flag and the caller's state, and exposes typed views of slots in that
' array. Reading any of those views first raises a recorded error or reports cancellation, so the
' typed value can only be reached for a call that ended normally.
Option Strict On
Option Explicit On

Imports System.Data

Namespace wsi
    
    ''' <summary>
    ''' These attributes make the type binary-serializable, have the debugger step over its members,
    ''' and place its XML under the service namespace given here. As a subclass of BillableAddress,
    ''' its XML also carries whatever that base contributes, and the element names for the ten
    ''' members declared below come straight from the property names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Class UKAddress
        Inherits BillableAddress
        
        ''' <summary>
        ''' Every string field starts as Nothing, and XmlSerializer leaves out the element of a
        ''' Nothing string. An address part that was never set is therefore absent from the XML,
        ''' while an empty string is written as an empty element.
        ''' </summary>
        Private streetNameField As String
        
        Private houseNameField As String
        
        Private postcodeField As String
        
        Private countyField As String
        
        ''' <summary>
        ''' houseNumber is held as text, not as a number, so nothing here parses or range-checks it.
        ''' A value such as 12A or 3-5 passes through unchanged, and the same holds for flatNumber.
        ''' </summary>
        Private houseNumberField As String
        
        Private flatNumberField As String
        
        Private townField As String
        
        Private localityField As String
        
        ''' <summary>
        ''' A Nullable(Of Boolean) has three states: True, False and Nothing. This lets "no answer"
        ''' stay distinct from an explicit False, and the IsNullable setting on the Communal
        ''' property decides how Nothing is written.
        ''' </summary>
        Private communalField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The identifier is a string like the other parts, so it is carried as opaque text with no
        ''' format or length check.
        ''' </summary>
        Private addressIdField As String
        
        '''<remarks/>
        Public Property streetName() As String
            Get
                Return Me.streetNameField
            End Get
            Set
                ' Each setter in these classes stores the incoming reference as given, with no
                ' trimming, case change, length limit or Nothing check. Any validation has to
                ' happen before the assignment.
                Me.streetNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property houseName() As String
            Get
                Return Me.houseNameField
            End Get
            Set
                Me.houseNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                ' postcode is kept exactly as supplied. A value typed with or without its inner
                ' space, or in lower case, goes out in that same form.
                Me.postcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property county() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property houseNumber() As String
            Get
                Return Me.houseNumberField
            End Get
            Set
                Me.houseNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flatNumber() As String
            Get
                Return Me.flatNumberField
            End Get
            Set
                Me.flatNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locality() As String
            Get
                Return Me.localityField
            End Get
            Set
                Me.localityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Communal() As System.Nullable(Of Boolean)
            Get
                ' With IsNullable true, a Nothing value is written as an empty element marked
                ' xsi:nil instead of being left out. Such an element reads back as Nothing, so all
                ' three states survive a round trip through XML.
                Return Me.communalField
            End Get
            Set
                Me.communalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressId() As String
            Get
                ' AddressId and Communal are Pascal-cased, while the other properties start in
                ' lower case. XML names are case-sensitive and are taken from these property
                ' names, so renaming or recasing any property changes the element the service
                ' receives.
                Return Me.addressIdField
            End Get
            Set
                Me.addressIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Class DateHolder
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so wrapping it in this class lets a
        ''' reference such as Customer.dob be Nothing and drop out of the XML. A holder that exists
        ''' but was never set carries Date.MinValue, midnight on 1 January of year 1, and that value
        ''' is serialized like any real date.
        ''' </summary>
        Private valueField As Date
        
        '''<remarks/>
        Public Property value() As Date
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set block, value names the implicit setter parameter, not the
                ' property of the same name, so the assignment stores the incoming date.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Class Customer
        
        ''' <summary>
        ''' Apart from the employmentType pair below, no code here links these fields to each other.
        ''' The class accepts any combination of them, including none set at all.
        ''' </summary>
        Private maidenNameField As String
        
        ''' <summary>
        ''' The status, title and gender fields hold values of their own declared types. They pass
        ''' through these properties with no checks and no defaults beyond each type's own default
        ''' value.
        ''' </summary>
        Private maritalStatusField As MaritalStatus
        
        Private employmentStatusField As EmploymentStatus
        
        Private residentialStatusField As ResidentialStatus
        
        Private initialField As String
        
        Private titleField As Title
        
        Private genderField As Gender
        
        ''' <summary>
        ''' Leaving dobField as Nothing removes the date of birth from the XML entirely. Assigning a
        ''' new DateHolder without setting its value sends Date.MinValue instead, so the two cases
        ''' are not interchangeable.
        ''' </summary>
        Private dobField As DateHolder
        
        Private firstNameField As String
        
        Private surnameField As String
        
        Private employmentTypeField As EmploymentType
        
        ''' <summary>
        ''' Backs employmentTypeSpecified, the presence switch that XmlSerializer pairs with
        ''' employmentType by the member-name-plus-Specified convention. employmentType is written
        ''' only while this flag is True, and reading XML that contains the element sets it to True.
        ''' </summary>
        Private employmentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs a separate data value that is written as an element literally named
        ''' employmentTypeSpecified. It is unrelated to the presence switch above, so setting one
        ''' does not change the other.
        ''' </summary>
        Private employmentTypeSpecified1Field As Boolean
        
        Private timeWithEmployerField As Duration
        
        Private timeWithBankField As Duration
        
        '''<remarks/>
        Public Property maidenName() As String
            Get
                Return Me.maidenNameField
            End Get
            Set
                Me.maidenNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property maritalStatus() As MaritalStatus
            Get
                Return Me.maritalStatusField
            End Get
            Set
                Me.maritalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employmentStatus() As EmploymentStatus
            Get
                Return Me.employmentStatusField
            End Get
            Set
                Me.employmentStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property residentialStatus() As ResidentialStatus
            Get
                Return Me.residentialStatusField
            End Get
            Set
                Me.residentialStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property initial() As String
            Get
                Return Me.initialField
            End Get
            Set
                Me.initialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As Title
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property gender() As Gender
            Get
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dob() As DateHolder
            Get
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property surname() As String
            Get
                Return Me.surnameField
            End Get
            Set
                Me.surnameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employmentType() As EmploymentType
            Get
                ' The getter returns the stored value whether or not it will be serialized. Check
                ' employmentTypeSpecified to learn whether the value actually came from the XML.
                Return Me.employmentTypeField
            End Get
            Set
                ' Setting employmentType leaves employmentTypeSpecified unchanged, and that flag
                ' starts as False. Callers must also set the flag to True, or the value is dropped
                ' when the object is serialized.
                Me.employmentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property employmentTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag from becoming an element of its own. The serializer
                ' still consults it, through the naming convention, to decide whether
                ' employmentType is emitted.
                Return Me.employmentTypeFieldSpecified
            End Get
            Set
                Me.employmentTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("employmentTypeSpecified")>  _
        Public Property employmentTypeSpecified1() As Boolean
            Get
                ' The XmlElement attribute renames this member on the wire to
                ' employmentTypeSpecified, a name the property above already uses in code. The
                ' suffix 1 therefore exists only in code and must not appear in the element name.
                Return Me.employmentTypeSpecified1Field
            End Get
            Set
                Me.employmentTypeSpecified1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeWithEmployer() As Duration
            Get
                Return Me.timeWithEmployerField
            End Get
            Set
                Me.timeWithEmployerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeWithBank() As Duration
            Get
                Return Me.timeWithBankField
            End Get
            Set
                Me.timeWithBankField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Public Class AddressMatch
        
        ''' <summary>
        ''' AddressMatch holds the same seven string parts as UKAddress, but it has no base type,
        ''' county, communal flag or identifier. It cannot be assigned where a UKAddress is
        ''' expected, so moving data between the two means copying each property.
        ''' </summary>
        Private postcodeField As String
        
        Private houseNameField As String
        
        Private flatNumberField As String
        
        Private houseNumberField As String
        
        Private streetNameField As String
        
        Private townField As String
        
        Private localityField As String
        
        '''<remarks/>
        Public Property postcode() As String
            Get
                ' As in UKAddress, an unset part stays Nothing and is left out of the XML. A
                ' request can therefore carry only the parts that are known, for example just
                ' postcode and houseNumber.
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property houseName() As String
            Get
                Return Me.houseNameField
            End Get
            Set
                Me.houseNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property flatNumber() As String
            Get
                Return Me.flatNumberField
            End Get
            Set
                Me.flatNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property houseNumber() As String
            Get
                Return Me.houseNumberField
            End Get
            Set
                Me.houseNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property streetName() As String
            Get
                Return Me.streetNameField
            End Get
            Set
                Me.streetNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locality() As String
            Get
                Return Me.localityField
            End Get
            Set
                Me.localityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' results is the object array from the finished call, stored by reference and not copied.
        ''' Result indexes into it on every read, so any change made to that array after
        ''' construction shows through.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so code outside it can only receive these
        ''' args. MyBase.New records the exception, the cancellation flag and userState, which are
        ''' exposed as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' an error was recorded, and otherwise an InvalidOperationException when Cancelled
                ' is True. The cast below therefore runs only for a call that ended normally.
                Me.RaiseExceptionIfNecessary
                ' CType to String goes through the Visual Basic conversion routine. A Nothing slot
                ' yields Nothing, a boxed number would become its text, and a type with no string
                ' conversion throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindAddressDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class has the same shape as the other completion classes: one slot, holding a
        ''' DataSet, at index zero of results.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Each read repeats the error check, so reading Result twice on a failed call
                ' throws twice. A handler can test Error and Cancelled first to branch without
                ' catching an exception.
                Me.RaiseExceptionIfNecessary
                ' The cast to DataSet passes Nothing through and throws InvalidCastException for
                ' any other type. The returned DataSet is the same instance held in results, so
                ' edits one handler makes to its tables are seen by the next reader.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindDetailByAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is stored as given. A caller that starts several of these lookups at once can
        ''' use UserState to match each completion to its request.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' An empty results array fails at the index with IndexOutOfRangeException, and a
                ' Nothing array fails with NullReferenceException, before the cast is reached.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindInternationalDetailByAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A call that was cancelled with no recorded error makes this getter throw
                ' InvalidOperationException rather than return Nothing. A Nothing Result therefore
                ' means the slot itself held Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindAddressDetailInternationalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If both an error and a cancellation were recorded, the error takes precedence:
                ' the TargetInvocationException is raised and the cancellation is not reported.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindAddressDetailCopyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A DataSet may hold zero tables, or tables with zero rows, and the cast does not
                ' look inside it. Callers must check Tables.Count and Rows.Count before indexing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception may be Nothing for a successful call. Only a non-Nothing exception, or a
        ''' cancelled call, makes Result throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAddressFromIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The inputs of the request are not kept in these args. Only the returned DataSet
                ' and UserState are available to relate the result back to what was asked.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindBankDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet is handed back as is, not cloned and not made read-only, so it can
                ' be bound to controls or edited directly.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateSaleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is passed through without parsing. An empty string and Nothing stay
                ' distinct, because the conversion maps only Nothing to Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddRetailerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index zero of this array is read. Any further slots are kept but never exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MatchAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UKAddress()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only when the slot holds a UKAddress() array or an array of a
                ' type derived from UKAddress. An array typed as BillableAddress() fails with
                ' InvalidCastException even if every element is a UKAddress. An empty array comes
                ' back as is, so zero matches show as Length 0.
                Return CType(Me.results(0),UKAddress())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' There is no non-throwing way to read this string. Code that must not throw
                ' should check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePaymentDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The exception kept here is what Error returns. It is also the InnerException of the
            ' TargetInvocationException raised when Result is read after a failure.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddIntentionToPortCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is returned using the same Nothing and conversion rules as the other
                ' string results in these classes.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreditCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The String() array is returned without copying, so writing into its elements
                ' changes what any later reader of Result sees. An empty array (Length 0) and a
                ' Nothing reference are both possible and mean different things to a caller.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreditStatusCheckCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast checks neither the element count nor the element values. A reply of
                ' three strings gives Length 3 with indices 0 to 2, and indexing past that throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction neither validates results nor calls RaiseExceptionIfNecessary. A failed
        ''' call still produces a fully built args object, and the failure surfaces only when Result
        ''' is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeHandsetTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot zero is converted to String, so a Nothing slot comes back as Nothing rather
                ' than as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DepositTakenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Because the check runs before the index, a failed or cancelled call never
                ' returns whatever value the results array happens to hold.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelSaleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is read-only and these args expose no setter, so the string can be
                ' changed only through the shared results array.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProvisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Like every getter here, this one throws on each read after a failure, so store
                ' the value in a local variable once the check has passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterWithNetworkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The same string-array rules apply as for the credit checks: the reference is
                ' returned as is and its length is not checked.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateSalewithRetailerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The elements of the returned array are not trimmed or converted. Each string
                ' reaches the caller exactly as it sits in the array.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerAddressHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet returned is the instance in slot zero. Calling AcceptChanges or
                ' Clear on it affects every later reader of these args.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateThreeCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing results array makes this getter throw NullReferenceException after the
                ' error check has passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompleteRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet cast does not check the schema. Code that reads named tables or
                ' columns must handle their absence itself.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DSReservedIMEICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Here results carries two slots: index zero for Result and index one for dsProductDetail,
        ''' in that order. Swapping them would make both casts fail with InvalidCastException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dsProductDetail() As System.Data.DataSet
            Get
                ' Each of the two getters runs the error check on its own, so either one alone
                ' throws for a failed call. With a one-element results array, this getter throws
                ' IndexOutOfRangeException after the check passes, while Result still works.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDSProductAvailabilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' This class has one DataSet slot only. It exposes no second value, unlike the
                ' reservation and order classes around it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DSOrderPlacingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SupplierRespond
            Get
                Me.RaiseExceptionIfNecessary
                ' The SupplierRespond value is returned as stored in slot zero. Nothing here
                ' inspects its contents, so any outcome it describes has to be read from it by the
                ' caller.
                Return CType(Me.results(0),SupplierRespond)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dsProductDetail() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot one is cast to DataSet. The cast returns Nothing for a Nothing slot and
                ' throws InvalidCastException for any other type.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DSCancelOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SupplierRespond
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike the other supplier-order classes, this one exposes only slot zero, so a
                ' second slot, if one is present, is never read.
                Return CType(Me.results(0),SupplierRespond)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DSCheckOrderStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SupplierRespond
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing slot zero fails at the index with IndexOutOfRangeException before any
                ' cast to SupplierRespond is attempted.
                Return CType(Me.results(0),SupplierRespond)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dsProductDetail() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' This needs a results array of at least two entries. The reply value and the
                ' DataSet are read independently, and each read repeats the error check.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DSChangeOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SupplierRespond
            Get
                Me.RaiseExceptionIfNecessary
                ' The reply is returned from the same stored array on every read, so repeated
                ' reads give the same value unless that array is changed.
                Return CType(Me.results(0),SupplierRespond)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dsProductDetail() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet in slot one is returned by reference. Changes a handler makes to it
                ' are visible through every later read of dsProductDetail.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
