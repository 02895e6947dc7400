' Defines the XML-mapped data classes and asynchronous result wrappers used to talk to a price
' book web service. Search and select parameter objects carry filter values out to the service.
' Envelope classes named BusinessObjectOutOf… bring results back, each holding an error flag, code
' and message, an array of records, a record count and a metadata string. Record classes describe
' price books, their connection types, commission structures and dealer category assignments. The
' CompletedEventArgs classes hand an envelope to an asynchronous completion handler, and they
' throw instead of returning it if the call failed or was cancelled.
Option Strict On
Option Explicit On


Namespace wsPriceBookAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookCommissionSearchParam
        Inherits Object
        
        ''' <summary>
        ''' Integer here, although PriceBookSelectParam holds the same concept as Long. An ID such
        ''' as 3,000,000,000 fits the select parameter but cannot be assigned here, because it
        ''' exceeds Integer.MaxValue of 2,147,483,647.
        ''' </summary>
        Private priceBookIDField As Integer
        
        ''' <summary>
        ''' The value types in this class have no matching …Specified members, so the XmlSerializer
        ''' writes each of them on every call. A flag left unset is therefore sent as False, not
        ''' left out.
        ''' </summary>
        Private isCombinationValueField As Boolean
        
        ''' <summary>
        ''' Defaults to False when a new instance is created, so a caller that needs the active-only
        ''' filter must set it explicitly.
        ''' </summary>
        Private isOnlyActiveField As Boolean
        
        ''' <summary>
        ''' Unset IDs go out as 0. Any meaning the service gives to 0 lies outside this class.
        ''' </summary>
        Private productIDField As Integer
        
        ''' <summary>
        ''' The setter accepts any Integer, including 0 and negative values, and passes it through
        ''' to the request unchanged.
        ''' </summary>
        Public Property PriceBookID() As Integer
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property IsCombinationValue() As Boolean
            Get
                Return Me.isCombinationValueField
            End Get
            Set
                Me.isCombinationValueField = value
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
        
        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameter object for selecting price books. The IsWith… flags and the other Boolean switches
    ''' all default to False, so a freshly constructed instance sends False for every switch and 0
    ''' for every numeric ID. Callers must set each switch they rely on before sending the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookSelectParam
        Inherits Object
        
        ''' <summary>
        ''' Declared as Long, unlike the Integer price book IDs in the other parameter classes. Code
        ''' that copies an ID from here into one of those classes needs an explicit narrowing
        ''' conversion under Option Strict, and that conversion overflows above 2,147,483,647.
        ''' </summary>
        Private priceBookIDField As Long
        
        ''' <summary>
        ''' The three IsWith… flags are independent Booleans. Nothing in this class stops any
        ''' combination of them from being sent together.
        ''' </summary>
        Private isWithStructureField As Boolean
        
        Private isWithConnectionTypesField As Boolean
        
        Private isWithSellingPriceStructureField As Boolean
        
        Private priceBookTypeIDField As Integer
        
        Private isExistingField As Boolean
        
        Private isDefaultSelectField As Boolean
        
        Private productIDField As Integer
        
        Private priceBookCategoryIDField As Integer
        
        ''' <summary>
        ''' A Date left unassigned holds Date.MinValue, and that value is serialized like any other
        ''' date. The caller cannot send "no date"; it must assign the intended effective date.
        ''' </summary>
        Private priceBookEffectiveDateField As Date
        
        ''' <summary>
        ''' Plain stored flag with no link to PriceBookCategoryID in this class. Setting one does
        ''' not change the other.
        ''' </summary>
        Private isCategoryWiseField As Boolean
        
        Public Property PriceBookID() As Long
            Get
                Return Me.priceBookIDField
            End Get
            Set
                Me.priceBookIDField = value
            End Set
        End Property
        
        Public Property IsWithStructure() As Boolean
            Get
                Return Me.isWithStructureField
            End Get
            Set
                Me.isWithStructureField = value
            End Set
        End Property
        
        Public Property IsWithConnectionTypes() As Boolean
            Get
                Return Me.isWithConnectionTypesField
            End Get
            Set
                Me.isWithConnectionTypesField = value
            End Set
        End Property
        
        Public Property IsWithSellingPriceStructure() As Boolean
            Get
                Return Me.isWithSellingPriceStructureField
            End Get
            Set
                Me.isWithSellingPriceStructureField = value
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
        
        Public Property IsExisting() As Boolean
            Get
                Return Me.isExistingField
            End Get
            Set
                Me.isExistingField = value
            End Set
        End Property
        
        Public Property IsDefaultSelect() As Boolean
            Get
                Return Me.isDefaultSelectField
            End Get
            Set
                Me.isDefaultSelectField = value
            End Set
        End Property
        
        Public Property ProductID() As Integer
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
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
        
        Public Property PriceBookEffectiveDate() As Date
            Get
                Return Me.priceBookEffectiveDateField
            End Get
            Set
                Me.priceBookEffectiveDateField = value
            End Set
        End Property
        
        Public Property IsCategoryWise() As Boolean
            Get
                Return Me.isCategoryWiseField
            End Get
            Set
                Me.isCategoryWiseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response envelope for commission structure results. IsError, ErrorCode and ErrorMessage
    ''' report a failure on the service side. BusinessObjectList carries the records. Because the
    ''' completed event args only throw for transport errors, cancellation or exceptions, a caller
    ''' must still check IsError on the envelope it receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPriceBookCommissionStructure
        Inherits Object
        
        ''' <summary>
        ''' Set by the service in the response. Nothing here keeps it consistent with ErrorCode or
        ''' ErrorMessage, so each must be read on its own.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Reference type: it stays Nothing when the element is missing from the response, so
        ''' callers must handle Nothing before using it as text.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Array of records. It can come back as Nothing when the response has no list element, so
        ''' guard against Nothing before taking Length or looping over it.
        ''' </summary>
        Private businessObjectListField() As PriceBookCommissionStructure
        
        ''' <summary>
        ''' A separate value from BusinessObjectList.Length, and nothing here ties the two together.
        ''' For example, a paged response could carry 20 records with ActualRecordsCount at 135, so
        ''' use this count for totals and the array length for what was actually delivered.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' Opaque string passed through unchanged. This class neither parses nor builds it.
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
        
        Public Property BusinessObjectList() As PriceBookCommissionStructure()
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
    ''' One commission rule row inside a price book. It inherits ModelBase, so instances are also
    ''' passed wherever a ModelBase is expected. It appears both in
    ''' PriceBook.PriceBookCommissionStructures and in the commission structure envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookCommissionStructure
        Inherits ModelBase
        
        ''' <summary>
        ''' Category and department IDs are stored as separate Integers. Nothing here checks that
        ''' the department belongs to the category.
        ''' </summary>
        Private productCategoryIDField As Integer
        
        Private productDepartmentIDField As Integer
        
        Private commissionElementTypeIDField As Integer
        
        ''' <summary>
        ''' Display names sit next to their IDs and are not derived from them, so a changed ID keeps
        ''' its old name until the name is also assigned.
        ''' </summary>
        Private commissionElementNameField As String
        
        ''' <summary>
        ''' This element ID and the name below form a pair with no linkage between them. Keep them
        ''' in step when editing a row.
        ''' </summary>
        Private networkProductCategoryCommissionElementIDField As Integer
        
        Private networkProductCategoryCommissionElementNameField As String
        
        ''' <summary>
        ''' A type code stored beside CommissionMargin. This class applies no rule linking the code
        ''' to how the margin is interpreted.
        ''' </summary>
        Private commissionMarginTypeIDField As Integer
        
        ''' <summary>
        ''' Decimal keeps base-10 values exact. A margin of 12.35 round-trips as 12.35, not as a
        ''' nearby binary fraction, and sums of margins do not pick up rounding drift.
        ''' </summary>
        Private commissionMarginField As Decimal
        
        ''' <summary>
        ''' Both durations are plain Integers with no unit and no range check here. Negative values
        ''' are accepted and sent as they are.
        ''' </summary>
        Private paymentDueAfterField As Integer
        
        Private advanceDurationField As Integer
        
        ''' <summary>
        ''' The three payment and clawback flags are independent. Setting one does not clear the
        ''' others, so conflicting combinations can be stored and sent.
        ''' </summary>
        Private isPayBeforeNetworkCommissionReceivedField As Boolean
        
        Private isPayRegardlessOfCommissionReceivedField As Boolean
        
        Private isClawbackWhenDisconnectedField As Boolean
        
        Private isIncludedToGPField As Boolean
        
        ''' <summary>
        ''' Double, not Integer, so values such as 2.5 can be held. Results of arithmetic on it
        ''' carry floating-point rounding, so compare computed values with a tolerance rather than
        ''' for exact equality.
        ''' </summary>
        Private serialNumberField As Double
        
        ''' <summary>
        ''' Another unitless Integer duration, kept separate from AdvanceDuration and
        ''' PaymentDueAfter.
        ''' </summary>
        Private connectionDurationField As Integer
        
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
        
        Public Property CommissionElementTypeID() As Integer
            Get
                Return Me.commissionElementTypeIDField
            End Get
            Set
                Me.commissionElementTypeIDField = value
            End Set
        End Property
        
        Public Property CommissionElementName() As String
            Get
                Return Me.commissionElementNameField
            End Get
            Set
                Me.commissionElementNameField = value
            End Set
        End Property
        
        Public Property NetworkProductCategoryCommissionElementID() As Integer
            Get
                Return Me.networkProductCategoryCommissionElementIDField
            End Get
            Set
                Me.networkProductCategoryCommissionElementIDField = value
            End Set
        End Property
        
        Public Property NetworkProductCategoryCommissionElementName() As String
            Get
                Return Me.networkProductCategoryCommissionElementNameField
            End Get
            Set
                Me.networkProductCategoryCommissionElementNameField = value
            End Set
        End Property
        
        Public Property CommissionMarginTypeID() As Integer
            Get
                Return Me.commissionMarginTypeIDField
            End Get
            Set
                Me.commissionMarginTypeIDField = value
            End Set
        End Property
        
        Public Property CommissionMargin() As Decimal
            Get
                Return Me.commissionMarginField
            End Get
            Set
                Me.commissionMarginField = value
            End Set
        End Property
        
        Public Property PaymentDueAfter() As Integer
            Get
                Return Me.paymentDueAfterField
            End Get
            Set
                Me.paymentDueAfterField = value
            End Set
        End Property
        
        Public Property AdvanceDuration() As Integer
            Get
                Return Me.advanceDurationField
            End Get
            Set
                Me.advanceDurationField = value
            End Set
        End Property
        
        Public Property IsPayBeforeNetworkCommissionReceived() As Boolean
            Get
                Return Me.isPayBeforeNetworkCommissionReceivedField
            End Get
            Set
                Me.isPayBeforeNetworkCommissionReceivedField = value
            End Set
        End Property
        
        Public Property IsPayRegardlessOfCommissionReceived() As Boolean
            Get
                Return Me.isPayRegardlessOfCommissionReceivedField
            End Get
            Set
                Me.isPayRegardlessOfCommissionReceivedField = value
            End Set
        End Property
        
        Public Property IsClawbackWhenDisconnected() As Boolean
            Get
                Return Me.isClawbackWhenDisconnectedField
            End Get
            Set
                Me.isClawbackWhenDisconnectedField = value
            End Set
        End Property
        
        Public Property IsIncludedToGP() As Boolean
            Get
                Return Me.isIncludedToGPField
            End Get
            Set
                Me.isIncludedToGPField = value
            End Set
        End Property
        
        Public Property SerialNumber() As Double
            Get
                Return Me.serialNumberField
            End Get
            Set
                Me.serialNumberField = value
            End Set
        End Property
        
        Public Property ConnectionDuration() As Integer
            Get
                Return Me.connectionDurationField
            End Get
            Set
                Me.connectionDurationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filter for looking up network commission elements. Its results arrive as
    ''' PriceBookCommissionStructure records, through
    ''' NetworkProductCategoryCommissionElementListCompletedEventArgs. Every member is a value type
    ''' written on every call, so all four transaction flags are always sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class NetworkProductCategoryCommissionElementSearchParam
        Inherits Object
        
        Private networkIDField As Integer
        
        ''' <summary>
        ''' Unset, this is Date.MinValue and is still serialized. Assign the date of interest before
        ''' sending.
        ''' </summary>
        Private effectiveDateField As Date
        
        ''' <summary>
        ''' The four flags IsNew, IsUpgrade, IsMigration and IsPrepay are separate Booleans. Any
        ''' number of them, including none, can be True at once.
        ''' </summary>
        Private isNewField As Boolean
        
        Private isUpgradeField As Boolean
        
        Private isMigrationField As Boolean
        
        Private isPrepayField As Boolean
        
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
        
        Public Property IsNew() As Boolean
            Get
                Return Me.isNewField
            End Get
            Set
                Me.isNewField = value
            End Set
        End Property
        
        Public Property IsUpgrade() As Boolean
            Get
                Return Me.isUpgradeField
            End Get
            Set
                Me.isUpgradeField = value
            End Set
        End Property
        
        Public Property IsMigration() As Boolean
            Get
                Return Me.isMigrationField
            End Get
            Set
                Me.isMigrationField = value
            End Set
        End Property
        
        Public Property IsPrepay() As Boolean
            Get
                Return Me.isPrepayField
            End Get
            Set
                Me.isPrepayField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response envelope for price book list and save calls. It has the same six members as the
    ''' other BusinessObjectOutOf… classes, so handling code can be written the same way; only the
    ''' element type of BusinessObjectList differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPriceBook
        Inherits Object
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Array of PriceBook records. It may be Nothing when no list element came back, so check
        ''' before iterating.
        ''' </summary>
        Private businessObjectListField() As PriceBook
        
        ''' <summary>
        ''' Reported by the service, independent of BusinessObjectList.Length.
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
        
        Public Property BusinessObjectList() As PriceBook()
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
    ''' A price book record, inheriting ModelBase. It nests child arrays for connection types,
    ''' commission structures and selling price structures. Each nested array is serialized as a
    ''' child element list and can be Nothing, so code that walks a price book must check each array
    ''' separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBook
        Inherits ModelBase
        
        ''' <summary>
        ''' Left as Nothing, the name element is omitted from the XML rather than sent as an empty
        ''' string.
        ''' </summary>
        Private priceBookNameField As String
        
        Private priceBookCategoryIDField As Integer
        
        ''' <summary>
        ''' Unset dates serialize as Date.MinValue, not as an absent value.
        ''' </summary>
        Private effectiveDateField As Date
        
        ''' <summary>
        ''' IsActive and IsPublished are stored independently. This class allows a published but
        ''' inactive book, and the reverse.
        ''' </summary>
        Private isActiveField As Boolean
        
        Private isPublishedField As Boolean
        
        ''' <summary>
        ''' Child connection-type rows. Replacing the array swaps the whole reference. Changing an
        ''' element changes the object the PriceBook points to, because arrays and their class
        ''' elements are held by reference.
        ''' </summary>
        Private priceBookConnectionTypesField() As PriceBookConnectionType
        
        ''' <summary>
        ''' Same record type as the commission structure envelope returns, so rows can be moved
        ''' between the two without conversion.
        ''' </summary>
        Private priceBookCommissionStructuresField() As PriceBookCommissionStructure
        
        ''' <summary>
        ''' Structured form of the selling price data. SellingPriceBookStructureByte holds a
        ''' separate byte form, and nothing in this class keeps the two in sync.
        ''' </summary>
        Private sellingPriceBookStructuresField() As SellingPriceBookStructure
        
        ''' <summary>
        ''' Raw bytes stored as given. No parsing or validation happens here.
        ''' </summary>
        Private sellingPriceBookStructureByteField() As Byte
        
        Private priceBookTypeIDField As Integer
        
        Private networkIDField As Integer
        
        Private isEffectiveFromField As Boolean
        
        Private totalRowCountField As Integer
        
        Public Property PriceBookName() As String
            Get
                Return Me.priceBookNameField
            End Get
            Set
                Me.priceBookNameField = value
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
        
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property IsPublished() As Boolean
            Get
                Return Me.isPublishedField
            End Get
            Set
                Me.isPublishedField = value
            End Set
        End Property
        
        Public Property PriceBookConnectionTypes() As PriceBookConnectionType()
            Get
                Return Me.priceBookConnectionTypesField
            End Get
            Set
                Me.priceBookConnectionTypesField = value
            End Set
        End Property
        
        Public Property PriceBookCommissionStructures() As PriceBookCommissionStructure()
            Get
                Return Me.priceBookCommissionStructuresField
            End Get
            Set
                Me.priceBookCommissionStructuresField = value
            End Set
        End Property
        
        Public Property SellingPriceBookStructures() As SellingPriceBookStructure()
            Get
                Return Me.sellingPriceBookStructuresField
            End Get
            Set
                Me.sellingPriceBookStructuresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tells the XmlSerializer to write the bytes as base64 text. For example, 3 bytes become 4
        ''' characters and 5 bytes become 8 characters including padding, so the payload is about a
        ''' third larger on the wire than in memory.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property SellingPriceBookStructureByte() As Byte()
            Get
                Return Me.sellingPriceBookStructureByteField
            End Get
            Set
                Me.sellingPriceBookStructureByteField = value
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
        
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain flag stored beside EffectiveDate. The class does not use it to interpret the date.
        ''' </summary>
        Public Property IsEffectiveFrom() As Boolean
            Get
                Return Me.isEffectiveFromField
            End Get
            Set
                Me.isEffectiveFromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comes from the service. Like ActualRecordsCount on the envelopes, it is not computed
        ''' from any array here.
        ''' </summary>
        Public Property TotalRowCount() As Integer
            Get
                Return Me.totalRowCountField
            End Get
            Set
                Me.totalRowCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links a price book to a network and connection type through two Integer IDs. It inherits
    ''' ModelBase and is used as the element type of PriceBook.PriceBookConnectionTypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookConnectionType
        Inherits ModelBase
        
        Private networkIDField As Integer
        
        Private connectionTypeIDField As Integer
        
        ''' <summary>
        ''' Stored separately from the owning PriceBook.NetworkID. Nothing here forces them to
        ''' match.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' Filter for listing price books. The name string is the only reference-typed member, so it is
    ''' the only filter that can be left out of the request; every other filter is sent with its
    ''' default when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PriceBookSearchParam
        Inherits Object
        
        Private priceBookCategoryIDField As Integer
        
        ''' <summary>
        ''' Nothing omits the element. An empty string sends an empty element. These are two
        ''' different requests.
        ''' </summary>
        Private priceBookNameField As String
        
        ''' <summary>
        ''' Unset, this is Date.MinValue and is still written to the request.
        ''' </summary>
        Private effectiveFromField As Date
        
        Private isOnlyActiveField As Boolean
        
        Private networkIDField As Integer
        
        ''' <summary>
        ''' Independent of EffectiveFrom. Setting the date does not set this flag, so a caller needs
        ''' both if the date should apply.
        ''' </summary>
        Private isEffectiveFromField As Boolean
        
        ''' <summary>
        ''' A plain Boolean beside IsOnlyActive. Both can be True at the same time, and the class
        ''' does not resolve which one wins.
        ''' </summary>
        Private isShowAllField As Boolean
        
        Private priceBookTypeIDField As Integer
        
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
        
        Public Property IsOnlyActive() As Boolean
            Get
                Return Me.isOnlyActiveField
            End Get
            Set
                Me.isOnlyActiveField = value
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
        
        Public Property IsEffectiveFrom() As Boolean
            Get
                Return Me.isEffectiveFromField
            End Get
            Set
                Me.isEffectiveFromField = value
            End Set
        End Property
        
        Public Property IsShowAll() As Boolean
            Get
                Return Me.isShowAllField
            End Get
            Set
                Me.isShowAllField = value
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
    ''' Filter for dealer price book category assignments. It combines a dealer ID string with
    ''' numeric IDs and a date. Every value-type member is always serialized, so unset IDs go out as
    ''' 0 and the date as Date.MinValue.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DealerPriceBookCategorySearchParam
        Inherits Object
        
        ''' <summary>
        ''' Several dealer IDs travel in one String, not an array. The separator format is not set
        ''' by this class and must match what the service parses. Nothing leaves the element out
        ''' entirely.
        ''' </summary>
        Private dealerIDsField As String
        
        Private dealerCategoryIDField As Integer
        
        Private priceBookCategoryIDField As Integer
        
        Private networkIDField As Integer
        
        ''' <summary>
        ''' Unset, this is sent as 0, like the other Integer IDs here.
        ''' </summary>
        Private accountManagerIDField As Integer
        
        Private effectiveDateField As Date
        
        Private isOnlyActiveField As Boolean
        
        Private priceBookTypeIDField As Integer
        
        Public Property DealerIDs() As String
            Get
                Return Me.dealerIDsField
            End Get
            Set
                Me.dealerIDsField = value
            End Set
        End Property
        
        Public Property DealerCategoryID() As Integer
            Get
                Return Me.dealerCategoryIDField
            End Get
            Set
                Me.dealerCategoryIDField = value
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
        
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
            End Set
        End Property
        
        Public Property AccountManagerID() As Integer
            Get
                Return Me.accountManagerIDField
            End Get
            Set
                Me.accountManagerIDField = value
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
        
        Public Property IsOnlyActive() As Boolean
            Get
                Return Me.isOnlyActiveField
            End Get
            Set
                Me.isOnlyActiveField = value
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
    ''' Response envelope for dealer price book category calls. Save, save-with-compression and list
    ''' calls all complete with this same type, so one handler shape can read IsError, the list and
    ''' the count for all three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfDealerPriceBookCategory
        Inherits Object
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Array of DealerPriceBookCategory rows. It may be Nothing when the response has no list
        ''' element.
        ''' </summary>
        Private businessObjectListField() As DealerPriceBookCategory
        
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
        
        Public Property BusinessObjectList() As DealerPriceBookCategory()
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
    ''' One assignment of a price book category to a dealer, inheriting ModelBase. The dealer is
    ''' held as a ReferenceData object, while every other link is a plain Integer ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DealerPriceBookCategory
        Inherits ModelBase
        
        ''' <summary>
        ''' Reference-typed, so it is Nothing until assigned or deserialized. Check it before
        ''' reading its members.
        ''' </summary>
        Private dealerField As ReferenceData
        
        Private dealerCategoryIDField As Integer
        
        Private accountManagerIDField As Integer
        
        Private priceBookCategoryIDField As Integer
        
        Private networkIDField As Integer
        
        ''' <summary>
        ''' Unset, this holds Date.MinValue and is written like any other date.
        ''' </summary>
        Private effectiveDateField As Date
        
        Private priceBookTypeIDField As Integer
        
        Public Property Dealer() As ReferenceData
            Get
                Return Me.dealerField
            End Get
            Set
                Me.dealerField = value
            End Set
        End Property
        
        Public Property DealerCategoryID() As Integer
            Get
                Return Me.dealerCategoryIDField
            End Get
            Set
                Me.dealerCategoryIDField = value
            End Set
        End Property
        
        Public Property AccountManagerID() As Integer
            Get
                Return Me.accountManagerIDField
            End Get
            Set
                Me.accountManagerIDField = value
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
    ''' Response envelope for price book category save and list calls. It follows the same
    ''' six-member pattern as the other BusinessObjectOutOf… classes, with an array of
    ''' PriceBookCategory records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPriceBookCategory
        Inherits Object
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Array of PriceBookCategory records. Callers must allow for Nothing.
        ''' </summary>
        Private businessObjectListField() As PriceBookCategory
        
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
        
        Public Property BusinessObjectList() As PriceBookCategory()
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
    ''' Credential and session data passed as a serializable object. The string members stay Nothing
    ''' until assigned, and the XmlSerializer omits an element whose string is Nothing.
    ''' IsAuthenticated, EmployeeID and IsAPIUser are value types, so they are always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        Inherits Object
        
        ''' <summary>
        ''' Stored exactly as assigned. No trimming or case handling happens here.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        ''' <summary>
        ''' A second password string, independent of Password. Assigning one does not affect the
        ''' other.
        ''' </summary>
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' A Boolean carried in the object alongside the credentials. This class does not compute
        ''' it; it holds whatever was last assigned or deserialized.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        ''' <summary>
        ''' Separate from Password, so an object can carry both the current and a new value at once.
        ''' </summary>
        Private newPasswordField As String
        
        ''' <summary>
        ''' Unset, this is sent as 0.
        ''' </summary>
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' Free-form string, passed through without checks.
        ''' </summary>
        Private appServerPathField As String
        
        Private isAPIUserField As Boolean
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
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
    ''' Carries the outcome of an asynchronous price book category save to its completion handler.
    ''' The base AsyncCompletedEventArgs holds Error, Cancelled and UserState. This class adds the
    ''' response object array and a typed Result accessor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PriceBookCategorySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values handed in by the asynchronous call. Result reads only element
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can build one. The base constructor stores the
        ''' exception, the cancelled flag and the caller's state object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCategory
            Get
                ' Throws when the call was cancelled or ended with an error. The base class wraps
                ' Error in a TargetInvocationException, so the real cause is in its
                ' InnerException. This runs before the index so a failed call never returns a
                ' stale or empty value.
                Me.RaiseExceptionIfNecessary
                ' Option Strict On forbids an implicit narrowing conversion from Object, hence the
                ' explicit CType. A Nothing element comes back as Nothing, and an element of
                ' another type throws InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCategory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the price book category list call. Its Result type is the same one
    ''' the save call returns, so handlers for both can share the envelope-handling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PriceBookCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for this call. Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code inside this assembly can create it. Error, Cancelled and UserState go to the
        ''' base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCategory
            Get
                ' Reading Result after a failed or cancelled call throws here. Check Error and
                ' Cancelled first to handle those cases without an exception.
                Me.RaiseExceptionIfNecessary
                ' Explicit cast of the first response value to the category envelope. Nothing
                ' passes through unchanged.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCategory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the dealer price book category save call, delivering a dealer
    ''' category envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DealerPriceBookCategorySaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The base class keeps the exception, the cancellation flag and the
        ''' user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfDealerPriceBookCategory
            Get
                ' Surfaces a stored exception or a cancellation as a throw before any result is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to the dealer category envelope. A value of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfDealerPriceBookCategory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the save-with-compression variant. Its members and Result type
    ''' match the plain dealer category save arguments exactly, so the same handler logic applies to
    ''' both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DealerPriceBookCategorySaveWithCompressionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code inside this assembly can create it. State goes to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfDealerPriceBookCategory
            Get
                ' Throws on error or cancellation instead of returning a value.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the plain save variant. The result is the dealer category envelope.
                Return CType(Me.results(0),BusinessObjectOutOfDealerPriceBookCategory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the dealer price book category list call, using the same envelope
    ''' type as the dealer save calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DealerPriceBookCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the results array. Base fields hold Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfDealerPriceBookCategory
            Get
                ' Any exception or cancellation is raised here, before element 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the first response value typed as the dealer category envelope. Nothing
                ' stays Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfDealerPriceBookCategory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the price book list call. Result gives a
    ''' BusinessObjectOutOfPriceBook whose BusinessObjectList holds PriceBook records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PriceBookListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Results are kept as given, without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBook
            Get
                ' Throws for a failed or cancelled call, so a handler that reads Result without
                ' checking Error must expect an exception.
                Me.RaiseExceptionIfNecessary
                ' Casts the first response value to the price book envelope.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBook)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the network commission element list call. Its Result envelope holds
    ''' PriceBookCommissionStructure records, the same type that
    ''' PriceBook.PriceBookCommissionStructures uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NetworkProductCategoryCommissionElementListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only code inside this assembly can create it. Exception, cancellation and state are
        ''' passed to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBookCommissionStructure
            Get
                ' Raises any stored error or cancellation before the cast.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to the commission structure envelope. The wrong type throws
                ' InvalidCastException, and Nothing is returned as Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBookCommissionStructure)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the price book save call. It returns the same
    ''' BusinessObjectOutOfPriceBook type as the list call, so success and failure of the save are
    ''' read from IsError and ErrorMessage on that envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PriceBookSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for the save. Result reads only the first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The base class keeps Error, Cancelled and UserState for the handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPriceBook
            Get
                ' Throws if the save call failed in transport or was cancelled. A failure the
                ' service reports in the envelope does not throw here and must be read from
                ' IsError.
                Me.RaiseExceptionIfNecessary
                ' Explicit cast of element 0 to the price book envelope, as required under Option
                ' Strict On.
                Return CType(Me.results(0),BusinessObjectOutOfPriceBook)
            End Get
        End Property
    End Class
    
End Namespace
