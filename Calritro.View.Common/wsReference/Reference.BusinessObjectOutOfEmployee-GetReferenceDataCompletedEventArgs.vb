' Defines the XML-serializable data shapes exchanged with a SOAP web service, plus the
' event-argument types that carry each asynchronous call's reply. Every BusinessObjectOutOf type
' is the same reply envelope: an error flag, status and message text, a numeric error code and a
' typed array of payload items. The payload types describe import field configurations, single
' import fields and import audit records. Each CompletedEventArgs class receives the raw reply as
' an Object array and unpacks element zero into its typed envelope through Result, but only after
' the base class has checked for a failure or a cancellation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsReference
	
	''' <summary>
	''' Reply envelope whose payload array holds Employee items; SearchEmployeeCompletedEventArgs
	''' returns this type, so callers read IsError and ErrorCode before trusting BusinessObjectList.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class BusinessObjectOutOfEmployee
		
		''' <summary>
		''' Being a value type, this defaults to False when the reply omits the element, so a
		''' missing flag reads the same as success.
		''' </summary>
		Private isErrorField As Boolean
		
		''' <summary>
		''' Status and Message are free text from the service; nothing here checks or parses them,
		''' and either stays Nothing if absent.
		''' </summary>
		Private statusField As String
		
		Private messageField As String
		
		''' <summary>
		''' Stays Nothing when the reply carries no list, so callers must test for Nothing as well
		''' as for zero length before they loop.
		''' </summary>
		Private businessObjectListField() As Employee
		
		''' <summary>
		''' Defaults to 0 when absent; the code gives no meaning to any particular value.
		''' </summary>
		Private errorCodeField As Integer
		
		Public Property IsError() As Boolean
			Get
				Return Me.isErrorField
			End Get
			Set
				Me.isErrorField = value
			End Set
		End Property
		
		Public Property Status() As String
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property Message() As String
			Get
				Return Me.messageField
			End Get
			Set
				Me.messageField = value
			End Set
		End Property
		
		''' <summary>
		''' The getter hands back the stored array itself, so changes a caller makes to its elements
		''' show up in this envelope too.
		''' </summary>
		Public Property BusinessObjectList() As Employee()
			Get
				Return Me.businessObjectListField
			End Get
			Set
				Me.businessObjectListField = value
			End Set
		End Property
		
		Public Property ErrorCode() As Integer
			Get
				Return Me.errorCodeField
			End Get
			Set
				Me.errorCodeField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Record of one import run; every member is a plain stored value with no checks, and Type,
	''' CreatedBy and Status are bare integers whose meaning is not set down here.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class ImportAuditDetail
		
		Private importIDField As Integer
		
		''' <summary>
		''' A Date field starts at Date.MinValue, so an audit record read without this element shows
		''' that value rather than Nothing.
		''' </summary>
		Private importedDateField As Date
		
		Private typeField As Integer
		
		Private createdByField As Integer
		
		Private statusField As Integer
		
		Private fileNameField As String
		
		Public Property ImportID() As Integer
			Get
				Return Me.importIDField
			End Get
			Set
				Me.importIDField = value
			End Set
		End Property
		
		Public Property ImportedDate() As Date
			Get
				Return Me.importedDateField
			End Get
			Set
				Me.importedDateField = value
			End Set
		End Property
		
		Public Property Type() As Integer
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		Public Property CreatedBy() As Integer
			Get
				Return Me.createdByField
			End Get
			Set
				Me.createdByField = value
			End Set
		End Property
		
		Public Property Status() As Integer
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property FileName() As String
			Get
				Return Me.fileNameField
			End Get
			Set
				Me.fileNameField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Envelope whose payload is a plain Integer array; both save calls below,
	''' ImportFieldConfigurationSaveCompletedEventArgs and ImportFieldAuditSaveCompletedEventArgs,
	''' return it.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class BusinessObjectOutOfInt32
		
		Private isErrorField As Boolean
		
		Private statusField As String
		
		Private messageField As String
		
		''' <summary>
		''' Integer elements come straight from the reply; the code does not say what each number
		''' stands for or how many to expect.
		''' </summary>
		Private businessObjectListField() As Integer
		
		Private errorCodeField As Integer
		
		Public Property IsError() As Boolean
			Get
				Return Me.isErrorField
			End Get
			Set
				Me.isErrorField = value
			End Set
		End Property
		
		Public Property Status() As String
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property Message() As String
			Get
				Return Me.messageField
			End Get
			Set
				Me.messageField = value
			End Set
		End Property
		
		Public Property BusinessObjectList() As Integer()
			Get
				Return Me.businessObjectListField
			End Get
			Set
				Me.businessObjectListField = value
			End Set
		End Property
		
		Public Property ErrorCode() As Integer
			Get
				Return Me.errorCodeField
			End Get
			Set
				Me.errorCodeField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Named set of import fields, each identified by ConfigurationID, holding its ImportField
	''' items in the ImportFileds array.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class ImportFieldConfiguration
		
		Private configurationIDField As Integer
		
		Private configNameField As String
		
		Private typeField As Integer
		
		''' <summary>
		''' The serializer takes its XML element name from the property name, so renaming
		''' ImportFileds would change the element it reads and writes and break agreement with the
		''' service.
		''' </summary>
		Private importFiledsField() As ImportField
		
		Public Property ConfigurationID() As Integer
			Get
				Return Me.configurationIDField
			End Get
			Set
				Me.configurationIDField = value
			End Set
		End Property
		
		Public Property ConfigName() As String
			Get
				Return Me.configNameField
			End Get
			Set
				Me.configNameField = value
			End Set
		End Property
		
		Public Property Type() As Integer
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		Public Property ImportFileds() As ImportField()
			Get
				Return Me.importFiledsField
			End Get
			Set
				Me.importFiledsField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Describes one importable field; FieldID, FieldName and Type are always present with defaults
	''' of 0, Nothing and 0, while the last three may hold no value.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class ImportField
		
		Private fieldIDField As Integer
		
		Private fieldNameField As String
		
		Private typeField As Integer
		
		''' <summary>
		''' Nullable so that "not stated" stays different from False or 0; HasValue tells the two
		''' apart.
		''' </summary>
		Private isRequiredField As System.Nullable(Of Boolean)
		
		Private lengthField As System.Nullable(Of Integer)
		
		Private fieldOrderField As System.Nullable(Of Integer)
		
		Public Property FieldID() As Integer
			Get
				Return Me.fieldIDField
			End Get
			Set
				Me.fieldIDField = value
			End Set
		End Property
		
		Public Property FieldName() As String
			Get
				Return Me.fieldNameField
			End Get
			Set
				Me.fieldNameField = value
			End Set
		End Property
		
		Public Property Type() As Integer
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		''' <summary>
		''' With IsNullable set to true, a missing value is written as an element marked xsi:nil
		''' rather than left out, and such an element reads back as Nothing.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property IsRequired() As System.Nullable(Of Boolean)
			Get
				Return Me.isRequiredField
			End Get
			Set
				Me.isRequiredField = value
			End Set
		End Property
		
		''' <summary>
		''' Nullable length is read and written the same way as IsRequired; nothing here checks that
		''' a value is positive.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property Length() As System.Nullable(Of Integer)
			Get
				Return Me.lengthField
			End Get
			Set
				Me.lengthField = value
			End Set
		End Property
		
		''' <summary>
		''' Nothing here sorts by FieldOrder; callers that need fields in order must sort the array
		''' themselves and decide where fields with no value belong.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
		Public Property FieldOrder() As System.Nullable(Of Integer)
			Get
				Return Me.fieldOrderField
			End Get
			Set
				Me.fieldOrderField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Envelope returned by ImportFieldConfigurationListCompletedEventArgs, so a list call yields
	''' whole configurations, each with its nested fields.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class BusinessObjectOutOfImportFieldConfiguration
		
		Private isErrorField As Boolean
		
		Private statusField As String
		
		Private messageField As String
		
		Private businessObjectListField() As ImportFieldConfiguration
		
		Private errorCodeField As Integer
		
		Public Property IsError() As Boolean
			Get
				Return Me.isErrorField
			End Get
			Set
				Me.isErrorField = value
			End Set
		End Property
		
		Public Property Status() As String
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property Message() As String
			Get
				Return Me.messageField
			End Get
			Set
				Me.messageField = value
			End Set
		End Property
		
		Public Property BusinessObjectList() As ImportFieldConfiguration()
			Get
				Return Me.businessObjectListField
			End Get
			Set
				Me.businessObjectListField = value
			End Set
		End Property
		
		Public Property ErrorCode() As Integer
			Get
				Return Me.errorCodeField
			End Get
			Set
				Me.errorCodeField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Envelope of bare ImportField items, shared by ImportFieldListCompletedEventArgs and
	''' ImportFieldMappingSelectCompletedEventArgs.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Public Class BusinessObjectOutOfImportField
		
		Private isErrorField As Boolean
		
		Private statusField As String
		
		Private messageField As String
		
		Private businessObjectListField() As ImportField
		
		Private errorCodeField As Integer
		
		Public Property IsError() As Boolean
			Get
				Return Me.isErrorField
			End Get
			Set
				Me.isErrorField = value
			End Set
		End Property
		
		Public Property Status() As String
			Get
				Return Me.statusField
			End Get
			Set
				Me.statusField = value
			End Set
		End Property
		
		Public Property Message() As String
			Get
				Return Me.messageField
			End Get
			Set
				Me.messageField = value
			End Set
		End Property
		
		Public Property BusinessObjectList() As ImportField()
			Get
				Return Me.businessObjectListField
			End Get
			Set
				Me.businessObjectListField = value
			End Set
		End Property
		
		Public Property ErrorCode() As Integer
			Get
				Return Me.errorCodeField
			End Get
			Set
				Me.errorCodeField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Completion data for the InitializeService call; unlike the other calls its reply is a bare
	''' Boolean rather than an envelope.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class InitializeServiceCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		''' <summary>
		''' Raw reply values in the order the service returned them; only element 0 is read by
		''' Result.
		''' </summary>
		Private results() As Object
		
		''' <summary>
		''' Friend, so only code in this assembly can build one; exception, cancelled and userState
		''' go to the base class, which exposes them as Error, Cancelled and UserState.
		''' </summary>
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Handlers must check Error and Cancelled or be ready to catch, since reading Result on a
		''' failed call throws instead of returning.
		''' </summary>
		Public ReadOnly Property Result() As Boolean
			Get
				' Throws a TargetInvocationException wrapping Error when the call failed, or an
				' InvalidOperationException when it was cancelled, so results is never read in
				' either case.
				Me.RaiseExceptionIfNecessary
				' CType on Nothing gives False for a Boolean, so a missing value reads as False; a
				' non-Boolean value is converted or throws InvalidCastException.
				Return CType(Me.results(0),Boolean)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Completion data for the import field list call, unpacking its reply as
	''' BusinessObjectOutOfImportField.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class ImportFieldListCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' A wrong element type raises InvalidCastException, while Nothing passes through as
		''' Nothing, so callers should test the envelope before reading IsError.
		''' </summary>
		Public ReadOnly Property Result() As BusinessObjectOutOfImportField
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfImportField)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Uses the same envelope type as the field list call, so handlers written for one can read the
	''' other's Result.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class ImportFieldMappingSelectCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As BusinessObjectOutOfImportField
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfImportField)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Completion data for the configuration list call; Result follows the same check-then-cast
	''' order as InitializeServiceCompletedEventArgs.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class ImportFieldConfigurationListCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As BusinessObjectOutOfImportFieldConfiguration
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfImportFieldConfiguration)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Completion data for saving a field configuration; the reply comes back as the Integer-array
	''' envelope.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class ImportFieldConfigurationSaveCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' As with every Result here, an empty or Nothing results array makes the read of element 0
		''' throw, not return Nothing.
		''' </summary>
		Public ReadOnly Property Result() As BusinessObjectOutOfInt32
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfInt32)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Completion data for saving an import audit; it shares the Integer-array envelope with the
	''' configuration save.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class ImportFieldAuditSaveCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As BusinessObjectOutOfInt32
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfInt32)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Completion data for the employee search; its envelope carries Employee items in
	''' BusinessObjectList.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SearchEmployeeCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Checks Error and Cancelled first, so the cast is only tried on a call that finished
		''' normally.
		''' </summary>
		Public ReadOnly Property Result() As BusinessObjectOutOfEmployee
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfEmployee)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Completion data for the reference data call, unpacking element 0 of the reply as
	''' BusinessObjectOutOfReferenceData.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class GetReferenceDataCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As BusinessObjectOutOfReferenceData
			Get
				' Same order as every other Result here: raise any stored failure or cancellation
				' first, then cast.
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),BusinessObjectOutOfReferenceData)
			End Get
		End Property
	End Class
End Namespace
