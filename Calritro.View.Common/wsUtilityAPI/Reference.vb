' Defines the XML-serializable data classes exchanged with the wsUtilityAPI service: a credential
' record, request and response types, and a family of entity types that share audit, ownership and
' state members through the MustInherit ModelBase. Each class is a set of public read/write
' properties over private backing fields, with no logic of its own. Whatever callers assign is
' exactly what the XmlSerializer writes, in property declaration order, under the XML namespace
' named in each XmlType attribute. Responses come wrapped in the BusinessObjectOutOf classes,
' which pair an error flag, code and message with an array of results. XmlInclude attributes on
' ModelBase and ScreenFunctionbase let members and arrays declared as those bases carry derived
' instances, marked in the XML with xsi:type.
Option Strict On
Option Explicit On


Namespace wsUtilityAPI
    
    ''' <summary>
    ''' Carries credentials and session facts for a call. It does not inherit ModelBase, so none of
    ''' the audit or ownership elements appear in its XML. Nothing here checks anything:
    ''' IsAuthenticated, EmployeeID and AppServerPath hold whatever the caller or the service last
    ''' assigned. On this class and every class below, Serializable enables runtime serialization of
    ''' the private fields, DebuggerStepThrough makes the debugger step over the accessors, and
    ''' DesignerCategory("code") keeps the IDE from opening the file in a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' Private field names matter only to the runtime serialization that Serializable enables.
        ''' XML element names come from the public property names, so renaming a field breaks one
        ''' format and renaming a property breaks the other.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' Boolean and Integer members have no Specified companion, so the serializer always writes
        ''' them. An Authentication that was never filled in still sends IsAuthenticated as false
        ''' and EmployeeID as 0, and the receiver cannot tell an unset value from zero.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        Private newPasswordField As String
        
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' A plain string; nothing in this class parses it or checks it as a path.
        ''' </summary>
        Private appServerPathField As String
        
        Private isAPIUserField As Boolean
        
        ''' <summary>
        ''' A String property left as Nothing is omitted from the XML, while an empty string is
        ''' written as an empty element. On reading, an absent element leaves the property Nothing.
        ''' </summary>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Password, PasswordLevel2 and NewPassword are written as element text exactly as
        ''' assigned. This class applies no hashing or encoding, so any transformation has to happen
        ''' before the value is set.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
        
        Public Property PasswordLevel2() As String
            Get
                Return Me.passwordLevel2Field
            End Get
            Set
                Me.passwordLevel2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only a stored flag. True means some code set it or the service returned it, not that
        ''' this object verified anything.
        ''' </summary>
        Public Property IsAuthenticated() As Boolean
            Get
                Return Me.isAuthenticatedField
            End Get
            Set
                Me.isAuthenticatedField = value
            End Set
        End Property
        
        Public Property NewPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property AppServerPath() As String
            Get
                Return Me.appServerPathField
            End Get
            Set
                Me.appServerPathField = value
            End Set
        End Property
        
        Public Property IsAPIUser() As Boolean
            Get
                Return Me.isAPIUserField
            End Get
            Set
                Me.isAPIUserField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one application entry, as returned inside BusinessObjectOutOfApplication. Other
    ''' framework types are also named Application, so code outside the wsUtilityAPI namespace that
    ''' imports one of them alongside this namespace should qualify the name to avoid ambiguity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Application
        
        ''' <summary>
        ''' Matches ApplicationSearchParam.ApplicationID only by value; neither class refers to the
        ''' other.
        ''' </summary>
        Private applicationIDField As Integer
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private bActiveField As Boolean
        
        Private bExternalField As Boolean
        
        Private baseUrlField As String
        
        ''' <summary>
        ''' Holds the image bytes. When left as Nothing, the AppImage element is omitted entirely.
        ''' </summary>
        Private appImageField() As Byte
        
        Private bThirdpartyField As Boolean
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Names such as bActive, bExternal and bThirdparty are used verbatim as XML element names.
        ''' Their spelling and casing must stay as they are, or the elements no longer match.
        ''' </summary>
        Public Property bActive() As Boolean
            Get
                Return Me.bActiveField
            End Get
            Set
                Me.bActiveField = value
            End Set
        End Property
        
        Public Property bExternal() As Boolean
            Get
                Return Me.bExternalField
            End Get
            Set
                Me.bExternalField = value
            End Set
        End Property
        
        Public Property BaseUrl() As String
            Get
                Return Me.baseUrlField
            End Get
            Set
                Me.baseUrlField = value
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary writes the bytes as base64 text, which is also the serializer's default for
        ''' Byte(). Every 3 bytes become 4 characters, so a 10-byte image is padded to 12 bytes and
        ''' written as 16 characters, and large images grow the message by about a third.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property AppImage() As Byte()
            Get
                Return Me.appImageField
            End Get
            Set
                Me.appImageField = value
            End Set
        End Property
        
        Public Property bThirdparty() As Boolean
            Get
                Return Me.bThirdpartyField
            End Get
            Set
                Me.bThirdpartyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response envelope for application lookups. IsError, ErrorCode and ErrorMessage report a
    ''' failure, BusinessObjectList holds the Application results, and MetaData carries an extra
    ''' string. BusinessObjectOutOfExportFileColumn repeats this layout with a different item type,
    ''' so code that reads one can be mirrored for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfApplication
        
        ''' <summary>
        ''' BusinessObjectList is Nothing whenever the response has no such element, whatever this
        ''' flag says. Code that reads results therefore needs a Nothing check as well as a test of
        ''' this flag.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' On the wire the array becomes a BusinessObjectList element with one child per item, each
        ''' named after its type, here Application. An empty array is written as an empty wrapper
        ''' element, and a Nothing array is left out.
        ''' </summary>
        Private businessObjectListField() As Application
        
        ''' <summary>
        ''' Stored separately from the list's Length, and nothing in this class keeps the two equal.
        ''' Loops over the results should use BusinessObjectList.Length rather than this count.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' A free-form string that nothing in these classes parses.
        ''' </summary>
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As Application()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request filter for application lookups. Both members are value types with no Specified
    ''' companion, so both are always sent: a new instance sends ApplicationID 0 and bActiveOnly
    ''' False, and the service alone decides what an ID of 0 means.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ApplicationSearchParam
        
        Private applicationIDField As Integer
        
        Private bActiveOnlyField As Boolean
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property bActiveOnly() As Boolean
            Get
                Return Me.bActiveOnlyField
            End Get
            Set
                Me.bActiveOnlyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The same envelope as BusinessObjectOutOfApplication, but with ExportFileColumn items.
    ''' Because those items derive from ModelBase, the XML for each one starts with the inherited
    ''' audit and state elements before the item's own members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfExportFileColumn
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As ExportFileColumn
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As ExportFileColumn()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One column of an export file layout. Inheriting ModelBase adds the shared audit, ownership
    ''' and state members, which the serializer writes before the six members declared here.
    ''' ExportFileTypeID links the column to an ExportFileType by number only; nothing checks that
    ''' the column actually appears in that type's ExportFileColumnList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ExportFileColumn
        Inherits ModelBase
        
        Private exportFileTypeIDField As Integer
        
        ''' <summary>
        ''' Three names are kept for each column: ExportFileColumnName, ExportFileDBColumnName and
        ''' ExportFileColumnDisplayName. None is derived from another, so each must be filled in
        ''' separately.
        ''' </summary>
        Private exportFileColumnNameField As String
        
        Private exportFileDBColumnNameField As String
        
        Private exportFileColumnDisplayNameField As String
        
        ''' <summary>
        ''' A plain integer. The class neither sorts by it nor rejects duplicates, so two columns
        ''' may share a value, and ordering is left to whatever consumes the list.
        ''' </summary>
        Private orderSequenceField As Integer
        
        ''' <summary>
        ''' A flag only; nothing in these classes filters columns by it.
        ''' </summary>
        Private bUsedInFileField As Boolean
        
        Public Property ExportFileTypeID() As Integer
            Get
                Return Me.exportFileTypeIDField
            End Get
            Set
                Me.exportFileTypeIDField = value
            End Set
        End Property
        
        Public Property ExportFileColumnName() As String
            Get
                Return Me.exportFileColumnNameField
            End Get
            Set
                Me.exportFileColumnNameField = value
            End Set
        End Property
        
        Public Property ExportFileDBColumnName() As String
            Get
                Return Me.exportFileDBColumnNameField
            End Get
            Set
                Me.exportFileDBColumnNameField = value
            End Set
        End Property
        
        Public Property ExportFileColumnDisplayName() As String
            Get
                Return Me.exportFileColumnDisplayNameField
            End Get
            Set
                Me.exportFileColumnDisplayNameField = value
            End Set
        End Property
        
        Public Property OrderSequence() As Integer
            Get
                Return Me.orderSequenceField
            End Get
            Set
                Me.orderSequenceField = value
            End Set
        End Property
        
        Public Property bUsedInFile() As Boolean
            Get
                Return Me.bUsedInFileField
            End Get
            Set
                Me.bUsedInFileField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Common base for the entity types. Because it is MustInherit it is never created directly, so
    ''' any element read where ModelBase is declared must carry an xsi:type that names a concrete
    ''' class. The XmlInclude list tells the XmlSerializer which types may stand in for ModelBase. A
    ''' new subclass that must travel where ModelBase is declared has to be added to this list, or
    ''' serialization raises an InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QuickLink)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExportFileColumn)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Screen)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionGroupControl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionGroupControlBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionGroupBase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunction)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionbase)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Channel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ImportFile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Currency)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Language)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NetworkIntegrationSetup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ImportExportTemplates)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Profile)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QuickLinkTypeParameter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QuickLinkParameter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileQuickLinks)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExportFileType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProfileUser))>  _
    Public MustInherit Class ModelBase
        
        ''' <summary>
        ''' Date members default to Date.MinValue when never set. With no Specified companion that
        ''' value is still written, so a new object sends the minimum date instead of omitting the
        ''' element.
        ''' </summary>
        Private lastUpdatedDateField As Date
        
        Private createdDateField As Date
        
        Private createdUserIDField As Integer
        
        Private lastUpdatedUserIDField As Integer
        
        ''' <summary>
        ''' ObjectID and OwnerID are Long, while the derived classes' own identifiers are Integer.
        ''' Copying a Long into one of those Integer properties is a narrowing conversion: Option
        ''' Strict On forces it to be written explicitly, and CInt throws OverflowException for
        ''' values above 2,147,483,647.
        ''' </summary>
        Private objectIDField As Long
        
        Private typeIDField As Integer
        
        ''' <summary>
        ''' ModelType and Status are ReferenceData objects, so unlike the numeric members they stay
        ''' Nothing until assigned and are omitted from the XML until then.
        ''' </summary>
        Private modelTypeField As ReferenceData
        
        ''' <summary>
        ''' The property below shares its name with the ObjectState type. In the As clause VB
        ''' resolves the name to the type, so both compile side by side.
        ''' </summary>
        Private objectStateField As ObjectState
        
        ''' <summary>
        ''' OwnerID and OwnerTypeID together identify an owner by number; nothing here checks that
        ''' they refer to any real object.
        ''' </summary>
        Private ownerIDField As Long
        
        Private ownerTypeIDField As Integer
        
        Private statusField As ReferenceData
        
        Public Property LastUpdatedDate() As Date
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set
                Me.lastUpdatedDateField = value
            End Set
        End Property
        
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        Public Property CreatedUserID() As Integer
            Get
                Return Me.createdUserIDField
            End Get
            Set
                Me.createdUserIDField = value
            End Set
        End Property
        
        Public Property LastUpdatedUserID() As Integer
            Get
                Return Me.lastUpdatedUserIDField
            End Get
            Set
                Me.lastUpdatedUserIDField = value
            End Set
        End Property
        
        Public Property ObjectID() As Long
            Get
                Return Me.objectIDField
            End Get
            Set
                Me.objectIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TypeID is a plain integer that sits beside ModelType, and the two are not kept in step.
        ''' Setting one leaves the other unchanged.
        ''' </summary>
        Public Property TypeID() As Integer
            Get
                Return Me.typeIDField
            End Get
            Set
                Me.typeIDField = value
            End Set
        End Property
        
        Public Property ModelType() As ReferenceData
            Get
                Return Me.modelTypeField
            End Get
            Set
                Me.modelTypeField = value
            End Set
        End Property
        
        Public Property ObjectState() As ObjectState
            Get
                Return Me.objectStateField
            End Get
            Set
                Me.objectStateField = value
            End Set
        End Property
        
        Public Property OwnerID() As Long
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property
        
        Public Property OwnerTypeID() As Integer
            Get
                Return Me.ownerTypeIDField
            End Get
            Set
                Me.ownerTypeIDField = value
            End Set
        End Property
        
        Public Property Status() As ReferenceData
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An id, name and data-type triple that ModelBase uses for ModelType and Status. It does not
    ''' inherit ModelBase, so it carries no audit members and does not appear in the XmlInclude
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReferenceData
        
        Private idField As Integer
        
        Private nameField As String
        
        Private dataTypeField As Integer
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An integer code only; nothing in this class maps it to a .NET type.
        ''' </summary>
        Public Property DataType() As Integer
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An export file definition that holds its columns in ExportFileColumnList. Its own
    ''' ExportFileTypeID is separate from the inherited ObjectID and TypeID, and nothing links these
    ''' values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ExportFileType
        Inherits ModelBase
        
        Private exportFileTypeIDField As Integer
        
        Private exportFileFormatTypeIDField As Integer
        
        Private isActiveField As Boolean
        
        Private nameField As String
        
        ''' <summary>
        ''' Nested columns are serialized inside this object, so a type with 20 columns writes 20
        ''' full ExportFileColumn elements, each with its own ModelBase members. A Nothing list
        ''' omits the element, and an empty array writes an empty one.
        ''' </summary>
        Private exportFileColumnListField() As ExportFileColumn
        
        Public Property ExportFileTypeID() As Integer
            Get
                Return Me.exportFileTypeIDField
            End Get
            Set
                Me.exportFileTypeIDField = value
            End Set
        End Property
        
        Public Property ExportFileFormatTypeID() As Integer
            Get
                Return Me.exportFileFormatTypeIDField
            End Get
            Set
                Me.exportFileFormatTypeIDField = value
            End Set
        End Property
        
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property ExportFileColumnList() As ExportFileColumn()
            Get
                Return Me.exportFileColumnListField
            End Get
            Set
                Me.exportFileColumnListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links a profile to a user through ProfileID and UserID, with a Name string. Both ids are
    ''' plain numbers that nothing here validates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProfileUser
        Inherits ModelBase
        
        Private profileIDField As Integer
        
        Private userIDField As Integer
        
        Private nameField As String
        
        Public Property ProfileID() As Integer
            Get
                Return Me.profileIDField
            End Get
            Set
                Me.profileIDField = value
            End Set
        End Property
        
        Public Property UserID() As Integer
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Associates a profile with quick links, holding both a single QuicklinkID and a QuickLinkList
    ''' array. The two are independent, so the id need not match any item in the list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProfileQuickLinks
        Inherits ModelBase
        
        Private profileQuicklinkIDField As Integer
        
        Private profileIDField As Integer
        
        Private quicklinkIDField As Integer
        
        Private quickLinkListField() As QuickLink
        
        Public Property ProfileQuicklinkID() As Integer
            Get
                Return Me.profileQuicklinkIDField
            End Get
            Set
                Me.profileQuicklinkIDField = value
            End Set
        End Property
        
        Public Property ProfileID() As Integer
            Get
                Return Me.profileIDField
            End Get
            Set
                Me.profileIDField = value
            End Set
        End Property
        
        Public Property QuicklinkID() As Integer
            Get
                Return Me.quicklinkIDField
            End Get
            Set
                Me.quicklinkIDField = value
            End Set
        End Property
        
        Public Property QuickLinkList() As QuickLink()
            Get
                Return Me.quickLinkListField
            End Get
            Set
                Me.quickLinkListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A quick link with a name, icon, type, shortcut and parameters. IsInactive is True for an
    ''' inactive link, the opposite sense from the IsActive flags elsewhere in this namespace, so
    ''' code that copies flags between these types must invert the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QuickLink
        Inherits ModelBase
        
        Private quicklinkIDField As Integer
        
        Private quicklinkNameField As String
        
        ''' <summary>
        ''' Sent as base64 text like AppImage; a Nothing icon omits the element.
        ''' </summary>
        Private quicklinkIconField() As Byte
        
        Private isInactiveField As Boolean
        
        Private quicklinkTypeIDField As Integer
        
        ''' <summary>
        ''' Stored as free text with no format check.
        ''' </summary>
        Private quicklinkShortcutKeyField As String
        
        ''' <summary>
        ''' QuickLinkParameters holds a single parameter, and QuickLinkParametersList holds an
        ''' array. Both are serialized side by side and nothing keeps the single item inside the
        ''' list, so each caller must choose which one it reads.
        ''' </summary>
        Private quickLinkParametersField As QuickLinkParameter
        
        Private quickLinkParametersListField() As QuickLinkParameter
        
        Public Property QuicklinkID() As Integer
            Get
                Return Me.quicklinkIDField
            End Get
            Set
                Me.quicklinkIDField = value
            End Set
        End Property
        
        Public Property QuicklinkName() As String
            Get
                Return Me.quicklinkNameField
            End Get
            Set
                Me.quicklinkNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property QuicklinkIcon() As Byte()
            Get
                Return Me.quicklinkIconField
            End Get
            Set
                Me.quicklinkIconField = value
            End Set
        End Property
        
        Public Property IsInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property QuicklinkTypeID() As Integer
            Get
                Return Me.quicklinkTypeIDField
            End Get
            Set
                Me.quicklinkTypeIDField = value
            End Set
        End Property
        
        Public Property QuicklinkShortcutKey() As String
            Get
                Return Me.quicklinkShortcutKeyField
            End Get
            Set
                Me.quicklinkShortcutKeyField = value
            End Set
        End Property
        
        Public Property QuickLinkParameters() As QuickLinkParameter
            Get
                Return Me.quickLinkParametersField
            End Get
            Set
                Me.quickLinkParametersField = value
            End Set
        End Property
        
        Public Property QuickLinkParametersList() As QuickLinkParameter()
            Get
                Return Me.quickLinkParametersListField
            End Get
            Set
                Me.quickLinkParametersListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One parameter value for a quick link, linked to the link by QuicklinkID and to its
    ''' definition by QuickLinkTypeParameterID. ParameterName and Value are both strings, so numbers
    ''' or dates must be converted to text before they are assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QuickLinkParameter
        Inherits ModelBase
        
        Private quicklinkParameterIDField As Integer
        
        Private quicklinkIDField As Integer
        
        Private quickLinkTypeParameterIDField As Integer
        
        Private parameterNameField As String
        
        Private valueField As String
        
        Public Property QuicklinkParameterID() As Integer
            Get
                Return Me.quicklinkParameterIDField
            End Get
            Set
                Me.quicklinkParameterIDField = value
            End Set
        End Property
        
        Public Property QuicklinkID() As Integer
            Get
                Return Me.quicklinkIDField
            End Get
            Set
                Me.quicklinkIDField = value
            End Set
        End Property
        
        Public Property QuickLinkTypeParameterID() As Integer
            Get
                Return Me.quickLinkTypeParameterIDField
            End Get
            Set
                Me.quickLinkTypeParameterIDField = value
            End Set
        End Property
        
        Public Property ParameterName() As String
            Get
                Return Me.parameterNameField
            End Get
            Set
                Me.parameterNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside the Set block, the lowercase value is the setter's implicit argument, not this
        ''' property. VB ignores case and the argument shadows the property name, so the assignment
        ''' stores the incoming string and does not call the property again.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One option value on a profile. ProfileOptionID identifies the option and Value holds its
    ''' setting as text, while ProfileOptionName, ProfileDisplayType and ProfileReferenceTypeID
    ''' carry descriptive data alongside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProfileDetail
        Inherits ModelBase
        
        Private profileDetailIDField As Integer
        
        Private profileIDField As Integer
        
        Private profileOptionIDField As Integer
        
        Private valueField As String
        
        Private profileOptionNameField As String
        
        Private profileDisplayTypeField As String
        
        Private profileReferenceTypeIDField As Integer
        
        Public Property ProfileDetailID() As Integer
            Get
                Return Me.profileDetailIDField
            End Get
            Set
                Me.profileDetailIDField = value
            End Set
        End Property
        
        Public Property ProfileID() As Integer
            Get
                Return Me.profileIDField
            End Get
            Set
                Me.profileIDField = value
            End Set
        End Property
        
        Public Property ProfileOptionID() As Integer
            Get
                Return Me.profileOptionIDField
            End Get
            Set
                Me.profileOptionIDField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' As in QuickLinkParameter.Value, the lowercase value here is the setter's
                ' argument and not a recursive read of the property.
                Me.valueField = value
            End Set
        End Property
        
        Public Property ProfileOptionName() As String
            Get
                Return Me.profileOptionNameField
            End Get
            Set
                Me.profileOptionNameField = value
            End Set
        End Property
        
        Public Property ProfileDisplayType() As String
            Get
                Return Me.profileDisplayTypeField
            End Get
            Set
                Me.profileDisplayTypeField = value
            End Set
        End Property
        
        Public Property ProfileReferenceTypeID() As Integer
            Get
                Return Me.profileReferenceTypeIDField
            End Get
            Set
                Me.profileReferenceTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A named profile with its id and an object type code. ProfileDetail, ProfileUser and
    ''' ProfileQuickLinks refer to it through their ProfileID numbers, never by holding a Profile
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Profile
        Inherits ModelBase
        
        Private profileIDField As Integer
        
        Private objectTypeIDField As Integer
        
        Private nameField As String
        
        Public Property ProfileID() As Integer
            Get
                Return Me.profileIDField
            End Get
            Set
                Me.profileIDField = value
            End Set
        End Property
        
        Public Property ObjectTypeID() As Integer
            Get
                Return Me.objectTypeIDField
            End Get
            Set
                Me.objectTypeIDField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a parameter slot for a quick link type. QuickLinkParameter refers back to one
    ''' through QuickLinkTypeParameterID, matched by number only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QuickLinkTypeParameter
        Inherits ModelBase
        
        Private quicklinkTypeParameterIDField As Integer
        
        Private quickLinkTypeIDField As Integer
        
        Private parameterNameField As String
        
        Private displayTypeField As String
        
        Private referenceTypeIDField As Integer
        
        Private objectTypeIDField As Integer
        
        Public Property QuicklinkTypeParameterID() As Integer
            Get
                Return Me.quicklinkTypeParameterIDField
            End Get
            Set
                Me.quicklinkTypeParameterIDField = value
            End Set
        End Property
        
        Public Property QuickLinkTypeID() As Integer
            Get
                Return Me.quickLinkTypeIDField
            End Get
            Set
                Me.quickLinkTypeIDField = value
            End Set
        End Property
        
        Public Property ParameterName() As String
            Get
                Return Me.parameterNameField
            End Get
            Set
                Me.parameterNameField = value
            End Set
        End Property
        
        Public Property DisplayType() As String
            Get
                Return Me.displayTypeField
            End Get
            Set
                Me.displayTypeField = value
            End Set
        End Property
        
        Public Property ReferenceTypeID() As Integer
            Get
                Return Me.referenceTypeIDField
            End Get
            Set
                Me.referenceTypeIDField = value
            End Set
        End Property
        
        Public Property ObjectTypeID() As Integer
            Get
                Return Me.objectTypeIDField
            End Get
            Set
                Me.objectTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Names a file and its import type code. Only the name is carried, never the file content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ImportFile
        Inherits ModelBase
        
        ''' <summary>
        ''' Just a name string; this class does no path handling and checks nothing about the file.
        ''' </summary>
        Private fileNameField As String
        
        Private importTypeIDField As Integer
        
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        Public Property ImportTypeID() As Integer
            Get
                Return Me.importTypeIDField
            End Get
            Set
                Me.importTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a named template as raw bytes in Template, which are sent as base64 text; a 300-byte
    ''' template becomes 400 characters in the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ImportExportTemplates
        Inherits ModelBase
        
        Private templateNameField As String
        
        Private templateField() As Byte
        
        Public Property TemplateName() As String
            Get
                Return Me.templateNameField
            End Get
            Set
                Me.templateNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Template() As Byte()
            Get
                Return Me.templateField
            End Get
            Set
                Me.templateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A network id, a connection type code and an active flag. All three are value types, so all
    ''' are sent even when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NetworkIntegrationSetup
        Inherits ModelBase
        
        Private networkIDField As Integer
        
        Private connectionTypeIDField As Integer
        
        Private bActiveField As Boolean
        
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
            End Set
        End Property
        
        Public Property ConnectionTypeID() As Integer
            Get
                Return Me.connectionTypeIDField
            End Get
            Set
                Me.connectionTypeIDField = value
            End Set
        End Property
        
        Public Property bActive() As Boolean
            Get
                Return Me.bActiveField
            End Get
            Set
                Me.bActiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A language entry with a culture code string. Nothing here checks CultureCode against the
    ''' framework's culture list, and isDefault keeps its lowercase element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Language
        Inherits ModelBase
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private cultureCodeField As String
        
        Private isDefaultField As Boolean
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property CultureCode() As String
            Get
                Return Me.cultureCodeField
            End Get
            Set
                Me.cultureCodeField = value
            End Set
        End Property
        
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A currency with a name, a symbol and a base-currency flag; nothing here prevents two
    ''' instances from both setting IsBaseCurrency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Currency
        Inherits ModelBase
        
        Private nameField As String
        
        Private symbolField As String
        
        Private isBaseCurrencyField As Boolean
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Symbol() As String
            Get
                Return Me.symbolField
            End Get
            Set
                Me.symbolField = value
            End Set
        End Property
        
        Public Property IsBaseCurrency() As Boolean
            Get
                Return Me.isBaseCurrencyField
            End Get
            Set
                Me.isBaseCurrencyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bundles three arrays declared with base item types: ScreenFunction, ScreenFunctionGroup and
    ''' ScreenFunctionGroupControl. The property names are singular, but each holds an array.
    ''' Because the declared item types are bases, items of derived types named in XmlInclude are
    ''' written with an xsi:type attribute and read back as that derived type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScreenFunctionDetail
        Inherits ModelBase
        
        ''' <summary>
        ''' A Nothing array omits the ScreenFunction element entirely, while an array of 2 items
        ''' writes a wrapper element with 2 children.
        ''' </summary>
        Private screenFunctionField() As ScreenFunctionbase
        
        Private screenFunctionGroupField() As ScreenFunctionGroupBase
        
        Private screenFunctionGroupControlField() As ScreenFunctionGroupControlBase
        
        Public Property ScreenFunction() As ScreenFunctionbase()
            Get
                Return Me.screenFunctionField
            End Get
            Set
                Me.screenFunctionField = value
            End Set
        End Property
        
        Public Property ScreenFunctionGroup() As ScreenFunctionGroupBase()
            Get
                Return Me.screenFunctionGroupField
            End Get
            Set
                Me.screenFunctionGroupField = value
            End Set
        End Property
        
        Public Property ScreenFunctionGroupControl() As ScreenFunctionGroupControlBase()
            Get
                Return Me.screenFunctionGroupControlField
            End Get
            Set
                Me.screenFunctionGroupControlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base record for a screen function. Its XmlInclude of ScreenFunction lets arrays declared as
    ''' ScreenFunctionbase, such as ScreenFunctionDetail.ScreenFunction, carry ScreenFunction
    ''' instances. The d-prefixed members and the lowercase b in the class name are used verbatim as
    ''' XML names, so renaming them changes the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunction))>  _
    Public Class ScreenFunctionbase
        Inherits ModelBase
        
        ''' <summary>
        ''' ScreenFunctionID identifies the function, while dChannelID and dScreenID hold numbers
        ''' for its channel and screen. dScreenName is stored beside dScreenID, and nothing keeps
        ''' the two consistent.
        ''' </summary>
        Private screenFunctionIDField As Integer
        
        Private dChannelIDField As Integer
        
        Private dScreenIDField As Integer
        
        Private dScreenNameField As String
        
        Private dScreenIsSequenceAvailableField As Boolean
        
        Private screenFunctionNameField As String
        
        ''' <summary>
        ''' A string naming a control; nothing here resolves it to an actual control.
        ''' </summary>
        Private screenFunctionApplicationControlNameField As String
        
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' A plain integer. dScreenIsSequenceAvailable is a separate flag, and this class neither
        ''' checks one against the other nor orders items by this number.
        ''' </summary>
        Private screenFunctionSequenceNoField As Integer
        
        Public Property ScreenFunctionID() As Integer
            Get
                Return Me.screenFunctionIDField
            End Get
            Set
                Me.screenFunctionIDField = value
            End Set
        End Property
        
        Public Property dChannelID() As Integer
            Get
                Return Me.dChannelIDField
            End Get
            Set
                Me.dChannelIDField = value
            End Set
        End Property
        
        Public Property dScreenID() As Integer
            Get
                Return Me.dScreenIDField
            End Get
            Set
                Me.dScreenIDField = value
            End Set
        End Property
        
        Public Property dScreenName() As String
            Get
                Return Me.dScreenNameField
            End Get
            Set
                Me.dScreenNameField = value
            End Set
        End Property
        
        Public Property dScreenIsSequenceAvailable() As Boolean
            Get
                Return Me.dScreenIsSequenceAvailableField
            End Get
            Set
                Me.dScreenIsSequenceAvailableField = value
            End Set
        End Property
        
        Public Property ScreenFunctionName() As String
            Get
                Return Me.screenFunctionNameField
            End Get
            Set
                Me.screenFunctionNameField = value
            End Set
        End Property
        
        Public Property ScreenFunctionApplicationControlName() As String
            Get
                Return Me.screenFunctionApplicationControlNameField
            End Get
            Set
                Me.screenFunctionApplicationControlNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for an active function, as in ExportFileType, and unlike QuickLink.IsInactive.
        ''' </summary>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property ScreenFunctionSequenceNo() As Integer
            Get
                Return Me.screenFunctionSequenceNoField
            End Get
            Set
                Me.screenFunctionSequenceNoField = value
            End Set
        End Property
    End Class
    
End Namespace
