' Defines the data shapes that a SOAP web service proxy exchanges, and the event-argument classes
' that carry the outcome of its asynchronous calls. Each data class is a set of public read/write
' properties over private fields. XmlSerializer writes these as elements in the service's XML
' namespace and reads them back. The result wrappers named BusinessObjectOutOf... pair an error
' flag, status text, message and numeric code with an array of one payload type. When an
' asynchronous call finishes, a ...CompletedEventArgs is built around the raw results array, and
' reading its Result first rethrows any failure or cancellation and then casts element 0 to the
' matching wrapper.
Namespace wsUtility

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class NetworkIntegDetail

        ''' <summary>
        ''' Carries an integer ID, three strings tied to a login, a dealer ID and two audit fields.
        ''' Every field starts at its type default until a setter or the deserializer fills it: 0
        ''' for integers, Nothing for strings, Date.MinValue for dates.
        ''' </summary>
        Private networkIDField As Integer

        ''' <summary>
        ''' No code here trims, checks or limits the length of any string field, so whatever the
        ''' service sends is kept exactly as received.
        ''' </summary>
        Private userNameField As String

        ''' <summary>
        ''' Serialized under the element name Password, taken from the property name. Renaming the
        ''' property changes the XML the service receives.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' Held as a String rather than an Integer, so a value such as "007" keeps its leading
        ''' zeros on the round trip.
        ''' </summary>
        Private dealerIDField As String

        Private lastUpdatedByField As String

        ''' <summary>
        ''' This is a non-nullable Date, so if the element is absent from a response the field stays
        ''' Date.MinValue rather than becoming Nothing. A caller cannot tell a missing value from
        ''' that minimum date.
        ''' </summary>
        Private lastUpdatedDateField As Date

        ''' <summary>
        ''' XmlSerializer reads and writes only public properties that have both a getter and a
        ''' setter. Removing this setter would quietly drop NetworkID from every serialized message.
        ''' </summary>
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set(ByVal value As Integer)
                Me.networkIDField = value
            End Set
        End Property

        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set(ByVal value As String)
                Me.userNameField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property

        Public Property DealerID() As String
            Get
                Return Me.dealerIDField
            End Get
            Set(ByVal value As String)
                Me.dealerIDField = value
            End Set
        End Property

        Public Property LastUpdatedBy() As String
            Get
                Return Me.lastUpdatedByField
            End Get
            Set(ByVal value As String)
                Me.lastUpdatedByField = value
            End Set
        End Property

        Public Property LastUpdatedDate() As Date
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set(ByVal value As Date)
                Me.lastUpdatedDateField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExportDataLookup

        ''' <summary>
        ''' A minimal ID and name pair. Instances arrive in the BusinessObjectList of
        ''' BusinessObjectOutOfExportDataLookup.
        ''' </summary>
        Private idField As Integer

        Private nameField As String

        ''' <summary>
        ''' XmlSerializer needs the implicit public parameterless constructor these classes have.
        ''' Adding a constructor with parameters, without also declaring an empty one, would break
        ''' deserialization.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set(ByVal value As Integer)
                Me.idField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfExportDataLookup

        ''' <summary>
        ''' IsError, Status, Message and ErrorCode are independent fields, and nothing here keeps
        ''' them consistent. A caller deciding whether the call succeeded must read IsError itself
        ''' rather than infer success from ErrorCode being 0 or Message being Nothing.
        ''' </summary>
        Private isErrorField As Boolean

        Private statusField As String

        Private messageField As String

        ''' <summary>
        ''' After deserialization this array may be Nothing or zero-length. Check both before
        ''' reading element 0.
        ''' </summary>
        Private businessObjectListField() As ExportDataLookup

        Private errorCodeField As Integer

        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.isErrorField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands back the stored array reference itself. Any change made to its elements
        ''' is seen by every other holder of this wrapper.
        ''' </summary>
        Public Property BusinessObjectList() As ExportDataLookup()
            Get
                Return Me.businessObjectListField
            End Get
            Set(ByVal value As ExportDataLookup())
                Me.businessObjectListField = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0 when the element is absent, so 0 alone does not prove the service reported
        ''' no error code.
        ''' </summary>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As Integer)
                Me.errorCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExportDataDetail

        ''' <summary>
        ''' A string that travels with the exported bytes. This class neither applies nor checks it
        ''' against the content of ExportedData.
        ''' </summary>
        Private separatorField As String

        ''' <summary>
        ''' Raw bytes with no encoding or size limit applied here. A large export is held entirely
        ''' in memory in this array.
        ''' </summary>
        Private exportedDataField() As Byte

        Public Property Separator() As String
            Get
                Return Me.separatorField
            End Get
            Set(ByVal value As String)
                Me.separatorField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text. For example, 3
        ''' bytes become 4 characters, and 10 bytes become 16 characters ending in two '=' padding
        ''' signs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property ExportedData() As Byte()
            Get
                Return Me.exportedDataField
            End Get
            Set(ByVal value As Byte())
                Me.exportedDataField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfExportDataDetail

        ''' <summary>
        ''' Has the same status fields as the other wrappers, with a payload of ExportDataDetail
        ''' items. Both ExportedDataGetCompletedEventArgs and
        ''' ExportedDataGetCompressedCompletedEventArgs return this type.
        ''' </summary>
        Private isErrorField As Boolean

        Private statusField As String

        Private messageField As String

        ''' <summary>
        ''' Each element carries its own Separator and byte array, so a response can hold several
        ''' exports that use different separators.
        ''' </summary>
        Private businessObjectListField() As ExportDataDetail

        Private errorCodeField As Integer

        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.isErrorField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' The array is stored as given, with no count check. Callers expecting a single export
        ''' should still guard against Nothing or an empty array.
        ''' </summary>
        Public Property BusinessObjectList() As ExportDataDetail()
            Get
                Return Me.businessObjectListField
            End Get
            Set(ByVal value As ExportDataDetail())
                Me.businessObjectListField = value
            End Set
        End Property

        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As Integer)
                Me.errorCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfInt32

        ''' <summary>
        ''' The payload here is a plain Integer array instead of objects.
        ''' ExportDataCommandSaveCompletedEventArgs and ChangePasswordCompletedEventArgs both return
        ''' this wrapper.
        ''' </summary>
        Private isErrorField As Boolean

        Private statusField As String

        Private messageField As String

        ''' <summary>
        ''' Integer is a value type, so no element can be Nothing. An absent result shows up as a
        ''' Nothing or empty array, never as a Nothing element.
        ''' </summary>
        Private businessObjectListField() As Integer

        Private errorCodeField As Integer

        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.isErrorField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter pass the array reference through unchanged. Writing to an element
        ''' through the getter changes this wrapper's data.
        ''' </summary>
        Public Property BusinessObjectList() As Integer()
            Get
                Return Me.businessObjectListField
            End Get
            Set(ByVal value As Integer())
                Me.businessObjectListField = value
            End Set
        End Property

        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As Integer)
                Me.errorCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExportDataParamType

        ''' <summary>
        ''' Describes one kind of parameter with an integer ID, a display string and a flag. It
        ''' reaches callers through BusinessObjectOutOfExportDataParamType.
        ''' </summary>
        Private paramTypeIDField As Integer

        Private paramTypeNameField As String

        ''' <summary>
        ''' This is a plain flag carried from the service. No code here branches on it.
        ''' </summary>
        Private isLookupField As Boolean

        Public Property ParamTypeID() As Integer
            Get
                Return Me.paramTypeIDField
            End Get
            Set(ByVal value As Integer)
                Me.paramTypeIDField = value
            End Set
        End Property

        Public Property ParamTypeName() As String
            Get
                Return Me.paramTypeNameField
            End Get
            Set(ByVal value As String)
                Me.paramTypeNameField = value
            End Set
        End Property

        Public Property IsLookup() As Boolean
            Get
                Return Me.isLookupField
            End Get
            Set(ByVal value As Boolean)
                Me.isLookupField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfExportDataParamType

        ''' <summary>
        ''' A wrapper whose payload array holds ExportDataParamType items. Its status fields behave
        ''' exactly as in the other BusinessObjectOutOf... classes.
        ''' </summary>
        Private isErrorField As Boolean

        Private statusField As String

        Private messageField As String

        ''' <summary>
        ''' May be Nothing or zero-length after deserialization.
        ''' </summary>
        Private businessObjectListField() As ExportDataParamType

        Private errorCodeField As Integer

        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.isErrorField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        Public Property BusinessObjectList() As ExportDataParamType()
            Get
                Return Me.businessObjectListField
            End Get
            Set(ByVal value As ExportDataParamType())
                Me.businessObjectListField = value
            End Set
        End Property

        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As Integer)
                Me.errorCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfExportDataParam

        ''' <summary>
        ''' The payload elements are the same ExportDataParam type that ExportDataCommand nests in
        ''' its ExportDataParams array. One parameter shape therefore serves both list results and
        ''' command bodies.
        ''' </summary>
        Private isErrorField As Boolean

        Private statusField As String

        Private messageField As String

        ''' <summary>
        ''' Both ExportDataParamListCompletedEventArgs and ExportDataParamSelectCompletedEventArgs
        ''' deliver their data through this array.
        ''' </summary>
        Private businessObjectListField() As ExportDataParam

        Private errorCodeField As Integer

        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.isErrorField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        Public Property BusinessObjectList() As ExportDataParam()
            Get
                Return Me.businessObjectListField
            End Get
            Set(ByVal value As ExportDataParam())
                Me.businessObjectListField = value
            End Set
        End Property

        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As Integer)
                Me.errorCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExportDataParam

        ''' <summary>
        ''' Non-nullable identity fields (integers defaulting to 0, strings defaulting to Nothing)
        ''' sit beside nullable audit fields. The two groups behave differently when their element
        ''' is missing from the XML.
        ''' </summary>
        Private paramIDField As Integer

        Private paramDisplayNameField As String

        Private paramSPNameField As String

        ''' <summary>
        ''' Stored as a bare Integer. Nothing in this class checks it against any
        ''' ExportDataParamType list.
        ''' </summary>
        Private paramTypeField As Integer

        ''' <summary>
        ''' A ParamID or CommandID left at 0 is still serialized and sent as 0, because Integer
        ''' cannot be Nothing.
        ''' </summary>
        Private commandIDField As Integer

        ''' <summary>
        ''' Holds the parameter's value as text whatever its kind. Any conversion to a number or
        ''' date happens outside this class.
        ''' </summary>
        Private valueField As String

        ''' <summary>
        ''' Nullable(Of Integer) lets "no value" be carried distinctly from 0. HasValue is False
        ''' until something assigns it.
        ''' </summary>
        Private createdEmployeeIDField As System.Nullable(Of Integer)

        Private createdDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' Starts without a value, just like the created fields. Nothing here fills in the updated
        ''' fields automatically when other properties change.
        ''' </summary>
        Private updatedEmployeeIDField As System.Nullable(Of Integer)

        Private updatedDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' The declared type resolves to the empty TimeSpan class in this namespace, so the field
        ''' defaults to Nothing and holds no data.
        ''' </summary>
        Private lastUpdatedField As TimeSpan

        Private objectModeField As ObjectState

        Public Property ParamID() As Integer
            Get
                Return Me.paramIDField
            End Get
            Set(ByVal value As Integer)
                Me.paramIDField = value
            End Set
        End Property

        Public Property ParamDisplayName() As String
            Get
                Return Me.paramDisplayNameField
            End Get
            Set(ByVal value As String)
                Me.paramDisplayNameField = value
            End Set
        End Property

        Public Property ParamSPName() As String
            Get
                Return Me.paramSPNameField
            End Get
            Set(ByVal value As String)
                Me.paramSPNameField = value
            End Set
        End Property

        Public Property ParamType() As Integer
            Get
                Return Me.paramTypeField
            End Get
            Set(ByVal value As Integer)
                Me.paramTypeField = value
            End Set
        End Property

        Public Property CommandID() As Integer
            Get
                Return Me.commandIDField
            End Get
            Set(ByVal value As Integer)
                Me.commandIDField = value
            End Set
        End Property

        ''' <summary>
        ''' VB names are case-insensitive, so inside this Set the name value means the parameter and
        ''' not the property. That is why the field is reached through Me.valueField.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil instead of
        ''' being left out, and a nil element reads back as Nothing. For example, Nothing gives an
        ''' empty nil element, while 42 gives element text 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.createdEmployeeIDField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.createdEmployeeIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike NetworkIntegDetail.LastUpdatedDate, this date is nullable. A missing or nil
        ''' element leaves HasValue False instead of Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me.createdDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.updatedEmployeeIDField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.updatedEmployeeIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same nil rule as CreatedDate. Reading .Value while HasValue is False throws
        ''' InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedDate() As System.Nullable(Of Date)
            Get
                Return Me.updatedDateField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me.updatedDateField = value
            End Set
        End Property

        ''' <summary>
        ''' TimeSpan here binds to the empty wsUtility.TimeSpan class declared just below, because
        ''' names in the enclosing namespace win over imported ones. With IsNullable true, the usual
        ''' Nothing value is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastUpdated() As TimeSpan
            Get
                Return Me.lastUpdatedField
            End Get
            Set(ByVal value As TimeSpan)
                Me.lastUpdatedField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned unchanged. No code here reads ObjectMode to decide anything.
        ''' </summary>
        Public Property ObjectMode() As ObjectState
            Get
                Return Me.objectModeField
            End Get
            Set(ByVal value As ObjectState)
                Me.objectModeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TimeSpan
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ExportDataCommand

        ''' <summary>
        ''' A command header that nests its parameter list in ExportDataParams. Serializing a
        ''' command also serializes each nested ExportDataParam, so a change to that class's
        ''' properties also changes this class's XML.
        ''' </summary>
        Private commandIDField As Integer

        Private commandNameField As String

        Private commandSPNameField As String

        ''' <summary>
        ''' CreatedBy is a non-nullable Integer defaulting to 0, kept apart from the nullable
        ''' CreatedEmployeeID. Nothing here links the two or keeps them equal.
        ''' </summary>
        Private createdByField As Integer

        Private createdByNameField As String

        ''' <summary>
        ''' This is a plain Date, unlike the nullable CreatedDate in ExportDataParam, so a missing
        ''' element leaves Date.MinValue here.
        ''' </summary>
        Private createdDateField As Date

        Private commentField As String

        ''' <summary>
        ''' The nested parameters are held as a reference array. The same ExportDataParam objects
        ''' can be shared with another command or list without being copied.
        ''' </summary>
        Private exportDataParamsField() As ExportDataParam

        ''' <summary>
        ''' A flag carried with the command. No code in this class acts on it.
        ''' </summary>
        Private isContainPersonalDataField As Boolean

        Private createdEmployeeIDField As System.Nullable(Of Integer)

        Private updatedEmployeeIDField As System.Nullable(Of Integer)

        Private updatedDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' Like ExportDataParam.LastUpdated, this refers to the empty TimeSpan class and is Nothing
        ''' unless set.
        ''' </summary>
        Private lastUpdatedField As TimeSpan

        Private objectModeField As ObjectState

        Public Property CommandID() As Integer
            Get
                Return Me.commandIDField
            End Get
            Set(ByVal value As Integer)
                Me.commandIDField = value
            End Set
        End Property

        Public Property CommandName() As String
            Get
                Return Me.commandNameField
            End Get
            Set(ByVal value As String)
                Me.commandNameField = value
            End Set
        End Property

        Public Property CommandSPName() As String
            Get
                Return Me.commandSPNameField
            End Get
            Set(ByVal value As String)
                Me.commandSPNameField = value
            End Set
        End Property

        Public Property CreatedBy() As Integer
            Get
                Return Me.createdByField
            End Get
            Set(ByVal value As Integer)
                Me.createdByField = value
            End Set
        End Property

        Public Property CreatedByName() As String
            Get
                Return Me.createdByNameField
            End Get
            Set(ByVal value As String)
                Me.createdByNameField = value
            End Set
        End Property

        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set(ByVal value As Date)
                Me.createdDateField = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(ByVal value As String)
                Me.commentField = value
            End Set
        End Property

        ''' <summary>
        ''' May be Nothing when the service sends no parameter elements, so code walking the nested
        ''' parameters should guard for that.
        ''' </summary>
        Public Property ExportDataParams() As ExportDataParam()
            Get
                Return Me.exportDataParamsField
            End Get
            Set(ByVal value As ExportDataParam())
                Me.exportDataParamsField = value
            End Set
        End Property

        Public Property IsContainPersonalData() As Boolean
            Get
                Return Me.isContainPersonalDataField
            End Get
            Set(ByVal value As Boolean)
                Me.isContainPersonalDataField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CreatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.createdEmployeeIDField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.createdEmployeeIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedEmployeeID() As System.Nullable(Of Integer)
            Get
                Return Me.updatedEmployeeIDField
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                Me.updatedEmployeeIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UpdatedDate() As System.Nullable(Of Date)
            Get
                Return Me.updatedDateField
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                Me.updatedDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a nil element whenever it is Nothing, which is its default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastUpdated() As TimeSpan
            Get
                Return Me.lastUpdatedField
            End Get
            Set(ByVal value As TimeSpan)
                Me.lastUpdatedField = value
            End Set
        End Property

        Public Property ObjectMode() As ObjectState
            Get
                Return Me.objectModeField
            End Get
            Set(ByVal value As ObjectState)
                Me.objectModeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfExportDataCommand

        ''' <summary>
        ''' A wrapper whose payload holds ExportDataCommand items, each carrying its own nested
        ''' parameter array. ExportDataCommandListCompletedEventArgs.Result returns it.
        ''' </summary>
        Private isErrorField As Boolean

        Private statusField As String

        Private messageField As String

        ''' <summary>
        ''' Deserializing this array also fills each command's ExportDataParams, so a single
        ''' response carries both levels.
        ''' </summary>
        Private businessObjectListField() As ExportDataCommand

        Private errorCodeField As Integer

        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.isErrorField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        Public Property BusinessObjectList() As ExportDataCommand()
            Get
                Return Me.businessObjectListField
            End Get
            Set(ByVal value As ExportDataCommand())
                Me.businessObjectListField = value
            End Set
        End Property

        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set(ByVal value As Integer)
                Me.errorCodeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportDataCommandListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The raw object array handed over when the asynchronous call ends. Only element 0 is ever
        ''' read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Being Friend, only code in the same assembly can create these. The base constructor
        ''' records the exception, cancelled flag and caller's userState that Result checks later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New must be the first statement in a VB constructor, so the base state is set
            ' before the results array is stored.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference passed in rather than a copy. Later changes to that array
            ' by its creator would be visible through Result.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataCommand
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, or an InvalidOperationException when it was cancelled. Handlers
                ' should check Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType on a Nothing element returns Nothing, while an element of another type
                ' throws InvalidCastException. An empty results array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),BusinessObjectOutOfExportDataCommand)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportDataParamListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Follows the same pattern as ExportDataCommandListCompletedEventArgs: a stored results
        ''' array and a checked Result.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the same wrapper type as ExportDataParamSelectCompletedEventArgs.Result, so one
        ''' handler body can process either completion.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataParam
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportDataParam)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportDataParamSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only element 0 of this array is read, and the reference is kept as given.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The failure or cancellation check runs before the cast, so a failed call never reaches
        ''' results(0).
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataParam
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportDataParam)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportDataParamTypeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the raw results for the parameter-type list call until Result is read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading this after a cancelled call throws InvalidOperationException instead of
        ''' returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataParamType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportDataParamType)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportDataCommandSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The stored results array is read only through Result.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The save outcome comes back as BusinessObjectOutOfInt32, whose payload is an Integer
        ''' array rather than an object list.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfInt32
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfInt32)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportedDataGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Keeps the raw results until Result is read. The base class holds the error and cancel
        ''' state.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the same wrapper type as ExportedDataGetCompressedCompletedEventArgs.Result. The
        ''' Result type alone does not show which of the two calls produced it.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataDetail
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportDataDetail)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportedDataGetCompressedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Stored exactly as received, with no processing of its contents at construction.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Checks failure first and then casts element 0 to BusinessObjectOutOfExportDataDetail.
        ''' The bytes inside are passed through untouched.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataDetail
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportDataDetail)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ExportDataLookupListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the lookup call's raw results for Result to unwrap.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result repeatedly repeats the failure check and the cast each time. It does not
        ''' cache the converted value.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfExportDataLookup
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfExportDataLookup)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ChangePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Shares the BusinessObjectOutOfInt32 result shape with the command-save completion.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend construction means only code in the same assembly raises this completion with its
        ''' results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As BusinessObjectOutOfInt32
            Get
                ' A failed call surfaces here as TargetInvocationException with the original error
                ' as its InnerException.
                Me.RaiseExceptionIfNecessary
                ' The outcome of a password change arrives as an Integer array in the wrapper's
                ' BusinessObjectList, beside its IsError and Message fields.
                Return CType(Me.results(0),BusinessObjectOutOfInt32)
            End Get
        End Property
    End Class
End Namespace
