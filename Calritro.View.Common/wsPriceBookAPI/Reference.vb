' Defines plain data classes that XmlSerializer reads and writes as price book records, request
' parameters and result envelopes, all in one XML namespace. Six record classes derive from the
' MustInherit ModelBase, which supplies identity, ownership, status and audit fields and lists its
' subtypes through XmlInclude. Seven BusinessObjectOutOf classes pair an error flag, code and
' message with a typed array, a record count and a metadata string. The parameter classes hold
' only scalars. Every property is a bare get/set over a private field with no checks, so any rule
' about which values belong together lies with the code that fills them.
Namespace wsPriceBookAPI
    
    ''' <summary>
    ''' Adds a category name, description and active flag to ModelBase's identity and audit fields.
    ''' Its XML namespace matches every other class here; changing it on one class alone would put
    ''' that class's elements in a different namespace from the elements around it.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookCategory
        Inherits ModelBase
        
        ''' <summary>
        ''' Serializable makes runtime serialization copy these private fields by name, while
        ''' XmlSerializer uses only the public properties. Renaming a field therefore changes the
        ''' runtime-serialized form but not the XML.
        ''' </summary>
        Private priceBookCategoryNameField As String
        
        Private priceBookCategoryDescriptionField As String
        
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' No XmlElement attribute renames this property, so its XML element is named
        ''' PriceBookCategoryName. Renaming the property renames the element, and older XML would no
        ''' longer fill it. A Nothing value is left out on write and stays Nothing when the element
        ''' is missing on read.
        ''' </summary>
        Public Property PriceBookCategoryName() As String
            Get
                Return Me.priceBookCategoryNameField
            End Get
            Set
                Me.priceBookCategoryNameField = value
            End Set
        End Property
        
        Public Property PriceBookCategoryDescription() As String
            Get
                Return Me.priceBookCategoryDescriptionField
            End Get
            Set
                Me.priceBookCategoryDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean cannot be Nothing, and there is no matching Specified member. The element is
        ''' therefore written every time, and an object whose flag was never set sends False, which
        ''' looks the same as an explicit False.
        ''' </summary>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' MustInherit, so XmlSerializer never creates a bare ModelBase. When a member typed ModelBase
    ''' holds a subclass, the serializer writes an xsi:type naming that subclass and needs the type
    ''' in this XmlInclude list. A new subclass missing from the list makes the serializer throw
    ''' InvalidOperationException when it meets that object in a base-typed slot. Each of the six
    ''' subclasses in this file is listed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBookConnectionType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SellingPriceBookStructure)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBookCommission)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ApplicationPriceBookCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBookCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DealerPriceBookCategory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBook)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBookCommissionStructure)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBookActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceBookHandsetTariff))>  _
    Public MustInherit Class ModelBase
        
        ''' <summary>
        ''' Date is a value type, so an object that was never stamped holds Date.MinValue here
        ''' rather than Nothing. That minimum value is still serialized, so a receiver cannot use a
        ''' missing element to detect an unset date.
        ''' </summary>
        Private lastUpdatedDateField As Date
        
        Private createdDateField As Date
        
        ''' <summary>
        ''' The two user IDs are Integer while ObjectID and OwnerID are Long. A user ID above
        ''' Integer.MaxValue, 2,147,483,647, cannot be stored here at all.
        ''' </summary>
        Private createdUserIDField As Integer
        
        Private lastUpdatedUserIDField As Integer
        
        ''' <summary>
        ''' Long holds values far beyond Integer. For example, an ObjectID of 3,000,000,000 fits
        ''' here, but CInt(ObjectID) throws OverflowException because it exceeds 2,147,483,647. Any
        ''' Integer-typed ID elsewhere in this file, such as PriceBookID on the parameter classes,
        ''' cannot carry a value that large.
        ''' </summary>
        Private objectIDField As Long
        
        Private typeIDField As Integer
        
        ''' <summary>
        ''' A ReferenceData reference that stays Nothing until it is assigned or read from an
        ''' element present in the XML. Reading ModelType.ID or ModelType.Name without first
        ''' checking for Nothing throws NullReferenceException.
        ''' </summary>
        Private modelTypeField As ReferenceData
        
        Private objectStateField As ObjectState
        
        Private ownerIDField As Long
        
        Private ownerTypeIDField As Integer
        
        ''' <summary>
        ''' Same shape and same Nothing rule as ModelType: check Status for Nothing before reading
        ''' Status.ID.
        ''' </summary>
        Private statusField As ReferenceData
        
        ''' <summary>
        ''' No ModelBase setter touches another property. Changing a record does not update
        ''' LastUpdatedDate or LastUpdatedUserID, and setting CreatedDate does not set
        ''' CreatedUserID; each must be assigned explicitly.
        ''' </summary>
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
        
        ''' <summary>
        ''' The setter accepts any Long, including zero and negatives. Zero is also the value of an
        ''' object that was never assigned an ID, and nothing here tells the two apart.
        ''' </summary>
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
        
        ''' <summary>
        ''' OwnerID and OwnerTypeID are separate properties with no link in code. Setting one leaves
        ''' the other unchanged, so the pair can disagree unless both are set together.
        ''' </summary>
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
    ''' Holds an ID, a name and a data type code. It is not derived from ModelBase, so it has no
    ''' audit fields and is not in the XmlInclude list. It does not override Equals or GetHashCode,
    ''' so two instances that both carry ID 5 are unequal under Equals, Is and as Dictionary keys;
    ''' compare the ID values instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReferenceData
        
        Private idField As Integer
        
        Private nameField As String
        
        ''' <summary>
        ''' DataType is a separate Integer, and nothing checks it against ID or Name. All three are
        ''' set independently.
        ''' </summary>
        Private dataTypeField As Integer
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing Name is left out of the XML and reads back as Nothing, so display code cannot
        ''' assume a non-empty string even when ID is set.
        ''' </summary>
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
    ''' The first of seven result envelopes with the same six members, differing only in the array's
    ''' element type. The envelopes share no base class or interface, so error handling written
    ''' against one cannot accept another without separate code. IsError, ErrorCode and ErrorMessage
    ''' are independent: nothing forces a message when IsError is True, or an empty list when it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSellingPriceBookStructure
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' XmlSerializer writes this array as a BusinessObjectList element with one child per item,
        ''' each named after its element type. When that element is missing the field stays Nothing,
        ''' so check for Nothing before looping. A Nothing array is left out on write.
        ''' </summary>
        Private businessObjectListField() As SellingPriceBookStructure
        
        ''' <summary>
        ''' Nothing ties this count to the array's length. A list of 20 items alongside an
        ''' ActualRecordsCount of 150 is a valid state, so loop bounds must come from
        ''' BusinessObjectList.Length, not from this value.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' An opaque string; no class here parses it or depends on its content.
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
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy. Assigning BusinessObjectList(0)
        ''' through the returned reference changes this object, and an array passed to the setter
        ''' keeps reflecting the caller's later edits.
        ''' </summary>
        Public Property BusinessObjectList() As SellingPriceBookStructure()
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
    ''' A single flattened row combining product fields, price book fields and ModelBase's inherited
    ''' fields, all serialized as sibling elements. Because it is in ModelBase's XmlInclude list, it
    ''' also round-trips where a ModelBase is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SellingPriceBookStructure
        Inherits ModelBase
        
        Private productIDField As Integer
        
        Private productCodeField As String
        
        Private productNameField As String
        
        Private productCategoryIDField As Integer
        
        Private productDepartmentIDField As Integer
        
        Private productDefaultSupplierIDField As Integer
        
        ''' <summary>
        ''' The three price values are Decimal, which does exact base-10 arithmetic; 0.1D + 0.2D is
        ''' exactly 0.3D. Mixing one with the Double CommissionValue of PriceBookCommission yields a
        ''' Double in Visual Basic, which loses that exactness.
        ''' </summary>
        Private productSellingPriceField As Decimal
        
        Private productAvgCostField As Decimal
        
        Private productLastPurchasedPriceField As Decimal
        
        ''' <summary>
        ''' Separate from the inherited Status reference. Changing one leaves the other unchanged,
        ''' so the two can disagree.
        ''' </summary>
        Private isProductActiveField As Boolean
        
        ''' <summary>
        ''' A separate element from the inherited CreatedDate. Both default to Date.MinValue, and
        ''' setting one does not set the other.
        ''' </summary>
        Private productCreatedDateField As Date
        
        Private priceBookNameField As String
        
        Private priceBookEffectiveDateField As Date
        
        ''' <summary>
        ''' The category ID and name are copied side by side, and nothing keeps them consistent. A
        ''' row can hold an ID whose category has since been renamed, or a name paired with ID 0.
        ''' </summary>
        Private priceBookCategoryIDField As Integer
        
        Private priceBookCategoryNameField As String
        
        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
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
        
        Public Property ProductCategoryID() As Integer
            Get
                Return Me.productCategoryIDField
            End Get
            Set
                Me.productCategoryIDField = value
            End Set
        End Property
        
        Public Property ProductDepartmentID() As Integer
            Get
                Return Me.productDepartmentIDField
            End Get
            Set
                Me.productDepartmentIDField = value
            End Set
        End Property
        
        Public Property ProductDefaultSupplierID() As Integer
            Get
                Return Me.productDefaultSupplierIDField
            End Get
            Set
                Me.productDefaultSupplierIDField = value
            End Set
        End Property
        
        Public Property ProductSellingPrice() As Decimal
            Get
                Return Me.productSellingPriceField
            End Get
            Set
                Me.productSellingPriceField = value
            End Set
        End Property
        
        Public Property ProductAvgCost() As Decimal
            Get
                Return Me.productAvgCostField
            End Get
            Set
                Me.productAvgCostField = value
            End Set
        End Property
        
        Public Property ProductLastPurchasedPrice() As Decimal
            Get
                Return Me.productLastPurchasedPriceField
            End Get
            Set
                Me.productLastPurchasedPriceField = value
            End Set
        End Property
        
        Public Property IsProductActive() As Boolean
            Get
                Return Me.isProductActiveField
            End Get
            Set
                Me.isProductActiveField = value
            End Set
        End Property
        
        Public Property ProductCreatedDate() As Date
            Get
                Return Me.productCreatedDateField
            End Get
            Set
                Me.productCreatedDateField = value
            End Set
        End Property
        
        Public Property PriceBookName() As String
            Get
                Return Me.priceBookNameField
            End Get
            Set
                Me.priceBookNameField = value
            End Set
        End Property
        
        Public Property PriceBookEffectiveDate() As Date
            Get
                Return Me.priceBookEffectiveDateField
            End Get
            Set
                Me.priceBookEffectiveDateField = value
            End Set
        End Property
        
        Public Property PriceBookCategoryID() As Integer
            Get
                Return Me.priceBookCategoryIDField
            End Get
            Set
                Me.priceBookCategoryIDField = value
            End Set
        End Property
        
        Public Property PriceBookCategoryName() As String
            Get
                Return Me.priceBookCategoryNameField
            End Get
            Set
                Me.priceBookCategoryNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The same envelope shape as the other six, carrying ApplicationPriceBookCategory items. The
    ''' same rules apply: check for a Nothing list, and do not treat ActualRecordsCount as the list
    ''' length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfApplicationPriceBookCategory
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As ApplicationPriceBookCategory
        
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
        
        Public Property BusinessObjectList() As ApplicationPriceBookCategory()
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
    ''' Links a ReferenceData application to a category ID and an effective date on top of the
    ''' ModelBase fields. Application may be Nothing if its element was missing, while the two
    ''' value-type members always carry a value, at worst 0 or Date.MinValue.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ApplicationPriceBookCategory
        Inherits ModelBase
        
        ''' <summary>
        ''' The parameter class below carries a bare Integer ApplicationID, whereas this record
        ''' carries a full ReferenceData. Moving a value from one to the other means reading or
        ''' building Application.ID by hand.
        ''' </summary>
        Private applicationField As ReferenceData
        
        Private priceBookCategoryIDField As Integer
        
        Private effectiveDateField As Date
        
        Public Property Application() As ReferenceData
            Get
                Return Me.applicationField
            End Get
            Set
                Me.applicationField = value
            End Set
        End Property
        
        Public Property PriceBookCategoryID() As Integer
            Get
                Return Me.priceBookCategoryIDField
            End Get
            Set
                Me.priceBookCategoryIDField = value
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
    End Class
    
    ''' <summary>
    ''' Not a ModelBase subclass, and both members are value types, so both are always serialized. A
    ''' parameter object whose fields are never set sends EffectiveDate as Date.MinValue and
    ''' ApplicationID as 0, not an absent value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ApplicationPriceBookCategorySearchParam
        
        Private effectiveDateField As Date
        
        Private applicationIDField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes a Date in a round-trip form that follows its DateTimeKind: a Local
        ''' value carries an offset, a Utc value ends in Z, and an Unspecified value carries
        ''' neither. The same clock time can therefore arrive differently depending on how the Date
        ''' was created.
        ''' </summary>
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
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
    ''' The envelope with an Integer array. Each item is written as an int element and cannot be
    ''' Nothing, so a single entry has no way to signal that it is missing; the only marker is the
    ''' whole array being Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfInt32
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As Integer
        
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
        
        Public Property BusinessObjectList() As Integer()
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
    ''' Eight scalar inputs. PriceBookID and CopyPriceBookID are independent Integers, and nothing
    ''' prevents equal values or zeros. Only PriceBookName can be left out of the XML, when it is
    ''' Nothing; every other member is always sent, with 0, False or Date.MinValue if untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CopyPriceBookCommissionParam
        
        Private priceBookCategoryIDField As Integer
        
        Private priceBookNameField As String
        
        ''' <summary>
        ''' Named EffectiveFrom, not EffectiveDate as elsewhere, so its XML element has a different
        ''' name. Code copying dates between these classes must map this property explicitly.
        ''' </summary>
        Private effectiveFromField As Date
        
        Private priceBookIDField As Integer
        
        Private copyPriceBookIDField As Integer
        
        Private employeeIDField As Integer
        
        Private priceBookTypeIDField As Integer
        
        ''' <summary>
        ''' Defaults to False and is always serialized, so a caller that never sets it sends False.
        ''' </summary>
        Private isCopyExistingCommissionField As Boolean
        
        Public Property PriceBookCategoryID() As Integer
            Get
                Return Me.priceBookCategoryIDField
            End Get
            Set
                Me.priceBookCategoryIDField = value
            End Set
        End Property
        
        Public Property PriceBookName() As String
            Get
                Return Me.priceBookNameField
            End Get
            Set
                Me.priceBookNameField = value
            End Set
        End Property
        
        Public Property EffectiveFrom() As Date
            Get
                Return Me.effectiveFromField
            End Get
            Set
                Me.effectiveFromField = value
            End Set
        End Property
        
        Public Property PriceBookID() As Integer
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property CopyPriceBookID() As Integer
            Get
                Return Me.copyPriceBookIDField
            End Get
            Set
                Me.copyPriceBookIDField = value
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
        
        Public Property PriceBookTypeID() As Integer
            Get
                Return Me.priceBookTypeIDField
            End Get
            Set
                Me.priceBookTypeIDField = value
            End Set
        End Property
        
        Public Property IsCopyExistingCommission() As Boolean
            Get
                Return Me.isCopyExistingCommissionField
            End Get
            Set
                Me.isCopyExistingCommissionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The envelope with a Boolean array, whose items are written as boolean elements. Reading
    ''' BusinessObjectList(0) needs the array to be non-Nothing with Length of at least 1; an empty
    ''' array of length 0 throws IndexOutOfRangeException on index 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfBoolean
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As Boolean
        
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
        
        Public Property BusinessObjectList() As Boolean()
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
    ''' Seven value-type inputs, so each is serialized whether or not it was set. An untouched
    ''' NetworkID, DepartmentID or ConnectionTypeID goes out as 0 and EffectiveDate as
    ''' Date.MinValue, and the receiver cannot tell them from deliberate values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookCommissionDefaultValueCalculateParam
        
        Private priceBookIDField As Integer
        
        Private networkIDField As Integer
        
        Private effectiveDateField As Date
        
        Private employeeIDField As Integer
        
        Private productCategoryIDField As Integer
        
        Private departmentIDField As Integer
        
        Private connectionTypeIDField As Integer
        
        Public Property PriceBookID() As Integer
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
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
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property ProductCategoryID() As Integer
            Get
                Return Me.productCategoryIDField
            End Get
            Set
                Me.productCategoryIDField = value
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
        
        Public Property ConnectionTypeID() As Integer
            Get
                Return Me.connectionTypeIDField
            End Get
            Set
                Me.connectionTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The envelope whose items each hold two further PriceBookCommission arrays. That gives three
    ''' levels of arrays, any of which may be Nothing when its element is missing, so each level
    ''' needs its own Nothing check before looping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPriceBookHandsetTariff
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As PriceBookHandsetTariff
        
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
        
        Public Property BusinessObjectList() As PriceBookHandsetTariff()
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
    ''' Holds two arrays of the same PriceBookCommission type. Nothing in an item marks it as a
    ''' tariff or handset entry; the only distinction is which array holds it. The ModelBase fields
    ''' give the pair one shared identity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookHandsetTariff
        Inherits ModelBase
        
        ''' <summary>
        ''' As with the envelope lists, the getter hands out the stored array reference. A Nothing
        ''' TariffList and an empty one are different states, since only the latter survives a write
        ''' as an element.
        ''' </summary>
        Private tariffListField() As PriceBookCommission
        
        Private handsetListField() As PriceBookCommission
        
        Public Property TariffList() As PriceBookCommission()
            Get
                Return Me.tariffListField
            End Get
            Set
                Me.tariffListField = value
            End Set
        End Property
        
        Public Property HandsetList() As PriceBookCommission()
            Get
                Return Me.handsetListField
            End Get
            Set
                Me.handsetListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The widest record here. It carries two parallel groups of item fields, Product and Handset,
    ''' plus a commission name and value, a ReferenceData price book, an effective date and a
    ''' category ID. The groups are not symmetric: only Product has a type ID, and only Handset has
    ''' class and supplier IDs. It is listed in ModelBase's XmlInclude, so it round-trips in
    ''' base-typed slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookCommission
        Inherits ModelBase
        
        Private productIDField As Integer
        
        Private productNameField As String
        
        Private productCodeField As String
        
        Private productDepartmentIDField As Integer
        
        Private productCategoryIDField As Integer
        
        Private isProductActiveField As Boolean
        
        Private productCreatedDateField As Date
        
        Private productTypeIDField As Integer
        
        Private priceBookCommissionElementNameField As String
        
        ''' <summary>
        ''' Double is binary floating point, so 0.1 + 0.2 gives 0.30000000000000004, not 0.3. Sums
        ''' of many commission values can drift the same way, so a = comparison on a computed total
        ''' can be False even when the displayed digits match.
        ''' </summary>
        Private commissionValueField As Double
        
        Private handsetProductIDField As Integer
        
        Private handsetNameField As String
        
        Private handsetCodeField As String
        
        Private handsetDepartmentIDField As Integer
        
        Private handsetCategoryIDField As Integer
        
        Private isHandsetActiveField As Boolean
        
        Private handsetCreatedDateField As Date
        
        Private handsetClassIDField As Integer
        
        Private handsetSupplierIDField As Integer
        
        ''' <summary>
        ''' A plain flag; setting it triggers nothing and changes no other property.
        ''' </summary>
        Private isChangesAppliedField As Boolean
        
        ''' <summary>
        ''' May be Nothing when its element is missing, while PriceBookCategoryID beside it is an
        ''' Integer that is always present, at worst 0. Check PriceBook for Nothing before reading
        ''' PriceBook.ID.
        ''' </summary>
        Private priceBookField As ReferenceData
        
        ''' <summary>
        ''' A separate element from the inherited CreatedDate and LastUpdatedDate, with its own
        ''' Date.MinValue default.
        ''' </summary>
        Private effectiveDateField As Date
        
        Private priceBookCategoryIDField As Integer
        
        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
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
        
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        Public Property ProductDepartmentID() As Integer
            Get
                Return Me.productDepartmentIDField
            End Get
            Set
                Me.productDepartmentIDField = value
            End Set
        End Property
        
        Public Property ProductCategoryID() As Integer
            Get
                Return Me.productCategoryIDField
            End Get
            Set
                Me.productCategoryIDField = value
            End Set
        End Property
        
        Public Property IsProductActive() As Boolean
            Get
                Return Me.isProductActiveField
            End Get
            Set
                Me.isProductActiveField = value
            End Set
        End Property
        
        Public Property ProductCreatedDate() As Date
            Get
                Return Me.productCreatedDateField
            End Get
            Set
                Me.productCreatedDateField = value
            End Set
        End Property
        
        Public Property ProductTypeID() As Integer
            Get
                Return Me.productTypeIDField
            End Get
            Set
                Me.productTypeIDField = value
            End Set
        End Property
        
        Public Property PriceBookCommissionElementName() As String
            Get
                Return Me.priceBookCommissionElementNameField
            End Get
            Set
                Me.priceBookCommissionElementNameField = value
            End Set
        End Property
        
        Public Property CommissionValue() As Double
            Get
                Return Me.commissionValueField
            End Get
            Set
                Me.commissionValueField = value
            End Set
        End Property
        
        Public Property HandsetProductID() As Integer
            Get
                Return Me.handsetProductIDField
            End Get
            Set
                Me.handsetProductIDField = value
            End Set
        End Property
        
        Public Property HandsetName() As String
            Get
                Return Me.handsetNameField
            End Get
            Set
                Me.handsetNameField = value
            End Set
        End Property
        
        Public Property HandsetCode() As String
            Get
                Return Me.handsetCodeField
            End Get
            Set
                Me.handsetCodeField = value
            End Set
        End Property
        
        Public Property HandsetDepartmentID() As Integer
            Get
                Return Me.handsetDepartmentIDField
            End Get
            Set
                Me.handsetDepartmentIDField = value
            End Set
        End Property
        
        Public Property HandsetCategoryID() As Integer
            Get
                Return Me.handsetCategoryIDField
            End Get
            Set
                Me.handsetCategoryIDField = value
            End Set
        End Property
        
        Public Property IsHandsetActive() As Boolean
            Get
                Return Me.isHandsetActiveField
            End Get
            Set
                Me.isHandsetActiveField = value
            End Set
        End Property
        
        Public Property HandsetCreatedDate() As Date
            Get
                Return Me.handsetCreatedDateField
            End Get
            Set
                Me.handsetCreatedDateField = value
            End Set
        End Property
        
        Public Property HandsetClassID() As Integer
            Get
                Return Me.handsetClassIDField
            End Get
            Set
                Me.handsetClassIDField = value
            End Set
        End Property
        
        Public Property HandsetSupplierID() As Integer
            Get
                Return Me.handsetSupplierIDField
            End Get
            Set
                Me.handsetSupplierIDField = value
            End Set
        End Property
        
        Public Property IsChangesApplied() As Boolean
            Get
                Return Me.isChangesAppliedField
            End Get
            Set
                Me.isChangesAppliedField = value
            End Set
        End Property
        
        Public Property PriceBook() As ReferenceData
            Get
                Return Me.priceBookField
            End Get
            Set
                Me.priceBookField = value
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
        
        Public Property PriceBookCategoryID() As Integer
            Get
                Return Me.priceBookCategoryIDField
            End Get
            Set
                Me.priceBookCategoryIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' IsOnlyActive defaults to False and is always sent, so a parameter created without setting it
    ''' sends False alongside whatever PriceBookID holds, 0 if unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookHandsetTariffSearchParam
        
        Private priceBookIDField As Integer
        
        Private isOnlyActiveField As Boolean
        
        Public Property PriceBookID() As Integer
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property IsOnlyActive() As Boolean
            Get
                Return Me.isOnlyActiveField
            End Get
            Set
                Me.isOnlyActiveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape as PriceBookHandsetTariffSearchParam, but its Boolean is named
    ''' IsOnlyExisting. XmlSerializer matches elements by name, so neither class's XML fills the
    ''' other's flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookProductSearchParam
        
        Private priceBookIDField As Integer
        
        Private isOnlyExistingField As Boolean
        
        Public Property PriceBookID() As Integer
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property IsOnlyExisting() As Boolean
            Get
                Return Me.isOnlyExistingField
            End Get
            Set
                Me.isOnlyExistingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The same envelope shape again, holding PriceBookActivity items. Check the list for Nothing
    ''' and size loops by its length, not by ActualRecordsCount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPriceBookActivity
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As PriceBookActivity
        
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
        
        Public Property BusinessObjectList() As PriceBookActivity()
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
    ''' Adds a free-text comment and a type ID to the inherited fields. A Nothing Comment is left
    ''' out of the XML, while PriceBookTypeID is always written, 0 if never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookActivity
        Inherits ModelBase
        
        Private commentField As String
        
        Private priceBookTypeIDField As Integer
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        Public Property PriceBookTypeID() As Integer
            Get
                Return Me.priceBookTypeIDField
            End Get
            Set
                Me.priceBookTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both inputs are Integer, so PriceBookActivity.PriceBookTypeID can be assigned here without
    ''' conversion. An unset member still goes out as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookHistorySearchParam
        
        Private priceBookIDField As Integer
        
        Private priceBookTypeIDField As Integer
        
        Public Property PriceBookID() As Integer
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property PriceBookTypeID() As Integer
            Get
                Return Me.priceBookTypeIDField
            End Get
            Set
                Me.priceBookTypeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The last envelope, carrying a flat PriceBookCommission array. This differs from the handset
    ''' tariff envelope, where commission items sit inside per-tariff TariffList and HandsetList
    ''' arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPriceBookCommission
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As PriceBookCommission
        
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
        
        Public Property BusinessObjectList() As PriceBookCommission()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in every envelope here, this count is set separately from the list. Only
        ''' BusinessObjectList.Length tells how many items can be indexed.
        ''' </summary>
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
    
End Namespace
