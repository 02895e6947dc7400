' Holds XML-serializable data classes for a stock API: a product search filter, two reply wrappers
' and a family of records that derive from ModelBase. None of the types has logic beyond storing
' values. Each property reads and writes its own private field with no checks, so values pass
' through to XmlSerializer exactly as set. A caller fills a ProductSearchParam and serializes it.
' Replies are read into a BusinessObjectOutOf… wrapper, whose BusinessObjectList array holds the
' records. The XmlInclude lists on ModelBase and Product let records travel through base-typed
' members and still come back as their concrete class.
Namespace wsStockAPI

    ''' <summary>
    ''' Filter object for product searches. XmlSerializer matches elements by property name and by
    ''' the namespace given in XmlTypeAttribute. Renaming a property or changing the namespace
    ''' therefore changes the XML. Incoming elements that no longer match are ignored and their
    ''' fields keep their defaults. SerializableAttribute opts the class into runtime serialization,
    ''' which works on the private fields rather than the properties, so field renames matter there
    ''' too. DebuggerStepThroughAttribute makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProductSearchParam

        ''' <summary>
        ''' Integer fields default to 0. With no companion Specified flag, XmlSerializer always
        ''' writes them, so a filter that is never set reaches the XML as 0 rather than being left
        ''' out.
        ''' </summary>
        Private supplierIDField As Integer

        Private siteIDField As Integer

        ''' <summary>
        ''' Booleans default to False and are always written, so the XML cannot tell an unset flag
        ''' from one set to False.
        ''' </summary>
        Private bOnlyTangibleField As Boolean

        ''' <summary>
        ''' For String fields, Nothing makes XmlSerializer leave the element out entirely, while an
        ''' empty string still produces an empty element. Callers who want a filter absent should
        ''' leave it as Nothing rather than assign an empty string.
        ''' </summary>
        Private accountCodeField As String

        Private bIsActiveField As Boolean

        Private categoryIDField As Integer

        Private departmentIDField As Integer

        Private manufactureIDField As Integer

        ''' <summary>
        ''' Stored verbatim with no trimming or wildcard handling. Any matching rule lives wherever
        ''' the XML is read.
        ''' </summary>
        Private searchStringField As String

        Private locationIDField As Integer

        Private isMobileLocationField As Boolean

        Private dealerIDField As Integer

        Private applicationIDField As Integer

        ''' <summary>
        ''' Unlike AddedAfterDate and ModifiedAfterDate, this is a plain Date, so it cannot be
        ''' absent. An unset value is Date.MinValue and is written out as that value.
        ''' </summary>
        Private effectiveDateField As Date

        Private customerTypeIDField As Integer

        Private countryIDField As Integer

        ''' <summary>
        ''' Nothing omits the element. Otherwise XmlSerializer writes a ProductID wrapper with one
        ''' child element per entry, named after the element type (long). An empty array produces an
        ''' empty wrapper, which is different from omitting the element.
        ''' </summary>
        Private productIDField() As Long

        ''' <summary>
        ''' Kept independent of the ProductID array. Neither is derived from the other, so a caller
        ''' can set both with different contents and both are sent as given.
        ''' </summary>
        Private productIDListField As String

        Private nameField As String

        ''' <summary>
        ''' Nullable so that "no lower bound" can be stated. How that state appears in XML is set by
        ''' the IsNullable attribute on the property.
        ''' </summary>
        Private addedAfterDateField As System.Nullable(Of Date)

        Private modifiedAfterDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' Like ProductIDList, this is a free-form string next to a single Integer DepartmentID.
        ''' Both are sent, and nothing chooses one over the other.
        ''' </summary>
        Private departmentIDListField As String

        Private categoryIDListField As String

        ''' <summary>
        ''' Plain flag, always serialized; the class itself attaches no behavior to it.
        ''' </summary>
        Private isOnlyCountField As Boolean

        ''' <summary>
        ''' NoOfRecords, PageSize and PageNumber all default to 0 and are never range-checked. A
        ''' negative page number or a page size of 0 is serialized exactly as set.
        ''' </summary>
        Private noOfRecordsField As Integer

        Private pageSizeField As Integer

        Private pageNumberField As Integer

        Public Property SupplierID() As Integer
            Get
                Return Me.supplierIDField
            End Get
            Set
                Me.supplierIDField = value
            End Set
        End Property

        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property

        Public Property bOnlyTangible() As Boolean
            Get
                Return Me.bOnlyTangibleField
            End Get
            Set
                Me.bOnlyTangibleField = value
            End Set
        End Property

        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property

        Public Property bIsActive() As Boolean
            Get
                Return Me.bIsActiveField
            End Get
            Set
                Me.bIsActiveField = value
            End Set
        End Property

        Public Property CategoryID() As Integer
            Get
                Return Me.categoryIDField
            End Get
            Set
                Me.categoryIDField = value
            End Set
        End Property

        Public Property DepartmentID() As Integer
            Get
                Return Me.departmentIDField
            End Get
            Set
                Me.departmentIDField = value
            End Set
        End Property

        Public Property ManufactureID() As Integer
            Get
                Return Me.manufactureIDField
            End Get
            Set
                Me.manufactureIDField = value
            End Set
        End Property

        Public Property SearchString() As String
            Get
                Return Me.searchStringField
            End Get
            Set
                Me.searchStringField = value
            End Set
        End Property

        Public Property LocationID() As Integer
            Get
                Return Me.locationIDField
            End Get
            Set
                Me.locationIDField = value
            End Set
        End Property

        Public Property IsMobileLocation() As Boolean
            Get
                Return Me.isMobileLocationField
            End Get
            Set
                Me.isMobileLocationField = value
            End Set
        End Property

        Public Property DealerID() As Integer
            Get
                Return Me.dealerIDField
            End Get
            Set
                Me.dealerIDField = value
            End Set
        End Property

        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property

        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property

        Public Property CustomerTypeID() As Integer
            Get
                Return Me.customerTypeIDField
            End Get
            Set
                Me.customerTypeIDField = value
            End Set
        End Property

        Public Property CountryID() As Integer
            Get
                Return Me.countryIDField
            End Get
            Set
                Me.countryIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored array reference itself. Changes a caller makes to its elements after
        ''' assignment appear in this object and in any later serialization.
        ''' </summary>
        Public Property ProductID() As Long()
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property

        Public Property ProductIDList() As String
            Get
                Return Me.productIDListField
            End Get
            Set
                Me.productIDListField = value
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
        ''' IsNullable:=true changes how Nothing is written. Instead of being dropped, the element
        ''' is emitted with xsi:nil="true". For example, AddedAfterDate = Nothing produces an empty
        ''' AddedAfterDate element carrying xsi:nil, and reading that element back yields Nothing. A
        ''' Date value is written as an xs:dateTime string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AddedAfterDate() As System.Nullable(Of Date)
            Get
                Return Me.addedAfterDateField
            End Get
            Set
                Me.addedAfterDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nil handling as AddedAfterDate. Because of it, both bounds always appear in the
        ''' XML, either with a value or marked nil, unlike the String filters, which vanish when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ModifiedAfterDate() As System.Nullable(Of Date)
            Get
                Return Me.modifiedAfterDateField
            End Get
            Set
                Me.modifiedAfterDateField = value
            End Set
        End Property

        Public Property DepartmentIDList() As String
            Get
                Return Me.departmentIDListField
            End Get
            Set
                Me.departmentIDListField = value
            End Set
        End Property

        Public Property CategoryIDList() As String
            Get
                Return Me.categoryIDListField
            End Get
            Set
                Me.categoryIDListField = value
            End Set
        End Property

        ''' <summary>
        ''' Only a stored flag. Whatever count-only reply it selects is produced elsewhere and would
        ''' arrive in a wrapper's ActualRecordsCount rather than be computed here.
        ''' </summary>
        Public Property IsOnlyCount() As Boolean
            Get
                Return Me.isOnlyCountField
            End Get
            Set
                Me.isOnlyCountField = value
            End Set
        End Property

        ''' <summary>
        ''' NoOfRecords has no link to PageSize or PageNumber in this class. Setting one does not
        ''' adjust the others.
        ''' </summary>
        Public Property NoOfRecords() As Integer
            Get
                Return Me.noOfRecordsField
            End Get
            Set
                Me.noOfRecordsField = value
            End Set
        End Property

        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property

        Public Property PageNumber() As Integer
            Get
                Return Me.pageNumberField
            End Get
            Set
                Me.pageNumberField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of an error list: an Integer ID paired with a message string. It does not inherit
    ''' ModelBase, so it has none of the audit or ownership members. It appears only as the element
    ''' type of BusinessObjectOutOfErrorResult.BusinessObjectList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ErrorResult

        ''' <summary>
        ''' Defaults to 0 when the element is missing from incoming XML, so 0 cannot be told apart
        ''' from an absent ID.
        ''' </summary>
        Private idField As Integer

        Private errorMessageField As String

        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
    End Class

    ''' <summary>
    ''' Reply wrapper whose list element type is ErrorResult. It has the same six members as
    ''' BusinessObjectOutOfProductImage, but the two share no base class, so code handling both must
    ''' treat each type separately. IsError, ErrorCode and ErrorMessage are independent fields.
    ''' Nothing enforces that an error flag comes with a code or message, or that a failed reply has
    ''' an empty list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfErrorResult

        ''' <summary>
        ''' Defaults to False. A reply missing this element therefore reads as not an error, even if
        ''' ErrorCode or ErrorMessage were filled.
        ''' </summary>
        Private isErrorField As Boolean

        Private errorCodeField As Integer

        Private errorMessageField As String

        ''' <summary>
        ''' After deserialization this is Nothing when the reply had no list element, and an empty
        ''' array when it had an empty one. Test for Nothing before using Length or iterating.
        ''' </summary>
        Private businessObjectListField() As ErrorResult

        ''' <summary>
        ''' A separate value from BusinessObjectList.Length, and neither is checked against the
        ''' other. For example, a reply with 2 list entries and ActualRecordsCount 40 is stored as
        ''' is, which lets a count describe more rows than one page holds.
        ''' </summary>
        Private actualRecordsCountField As Integer

        ''' <summary>
        ''' Opaque string; no parsing or format is applied here.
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

        Public Property BusinessObjectList() As ErrorResult()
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
    ''' Same envelope shape as BusinessObjectOutOfErrorResult, but the list holds ProductImage
    ''' records. Each element is read as a ProductImage, including the ModelBase members it
    ''' inherits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfProductImage

        ''' <summary>
        ''' As in the error wrapper, this flag, ErrorCode and ErrorMessage are stored independently,
        ''' and a missing element leaves IsError False.
        ''' </summary>
        Private isErrorField As Boolean

        Private errorCodeField As Integer

        Private errorMessageField As String

        ''' <summary>
        ''' Nothing versus an empty array follows the same rules as in
        ''' BusinessObjectOutOfErrorResult. Check for Nothing before indexing.
        ''' </summary>
        Private businessObjectListField() As ProductImage

        ''' <summary>
        ''' Not derived from the list length. Code that pages through images should rely on this
        ''' value only as far as the reply fills it in.
        ''' </summary>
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

        Public Property BusinessObjectList() As ProductImage()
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
    ''' Image record deriving from ModelBase. A serialized instance carries the audit and ownership
    ''' members of the base class in addition to the six members declared here. It is one of the
    ''' types in ModelBase's XmlInclude list, so it can also be carried through a ModelBase-typed
    ''' reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProductImage
        Inherits ModelBase

        ''' <summary>
        ''' An Integer, whereas ModelBase.ObjectID and ProductSearchParam.ProductID entries are
        ''' Long. Moving an ID from those into this field is a narrowing conversion. For example,
        ''' 3000000000 exceeds Integer.MaxValue (2147483647), so CInt throws OverflowException.
        ''' </summary>
        Private productIDField As Integer

        Private imageTypeIDField As Integer

        Private imageNameField As String

        ''' <summary>
        ''' No rule here limits how many images for one ProductID may have bDefault set. Several
        ''' True values, or none, deserialize without complaint.
        ''' </summary>
        Private bDefaultField As Boolean

        ''' <summary>
        ''' CustomerTypeID and ApplicationID repeat the names of ProductSearchParam filters but are
        ''' stored per image. Nothing here copies or compares them.
        ''' </summary>
        Private customerTypeIDField As Integer

        Private applicationIDField As Integer

        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property

        Public Property ImageTypeID() As Integer
            Get
                Return Me.imageTypeIDField
            End Get
            Set
                Me.imageTypeIDField = value
            End Set
        End Property

        Public Property ImageName() As String
            Get
                Return Me.imageNameField
            End Get
            Set
                Me.imageNameField = value
            End Set
        End Property

        Public Property bDefault() As Boolean
            Get
                Return Me.bDefaultField
            End Get
            Set
                Me.bDefaultField = value
            End Set
        End Property

        Public Property CustomerTypeID() As Integer
            Get
                Return Me.customerTypeIDField
            End Get
            Set
                Me.customerTypeIDField = value
            End Set
        End Property

        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Abstract root of the record types; MustInherit stops XmlSerializer, or anyone, from creating
    ''' a bare ModelBase. Each XmlInclude names a derived type the serializer must know in advance,
    ''' so a ModelBase-typed reference can be written and read as its concrete class via xsi:type. A
    ''' new subclass sent through such a reference but missing from this list makes XmlSerializer
    ''' throw InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Product)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Supplier)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductDepartment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Address)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountCodes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Manufacturer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Location)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Inventory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackableFormats)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductImage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackableItemNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackableItem))>  _
    Public MustInherit Class ModelBase

        ''' <summary>
        ''' Both audit dates are plain Date values. When unset they default to Date.MinValue and are
        ''' still serialized, so an unset date looks like a real value in the XML.
        ''' </summary>
        Private lastUpdatedDateField As Date

        Private createdDateField As Date

        ''' <summary>
        ''' CreatedUserID and LastUpdatedUserID default to 0 and are never filled automatically.
        ''' Nothing here stamps users or dates when a property changes.
        ''' </summary>
        Private createdUserIDField As Integer

        Private lastUpdatedUserIDField As Integer

        ''' <summary>
        ''' Long, unlike the Integer IDs in several subclasses such as ProductImage.ProductID.
        ''' Copying an ObjectID into those fields narrows it and overflows above Integer.MaxValue.
        ''' </summary>
        Private objectIDField As Long

        Private typeIDField As Integer

        ''' <summary>
        ''' Nested ReferenceData is written as a child element with its own ID, Name and DataType.
        ''' When the field is Nothing, the whole child element is left out.
        ''' </summary>
        Private modelTypeField As ReferenceData

        Private objectStateField As ObjectState

        ''' <summary>
        ''' OwnerID is Long while OwnerTypeID is Integer. The pair is stored independently, and
        ''' nothing checks that an owner ID comes with a type.
        ''' </summary>
        Private ownerIDField As Long

        Private ownerTypeIDField As Integer

        ''' <summary>
        ''' Like ModelType, this is a ReferenceData reference that may be Nothing after
        ''' deserialization. Read Status.ID only after a Nothing check.
        ''' </summary>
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

        Public Property TypeID() As Integer
            Get
                Return Me.typeIDField
            End Get
            Set
                Me.typeIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored reference, not a copy. Changing its Name through this property
        ''' changes the ModelBase's own data.
        ''' </summary>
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
    ''' Generic lookup triple used for many members here, such as ModelType, Status, Inventory.Site
    ''' and most of Product's category-like fields. It does not inherit ModelBase, so it has no
    ''' audit data. Its DataType is a plain Integer, unlike TrackableFormats.DataType, which is
    ''' itself a ReferenceData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReferenceData

        ''' <summary>
        ''' All three fields are independent. Two ReferenceData instances with the same ID but
        ''' different Names are not reconciled anywhere in these classes.
        ''' </summary>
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
    ''' Format record deriving from ModelBase. MinLength and MaxLength are never compared: a
    ''' MinLength of 10 with a MaxLength of 5 is stored and serialized unchanged. DataType (a
    ''' ReferenceData) and DataTypeName (a String) are filled separately, so the name is not read
    ''' from DataType.Name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableFormats
        Inherits ModelBase

        ''' <summary>
        ''' Nested ReferenceData that may be Nothing after deserialization. TrackableFormatType is a
        ''' separate String field, and the two are not kept in step.
        ''' </summary>
        Private trackableFormatField As ReferenceData

        Private minLengthField As Integer

        Private maxLengthField As Integer

        Private nameField As String

        Private dataTypeField As ReferenceData

        Private dataTypeNameField As String

        Private descriptionField As String

        Private trackableFormatTypeField As String

        ''' <summary>
        ''' Plain flag, always serialized, defaulting to False when absent from incoming XML.
        ''' </summary>
        Private isEnteredAtPOSField As Boolean

        Public Property TrackableFormat() As ReferenceData
            Get
                Return Me.trackableFormatField
            End Get
            Set
                Me.trackableFormatField = value
            End Set
        End Property

        Public Property MinLength() As Integer
            Get
                Return Me.minLengthField
            End Get
            Set
                Me.minLengthField = value
            End Set
        End Property

        Public Property MaxLength() As Integer
            Get
                Return Me.maxLengthField
            End Get
            Set
                Me.maxLengthField = value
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

        Public Property DataType() As ReferenceData
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property

        Public Property DataTypeName() As String
            Get
                Return Me.dataTypeNameField
            End Get
            Set
                Me.dataTypeNameField = value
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

        Public Property TrackableFormatType() As String
            Get
                Return Me.trackableFormatTypeField
            End Get
            Set
                Me.trackableFormatTypeField = value
            End Set
        End Property

        Public Property IsEnteredAtPOS() As Boolean
            Get
                Return Me.isEnteredAtPOSField
            End Get
            Set
                Me.isEnteredAtPOSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Full location record deriving from ModelBase, used as the type of Inventory.Location.
    ''' Product.Location is a ReferenceData instead, so moving a location between a Product and an
    ''' Inventory means converting between the two shapes by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Location
        Inherits ModelBase

        Private nameField As String

        ''' <summary>
        ''' All four flags default to False and are always written. IsAvailableForSale,
        ''' IsMobileLocation, IsActive and IsDefault are independent, so no combination is rejected.
        ''' </summary>
        Private isAvailableForSaleField As Boolean

        Private isMobileLocationField As Boolean

        Private isActiveField As Boolean

        Private isDefaultField As Boolean

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property IsAvailableForSale() As Boolean
            Get
                Return Me.isAvailableForSaleField
            End Get
            Set
                Me.isAvailableForSaleField = value
            End Set
        End Property

        Public Property IsMobileLocation() As Boolean
            Get
                Return Me.isMobileLocationField
            End Get
            Set
                Me.isMobileLocationField = value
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

        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Stock record deriving from ModelBase. The quantity fields are all stored values. In
    ''' particular, AvailableQtyForSale is not computed from QtyInStock, QtyReserved or the pools,
    ''' so any arithmetic relation between them holds only if whoever fills the record keeps it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Inventory
        Inherits ModelBase

        Private isDefaultField As Boolean

        ''' <summary>
        ''' Serializing an Inventory writes the whole nested Product, including its picture byte
        ''' arrays and nested Supplier when present. A list of Inventory records can therefore be
        ''' much larger than the quantities alone suggest.
        ''' </summary>
        Private productField As Product

        ''' <summary>
        ''' Integer here, whereas Product.QtyInStock is Decimal. Converting the Product value with
        ''' CInt rounds half to even: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private qtyInStockField As Integer

        Private qtyOnOrderField As Integer

        Private qtyOnLoanField As Integer

        Private availableQtyForSaleField As Integer

        Private qtyReservedField As Integer

        Private qtyReturnPoolField As Integer

        ''' <summary>
        ''' Site is a ReferenceData lookup, while Location is a full Location record. Either may be
        ''' Nothing independently after deserialization.
        ''' </summary>
        Private siteField As ReferenceData

        Private locationField As Location

        Private qtyRepairPoolField As Integer

        Private qtyLostPoolField As Integer

        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property

        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property

        Public Property QtyInStock() As Integer
            Get
                Return Me.qtyInStockField
            End Get
            Set
                Me.qtyInStockField = value
            End Set
        End Property

        Public Property QtyOnOrder() As Integer
            Get
                Return Me.qtyOnOrderField
            End Get
            Set
                Me.qtyOnOrderField = value
            End Set
        End Property

        Public Property QtyOnLoan() As Integer
            Get
                Return Me.qtyOnLoanField
            End Get
            Set
                Me.qtyOnLoanField = value
            End Set
        End Property

        Public Property AvailableQtyForSale() As Integer
            Get
                Return Me.availableQtyForSaleField
            End Get
            Set
                Me.availableQtyForSaleField = value
            End Set
        End Property

        Public Property QtyReserved() As Integer
            Get
                Return Me.qtyReservedField
            End Get
            Set
                Me.qtyReservedField = value
            End Set
        End Property

        Public Property QtyReturnPool() As Integer
            Get
                Return Me.qtyReturnPoolField
            End Get
            Set
                Me.qtyReturnPoolField = value
            End Set
        End Property

        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property

        Public Property Location() As Location
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property

        Public Property QtyRepairPool() As Integer
            Get
                Return Me.qtyRepairPoolField
            End Get
            Set
                Me.qtyRepairPoolField = value
            End Set
        End Property

        Public Property QtyLostPool() As Integer
            Get
                Return Me.qtyLostPoolField
            End Get
            Set
                Me.qtyLostPoolField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Product record deriving from ModelBase. Its own XmlInclude list repeats two types also
    ''' listed on ModelBase, so a Product-typed member such as Inventory.Product can carry either
    ''' subclass and come back as it. Without the entry here, serializing such a subclass through a
    ''' Product-typed reference fails even though ModelBase lists it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProductTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationProduct))>  _
    Public Class Product
        Inherits ModelBase

        ''' <summary>
        ''' ProductTypeName is a free string, kept apart from ModelBase.ModelType and TypeID. None
        ''' of the three is derived from another.
        ''' </summary>
        Private productTypeNameField As String

        Private productCodeField As String

        Private productNameField As String

        Private productDescriptionField As String

        ''' <summary>
        ''' Category, department and manufacturer are ReferenceData references, while
        ''' ProductSearchParam filters by Integer CategoryID, DepartmentID and ManufactureID.
        ''' Matching a product to a filter means comparing against the nested ID after a Nothing
        ''' check.
        ''' </summary>
        Private productCategoryField As ReferenceData

        Private productDepartmentField As ReferenceData

        Private manufacturerField As ReferenceData

        Private accountCodeField As String

        Private costAccountCodeField As String

        ''' <summary>
        ''' Nested Supplier, itself a ModelBase with its own nested Address. When set, all of that
        ''' is written inside this product's element.
        ''' </summary>
        Private defaultSupplierField As Supplier

        ''' <summary>
        ''' Prices are Decimal, so values such as 19.99 keep their exact digits through XML
        ''' (xs:decimal) without floating-point drift. Nothing relates SellingPrice, DealerPrice,
        ''' DealerSpecialPrice and CostPrice to each other.
        ''' </summary>
        Private sellingPriceField As Decimal

        Private dealerPriceField As Decimal

        Private dealerSpecialPriceField As Decimal

        Private isActiveField As Boolean

        ''' <summary>
        ''' Stored as given. This class applies it to no price, so any tax calculation happens
        ''' elsewhere.
        ''' </summary>
        Private taxRateField As Decimal

        Private taxGroupField As ReferenceData

        Private costPriceField As Decimal

        ''' <summary>
        ''' Decimal here but Integer in Inventory.QtyInStock. See the rounding note there when
        ''' moving values between them.
        ''' </summary>
        Private qtyInStockField As Decimal

        Private connectabilityTypeField As ReferenceData

        Private isTrackableField As Boolean

        Private productCountryField As ReferenceData

        Private productClassField As ReferenceData

        Private modelField As String

        Private makeField As String

        ''' <summary>
        ''' The base64Binary data type makes XmlSerializer write the bytes as base64 text, about
        ''' four characters for every three bytes. For example, a 30,000-byte picture becomes 40,000
        ''' characters. Nothing omits the element.
        ''' </summary>
        Private basicPictureField() As Byte

        ''' <summary>
        ''' Same base64 encoding as BasicPicture. The two arrays are independent, and setting one
        ''' does not resize or derive the other.
        ''' </summary>
        Private webPictureField() As Byte

        Private isSharerTariffField As Boolean

        Private replenishingFormulaField As ReferenceData

        ''' <summary>
        ''' Location and Site are ReferenceData lookups here, in contrast to Inventory, where
        ''' Location is a full Location record.
        ''' </summary>
        Private locationField As ReferenceData

        Private siteField As ReferenceData

        ''' <summary>
        ''' Stored, not computed from QtyInStock. The two may differ or disagree with the Inventory
        ''' records for the same product.
        ''' </summary>
        Private qtyAvailableForSaleField As Decimal

        ''' <summary>
        ''' HandsetOption (Integer) and HandsetOptionValue (String) are set separately. Neither is
        ''' looked up from the other.
        ''' </summary>
        Private handsetOptionField As Integer

        Private restockingFeeField As Decimal

        Private handsetOptionValueField As String

        Private excludeFromForecastField As Boolean

        Private excludeFromKeyIndicatorField As Boolean

        ''' <summary>
        ''' ReorderQuantity, MinimumQuantity and MaximumQuantity are never cross-checked. A minimum
        ''' of 50 with a maximum of 10 serializes unchanged, and all three default to 0.
        ''' </summary>
        Private reorderQuantityField As Integer

        Private minimumQuantityField As Integer

        Private maximumQuantityField As Integer

        ''' <summary>
        ''' Decimal like the prices, and likewise not tied to any other amount in the class.
        ''' </summary>
        Private monthlyChargeField As Decimal

        Private assessmentCodeField As String

        Private assessmentRatingField As String

        Private tariffProfitabilityField As ReferenceData

        Private bonusBandField As ReferenceData

        Private isOwnProductField As Boolean

        ''' <summary>
        ''' ApplicationID, DealerID and EffectiveDate mirror filters in ProductSearchParam but are
        ''' stored per product. EffectiveDate, as a plain Date, defaults to Date.MinValue when
        ''' unset.
        ''' </summary>
        Private applicationIDField As Integer

        Private dealerIDField As Integer

        Private effectiveDateField As Date

        Private returnReasonIDField As Integer

        Public Property ProductTypeName() As String
            Get
                Return Me.productTypeNameField
            End Get
            Set
                Me.productTypeNameField = value
            End Set
        End Property

        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property

        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property

        Public Property ProductDescription() As String
            Get
                Return Me.productDescriptionField
            End Get
            Set
                Me.productDescriptionField = value
            End Set
        End Property

        Public Property ProductCategory() As ReferenceData
            Get
                Return Me.productCategoryField
            End Get
            Set
                Me.productCategoryField = value
            End Set
        End Property

        Public Property ProductDepartment() As ReferenceData
            Get
                Return Me.productDepartmentField
            End Get
            Set
                Me.productDepartmentField = value
            End Set
        End Property

        Public Property Manufacturer() As ReferenceData
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property

        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property

        Public Property CostAccountCode() As String
            Get
                Return Me.costAccountCodeField
            End Get
            Set
                Me.costAccountCodeField = value
            End Set
        End Property

        Public Property DefaultSupplier() As Supplier
            Get
                Return Me.defaultSupplierField
            End Get
            Set
                Me.defaultSupplierField = value
            End Set
        End Property

        Public Property SellingPrice() As Decimal
            Get
                Return Me.sellingPriceField
            End Get
            Set
                Me.sellingPriceField = value
            End Set
        End Property

        Public Property DealerPrice() As Decimal
            Get
                Return Me.dealerPriceField
            End Get
            Set
                Me.dealerPriceField = value
            End Set
        End Property

        Public Property DealerSpecialPrice() As Decimal
            Get
                Return Me.dealerSpecialPriceField
            End Get
            Set
                Me.dealerSpecialPriceField = value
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

        Public Property TaxRate() As Decimal
            Get
                Return Me.taxRateField
            End Get
            Set
                Me.taxRateField = value
            End Set
        End Property

        Public Property TaxGroup() As ReferenceData
            Get
                Return Me.taxGroupField
            End Get
            Set
                Me.taxGroupField = value
            End Set
        End Property

        Public Property CostPrice() As Decimal
            Get
                Return Me.costPriceField
            End Get
            Set
                Me.costPriceField = value
            End Set
        End Property

        Public Property QtyInStock() As Decimal
            Get
                Return Me.qtyInStockField
            End Get
            Set
                Me.qtyInStockField = value
            End Set
        End Property

        Public Property ConnectabilityType() As ReferenceData
            Get
                Return Me.connectabilityTypeField
            End Get
            Set
                Me.connectabilityTypeField = value
            End Set
        End Property

        Public Property IsTrackable() As Boolean
            Get
                Return Me.isTrackableField
            End Get
            Set
                Me.isTrackableField = value
            End Set
        End Property

        Public Property ProductCountry() As ReferenceData
            Get
                Return Me.productCountryField
            End Get
            Set
                Me.productCountryField = value
            End Set
        End Property

        Public Property ProductClass() As ReferenceData
            Get
                Return Me.productClassField
            End Get
            Set
                Me.productClassField = value
            End Set
        End Property

        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property

        Public Property Make() As String
            Get
                Return Me.makeField
            End Get
            Set
                Me.makeField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType base64Binary is what turns the Byte array into base64 text. Without it the XML
        ''' form of the picture changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property BasicPicture() As Byte()
            Get
                Return Me.basicPictureField
            End Get
            Set
                Me.basicPictureField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property WebPicture() As Byte()
            Get
                Return Me.webPictureField
            End Get
            Set
                Me.webPictureField = value
            End Set
        End Property

        Public Property IsSharerTariff() As Boolean
            Get
                Return Me.isSharerTariffField
            End Get
            Set
                Me.isSharerTariffField = value
            End Set
        End Property

        Public Property ReplenishingFormula() As ReferenceData
            Get
                Return Me.replenishingFormulaField
            End Get
            Set
                Me.replenishingFormulaField = value
            End Set
        End Property

        Public Property Location() As ReferenceData
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property

        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property

        Public Property QtyAvailableForSale() As Decimal
            Get
                Return Me.qtyAvailableForSaleField
            End Get
            Set
                Me.qtyAvailableForSaleField = value
            End Set
        End Property

        Public Property HandsetOption() As Integer
            Get
                Return Me.handsetOptionField
            End Get
            Set
                Me.handsetOptionField = value
            End Set
        End Property

        Public Property RestockingFee() As Decimal
            Get
                Return Me.restockingFeeField
            End Get
            Set
                Me.restockingFeeField = value
            End Set
        End Property

        Public Property HandsetOptionValue() As String
            Get
                Return Me.handsetOptionValueField
            End Get
            Set
                Me.handsetOptionValueField = value
            End Set
        End Property

        Public Property ExcludeFromForecast() As Boolean
            Get
                Return Me.excludeFromForecastField
            End Get
            Set
                Me.excludeFromForecastField = value
            End Set
        End Property

        Public Property ExcludeFromKeyIndicator() As Boolean
            Get
                Return Me.excludeFromKeyIndicatorField
            End Get
            Set
                Me.excludeFromKeyIndicatorField = value
            End Set
        End Property

        Public Property ReorderQuantity() As Integer
            Get
                Return Me.reorderQuantityField
            End Get
            Set
                Me.reorderQuantityField = value
            End Set
        End Property

        Public Property MinimumQuantity() As Integer
            Get
                Return Me.minimumQuantityField
            End Get
            Set
                Me.minimumQuantityField = value
            End Set
        End Property

        Public Property MaximumQuantity() As Integer
            Get
                Return Me.maximumQuantityField
            End Get
            Set
                Me.maximumQuantityField = value
            End Set
        End Property

        Public Property MonthlyCharge() As Decimal
            Get
                Return Me.monthlyChargeField
            End Get
            Set
                Me.monthlyChargeField = value
            End Set
        End Property

        Public Property AssessmentCode() As String
            Get
                Return Me.assessmentCodeField
            End Get
            Set
                Me.assessmentCodeField = value
            End Set
        End Property

        Public Property AssessmentRating() As String
            Get
                Return Me.assessmentRatingField
            End Get
            Set
                Me.assessmentRatingField = value
            End Set
        End Property

        Public Property TariffProfitability() As ReferenceData
            Get
                Return Me.tariffProfitabilityField
            End Get
            Set
                Me.tariffProfitabilityField = value
            End Set
        End Property

        Public Property BonusBand() As ReferenceData
            Get
                Return Me.bonusBandField
            End Get
            Set
                Me.bonusBandField = value
            End Set
        End Property

        Public Property IsOwnProduct() As Boolean
            Get
                Return Me.isOwnProductField
            End Get
            Set
                Me.isOwnProductField = value
            End Set
        End Property

        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property

        Public Property DealerID() As Integer
            Get
                Return Me.dealerIDField
            End Get
            Set
                Me.dealerIDField = value
            End Set
        End Property

        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property

        Public Property ReturnReasonID() As Integer
            Get
                Return Me.returnReasonIDField
            End Get
            Set
                Me.returnReasonIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Supplier record deriving from ModelBase, used for Product.DefaultSupplier and listed in
    ''' ModelBase's XmlInclude set. SupplierReference and SupplierName are independent strings;
    ''' either may be Nothing, in which case its element is left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Supplier
        Inherits ModelBase

        Private supplierReferenceField As String

        Private supplierNameField As String

        ''' <summary>
        ''' Nested Address that may be Nothing after deserialization. The XML element name comes
        ''' from the property name POAddress, not from this field's name.
        ''' </summary>
        Private pOAddressField As Address

        ''' <summary>
        ''' Only a stored flag. No rule here stops several suppliers from being marked default.
        ''' </summary>
        Private isDefaultField As Boolean

        Public Property SupplierReference() As String
            Get
                Return Me.supplierReferenceField
            End Get
            Set
                Me.supplierReferenceField = value
            End Set
        End Property

        Public Property SupplierName() As String
            Get
                Return Me.supplierNameField
            End Get
            Set
                Me.supplierNameField = value
            End Set
        End Property

        Public Property POAddress() As Address
            Get
                Return Me.pOAddressField
            End Get
            Set
                Me.pOAddressField = value
            End Set
        End Property

        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
    End Class

End Namespace
