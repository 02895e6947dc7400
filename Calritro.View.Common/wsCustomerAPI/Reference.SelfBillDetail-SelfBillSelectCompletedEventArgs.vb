' Defines XML-serializable data classes and the completion-argument classes that hand back their
' results from asynchronous calls. The parameter classes SelfBillSearchParams,
' StatementSearchParam, CustomerSearchParams, CustomerSelectParams and Authentication keep plain
' values in private fields behind public read/write properties, and the serializer needs nothing
' more than that. Six BusinessObjectOutOf classes share one envelope layout: an error flag, an
' error code, an error message, a typed array of rows, a separate record count and a metadata
' string. Each CompletedEventArgs class receives a raw results array in its Friend constructor.
' Its Result property first rethrows any stored error or cancellation, then casts element zero to
' that class's envelope type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCustomerAPI
    
    ''' <summary>
    ''' One row of self-bill detail data, carried in
    ''' BusinessObjectOutOfSelfBillDetail.BusinessObjectList. XmlTypeAttribute puts the XML type in
    ''' the namespace it names. No member has an XmlElement override, so each element name is the
    ''' property name exactly as written and compared case-sensitively, and renaming a property
    ''' changes what is written and what is matched on read. SerializableAttribute also lets runtime
    ''' serialization copy the private fields directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SelfBillDetail
        
        ''' <summary>
        ''' Date is a value type and has no Specified companion member, so the serializer always
        ''' writes it. A row whose date was never set carries Date.MinValue, written as
        ''' 0001-01-01T00:00:00, rather than leaving the element out.
        ''' </summary>
        Private connectionDateField As Date
        
        ''' <summary>
        ''' String members default to Nothing. A Nothing string is left out of the XML instead of
        ''' being written as an empty element, and a message without the element leaves the field
        ''' Nothing again on read.
        ''' </summary>
        Private userNameField As String
        
        ''' <summary>
        ''' The XML serializer ignores private fields and names the element after the property. The
        ''' tag is therefore IMEI in capitals, whatever casing this field uses.
        ''' </summary>
        Private iMEIField As String
        
        Private handSetModelField As String
        
        Private phoneNumberField As String
        
        Private simSerialField As String
        
        ''' <summary>
        ''' Backs CommssionName. The element name is that property name spelt as it stands, so
        ''' altering the property spelling stops it matching elements that use the present spelling.
        ''' </summary>
        Private commssionNameField As String
        
        Private tarrifField As String
        
        ''' <summary>
        ''' Decimal stores base-10 amounts exactly, so 12.10 stays 12.10 instead of becoming a
        ''' binary approximation. It defaults to 0 and, being a value type, is always written, so a
        ''' missing amount and a zero amount look the same to a reader.
        ''' </summary>
        Private commissionAmountField As Decimal
        
        Private serviceProviderNameField As String
        
        ''' <summary>
        ''' Like every property in these data classes, it stores and returns the value with no
        ''' checks, so any Date is accepted unchanged.
        ''' </summary>
        Public Property ConnectionDate() As Date
            Get
                Return Me.connectionDateField
            End Get
            Set
                Me.connectionDateField = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property IMEI() As String
            Get
                Return Me.iMEIField
            End Get
            Set
                Me.iMEIField = value
            End Set
        End Property
        
        Public Property HandSetModel() As String
            Get
                Return Me.handSetModelField
            End Get
            Set
                Me.handSetModelField = value
            End Set
        End Property
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property SimSerial() As String
            Get
                Return Me.simSerialField
            End Get
            Set
                Me.simSerialField = value
            End Set
        End Property
        
        Public Property CommssionName() As String
            Get
                Return Me.commssionNameField
            End Get
            Set
                Me.commssionNameField = value
            End Set
        End Property
        
        Public Property Tarrif() As String
            Get
                Return Me.tarrifField
            End Get
            Set
                Me.tarrifField = value
            End Set
        End Property
        
        Public Property CommissionAmount() As Decimal
            Get
                Return Me.commissionAmountField
            End Get
            Set
                Me.commissionAmountField = value
            End Set
        End Property
        
        Public Property ServiceProviderName() As String
            Get
                Return Me.serviceProviderNameField
            End Get
            Set
                Me.serviceProviderNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response envelope whose rows are SelfBillDetail objects. All six BusinessObjectOutOf classes
    ''' in this file repeat this same six-member layout, but they share no base type or interface.
    ''' Code that handles one envelope has to be written again for each of the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSelfBillDetail
        
        ''' <summary>
        ''' IsError, ErrorCode and ErrorMessage are independent fields, and nothing here sets one
        ''' from another. Test IsError itself rather than inferring it from a non-zero ErrorCode or
        ''' a non-Nothing ErrorMessage.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' When the message has no element for this array, it stays Nothing on read, which is
        ''' different from an empty array. Code that loops over BusinessObjectList must test for
        ''' Nothing first.
        ''' </summary>
        Private businessObjectListField() As SelfBillDetail
        
        ''' <summary>
        ''' Kept apart from the array, and nothing here keeps it equal to BusinessObjectList.Length.
        ''' A 20-row list can arrive beside a count of 135 and both pass through unchanged.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' An opaque string carried through as is; no code in this file parses or builds it.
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
        ''' Returns the stored array reference itself, not a copy. A caller that replaces an element
        ''' changes it for every other holder of this envelope.
        ''' </summary>
        Public Property BusinessObjectList() As SelfBillDetail()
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
    ''' One summary row, carried in BusinessObjectOutOfSelfBillSummary, which is what
    ''' SelfBillSelectCompletedEventArgs.Result returns. The five connection counts are separate
    ''' integers. No code here derives one from the others or checks that brought forward, sold,
    ''' returned, activated and carried forward balance, so any totals must be computed by the
    ''' caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SelfBillSummary
        
        Private networkNameField As String
        
        ''' <summary>
        ''' CommissionAmount, VatAmount and Price are three separate Decimal values. None is
        ''' computed from another here, and each defaults to 0 and is always serialized.
        ''' </summary>
        Private commissionAmountField As Decimal
        
        Private vatAmountField As Decimal
        
        ''' <summary>
        ''' Integer counts have no Specified companion, so an unset count is written as 0. Negative
        ''' values are accepted as given.
        ''' </summary>
        Private broughtForwardConnectionsField As Integer
        
        Private soldConnectionsField As Integer
        
        Private returnedConnectionsField As Integer
        
        Private activatedConnectionsField As Integer
        
        Private carriedForwardConnectionsField As Integer
        
        Private priceField As Decimal
        
        ''' <summary>
        ''' Left out of the XML when Nothing, like the other string members in this class.
        ''' </summary>
        Private sectionNameField As String
        
        Public Property NetworkName() As String
            Get
                Return Me.networkNameField
            End Get
            Set
                Me.networkNameField = value
            End Set
        End Property
        
        Public Property CommissionAmount() As Decimal
            Get
                Return Me.commissionAmountField
            End Get
            Set
                Me.commissionAmountField = value
            End Set
        End Property
        
        Public Property VatAmount() As Decimal
            Get
                Return Me.vatAmountField
            End Get
            Set
                Me.vatAmountField = value
            End Set
        End Property
        
        Public Property BroughtForwardConnections() As Integer
            Get
                Return Me.broughtForwardConnectionsField
            End Get
            Set
                Me.broughtForwardConnectionsField = value
            End Set
        End Property
        
        Public Property SoldConnections() As Integer
            Get
                Return Me.soldConnectionsField
            End Get
            Set
                Me.soldConnectionsField = value
            End Set
        End Property
        
        Public Property ReturnedConnections() As Integer
            Get
                Return Me.returnedConnectionsField
            End Get
            Set
                Me.returnedConnectionsField = value
            End Set
        End Property
        
        Public Property ActivatedConnections() As Integer
            Get
                Return Me.activatedConnectionsField
            End Get
            Set
                Me.activatedConnectionsField = value
            End Set
        End Property
        
        Public Property CarriedForwardConnections() As Integer
            Get
                Return Me.carriedForwardConnectionsField
            End Get
            Set
                Me.carriedForwardConnectionsField = value
            End Set
        End Property
        
        Public Property Price() As Decimal
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property SectionName() As String
            Get
                Return Me.sectionNameField
            End Get
            Set
                Me.sectionNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope returned by SelfBillSelectCompletedEventArgs.Result. Its rows are SelfBillSummary
    ''' objects. The error, count and metadata members behave exactly as in
    ''' BusinessObjectOutOfSelfBillDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSelfBillSummary
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing when the response carries no row list, and an empty array when it carries an
        ''' empty one; test for Nothing before indexing.
        ''' </summary>
        Private businessObjectListField() As SelfBillSummary
        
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
        
        ''' <summary>
        ''' Hands out the stored array reference, so edits made through it are shared.
        ''' </summary>
        Public Property BusinessObjectList() As SelfBillSummary()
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
    ''' Envelope returned by SelfBillListCompletedEventArgs.Result, with SelfBill objects as its
    ''' rows and the same six members as the other envelopes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSelfBill
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' The element type SelfBill is referenced only by name here. Its shape decides how each
        ''' row is read, and nothing in this class inspects it.
        ''' </summary>
        Private businessObjectListField() As SelfBill
        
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
        
        Public Property BusinessObjectList() As SelfBill()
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
    ''' Filter values for a self-bill query. None of the five members is checked here, so DateFrom
    ''' later than DateTo, a negative DealerCategoryID or an empty SelfBillReference all reach the
    ''' serializer unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SelfBillSearchParams
        
        ''' <summary>
        ''' Always written because it is a value type, so an unset value goes out as 0 and cannot be
        ''' told apart from a deliberate 0.
        ''' </summary>
        Private dealerCategoryIDField As Integer
        
        ''' <summary>
        ''' Written as a wrapper element named DealerIDList holding one int element per entry, in
        ''' array order, with duplicates kept. A Nothing array omits the wrapper entirely, while an
        ''' empty array writes an empty wrapper, so the two cases differ on the wire.
        ''' </summary>
        Private dealerIDListField() As Integer
        
        Private selfBillReferenceField As String
        
        ''' <summary>
        ''' DateFrom and DateTo both default to Date.MinValue and are always written. Nothing here
        ''' enforces DateFrom not after DateTo or strips the time part.
        ''' </summary>
        Private dateFromField As Date
        
        Private dateToField As Date
        
        Public Property DealerCategoryID() As Integer
            Get
                Return Me.dealerCategoryIDField
            End Get
            Set
                Me.dealerCategoryIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the caller's array reference as stored, so changing entries after assignment
        ''' changes what is serialized later.
        ''' </summary>
        Public Property DealerIDList() As Integer()
            Get
                Return Me.dealerIDListField
            End Get
            Set
                Me.dealerIDListField = value
            End Set
        End Property
        
        Public Property SelfBillReference() As String
            Get
                Return Me.selfBillReferenceField
            End Get
            Set
                Me.selfBillReferenceField = value
            End Set
        End Property
        
        Public Property DateFrom() As Date
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
            End Set
        End Property
        
        Public Property DateTo() As Date
            Get
                Return Me.dateToField
            End Get
            Set
                Me.dateToField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope returned by CommissionStatementDetailListCompletedEventArgs.Result. Its rows are
    ''' CommissionStatementDetail objects, and its other members are read the same way as in the
    ''' other envelopes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCommissionStatementDetail
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing versus empty array carries the same meaning as in the other envelopes: absent
        ''' element versus present but empty.
        ''' </summary>
        Private businessObjectListField() As CommissionStatementDetail
        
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
        
        Public Property BusinessObjectList() As CommissionStatementDetail()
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
    ''' Envelope shared by two completion classes: CommissionStatementListCompletedEventArgs and
    ''' AccountStatementListCompletedEventArgs both cast results(0) to this type. Changing it
    ''' therefore affects both Result properties. Its rows are Statement objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfStatement
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As Statement
        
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
        
        Public Property BusinessObjectList() As Statement()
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
    ''' Filter values for a statement query. The three Boolean flags are independent fields, so
    ''' nothing stops IsSaleLedgerOnly and IsPurchaseLedgerOnly from both being True. Each flag
    ''' defaults to False and is always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class StatementSearchParam
        
        Private isOnlyUnAllocatedField As Boolean
        
        Private isSaleLedgerOnlyField As Boolean
        
        Private isPurchaseLedgerOnlyField As Boolean
        
        ''' <summary>
        ''' Long here and in CustomerSelectParams, but Integer in CustomerSearchParams. A value
        ''' above 2,147,483,647, such as 3,000,000,000, fits here but not in
        ''' CustomerSearchParams.CustomerID.
        ''' </summary>
        Private customerIDField As Long
        
        ''' <summary>
        ''' Both dates default to Date.MinValue and are serialized even when untouched; no ordering
        ''' between them is checked.
        ''' </summary>
        Private dateFromField As Date
        
        Private dateToField As Date
        
        Public Property IsOnlyUnAllocated() As Boolean
            Get
                Return Me.isOnlyUnAllocatedField
            End Get
            Set
                Me.isOnlyUnAllocatedField = value
            End Set
        End Property
        
        Public Property IsSaleLedgerOnly() As Boolean
            Get
                Return Me.isSaleLedgerOnlyField
            End Get
            Set
                Me.isSaleLedgerOnlyField = value
            End Set
        End Property
        
        Public Property IsPurchaseLedgerOnly() As Boolean
            Get
                Return Me.isPurchaseLedgerOnlyField
            End Get
            Set
                Me.isPurchaseLedgerOnlyField = value
            End Set
        End Property
        
        Public Property CustomerID() As Long
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property DateFrom() As Date
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
            End Set
        End Property
        
        Public Property DateTo() As Date
            Get
                Return Me.dateToField
            End Get
            Set
                Me.dateToField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Search filter with 31 settable members, none of them validated. String members left as
    ''' Nothing are dropped from the XML. Every Integer, Long, Boolean and Date member is always
    ''' written, so an untouched instance still sends CustomerID 0, Active False, bDeleted False,
    ''' Birthday as Date.MinValue and so on. A receiver cannot tell an unset numeric or Boolean
    ''' filter from one set to its default value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerSearchParams
        
        ''' <summary>
        ''' Integer, so it holds at most 2,147,483,647, narrower than the Long CustomerID in
        ''' StatementSearchParam and CustomerSelectParams.
        ''' </summary>
        Private customerIDField As Integer
        
        Private customerNameField As String
        
        Private organisationNameField As String
        
        Private customerCodeField As String
        
        ''' <summary>
        ''' A Date with no Specified companion, so it is sent as Date.MinValue whenever no birthday
        ''' has been assigned.
        ''' </summary>
        Private birthdayField As Date
        
        Private referenceField As String
        
        ''' <summary>
        ''' Active, bDeleted and IsApproved are separate Booleans that default to False. Nothing
        ''' here ties one to another.
        ''' </summary>
        Private activeField As Boolean
        
        Private postCodeField As String
        
        Private streetField As String
        
        Private cityField As String
        
        Private countryIDField As Integer
        
        Private mobileField As String
        
        Private phoneField As String
        
        Private networkReferenceField As String
        
        ''' <summary>
        ''' Backs the property bDeleted. Its lower-case initial becomes the element name exactly,
        ''' and because XML names are case-sensitive, an element spelt BDeleted would not bind to
        ''' it.
        ''' </summary>
        Private bDeletedField As Boolean
        
        Private customerTypeIDField As Integer
        
        ''' <summary>
        ''' PhoneAll is a separate string from Phone and Mobile. Nothing here fills it from them or
        ''' the reverse.
        ''' </summary>
        Private phoneAllField As String
        
        Private networkDealerCodeField As String
        
        Private vATNumberField As String
        
        Private alternativeRefField As String
        
        Private customerCategoryIDField As Integer
        
        Private accountManagerIDField As Integer
        
        Private isApprovedField As Boolean
        
        ''' <summary>
        ''' Long, unlike the Integer ID members around it. Copying it into an Integer variable needs
        ''' a range check for values above 2,147,483,647.
        ''' </summary>
        Private employeeLoginIDField As Long
        
        Private contactNameField As String
        
        Private statusField As Integer
        
        Private applicationIDField As Integer
        
        Private accountManagerNameField As String
        
        ''' <summary>
        ''' PageSize, Page and IsCount are plain values with no checks. Zero or negative numbers are
        ''' sent as given, and no code here computes a row offset from them.
        ''' </summary>
        Private pageSizeField As Integer
        
        Private pageField As Integer
        
        Private isCountField As Boolean
        
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property OrganisationName() As String
            Get
                Return Me.organisationNameField
            End Get
            Set
                Me.organisationNameField = value
            End Set
        End Property
        
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
            End Set
        End Property
        
        Public Property Birthday() As Date
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
            End Set
        End Property
        
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property
        
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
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
        
        Public Property Mobile() As String
            Get
                Return Me.mobileField
            End Get
            Set
                Me.mobileField = value
            End Set
        End Property
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property NetworkReference() As String
            Get
                Return Me.networkReferenceField
            End Get
            Set
                Me.networkReferenceField = value
            End Set
        End Property
        
        Public Property bDeleted() As Boolean
            Get
                Return Me.bDeletedField
            End Get
            Set
                Me.bDeletedField = value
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
        
        Public Property PhoneAll() As String
            Get
                Return Me.phoneAllField
            End Get
            Set
                Me.phoneAllField = value
            End Set
        End Property
        
        Public Property NetworkDealerCode() As String
            Get
                Return Me.networkDealerCodeField
            End Get
            Set
                Me.networkDealerCodeField = value
            End Set
        End Property
        
        Public Property VATNumber() As String
            Get
                Return Me.vATNumberField
            End Get
            Set
                Me.vATNumberField = value
            End Set
        End Property
        
        Public Property AlternativeRef() As String
            Get
                Return Me.alternativeRefField
            End Get
            Set
                Me.alternativeRefField = value
            End Set
        End Property
        
        Public Property CustomerCategoryID() As Integer
            Get
                Return Me.customerCategoryIDField
            End Get
            Set
                Me.customerCategoryIDField = value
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
        
        Public Property IsApproved() As Boolean
            Get
                Return Me.isApprovedField
            End Get
            Set
                Me.isApprovedField = value
            End Set
        End Property
        
        Public Property EmployeeLoginID() As Long
            Get
                Return Me.employeeLoginIDField
            End Get
            Set
                Me.employeeLoginIDField = value
            End Set
        End Property
        
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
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
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property AccountManagerName() As String
            Get
                Return Me.accountManagerNameField
            End Get
            Set
                Me.accountManagerNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 and is always serialized, so a caller that never sets it sends a page size
        ''' of 0.
        ''' </summary>
        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property
        
        Public Property Page() As Integer
            Get
                Return Me.pageField
            End Get
            Set
                Me.pageField = value
            End Set
        End Property
        
        Public Property IsCount() As Boolean
            Get
                Return Me.isCountField
            End Get
            Set
                Me.isCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request values for a customer select call. CustomerID and CustomerReference can both be set
    ''' at once, since nothing makes them exclusive. The seven Is...Required flags default to False
    ''' and are always serialized, so a caller that sets none of them sends all seven as False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CustomerSelectParams
        
        ''' <summary>
        ''' Long, matching StatementSearchParam.CustomerID rather than the Integer in
        ''' CustomerSearchParams.
        ''' </summary>
        Private customerIDField As Long
        
        ''' <summary>
        ''' Left out of the XML when Nothing, so supplying only CustomerID sends no reference
        ''' element at all.
        ''' </summary>
        Private customerReferenceField As String
        
        Private isAddressDetailsRequiredField As Boolean
        
        Private isCommunicationDetailsRequiredField As Boolean
        
        Private isCustomerOpportunityDetailsRequiredField As Boolean
        
        Private isContactDetailsRequiredField As Boolean
        
        Private isProofDetailsRequiredField As Boolean
        
        Private isSharedAccountManagerDetailsRequiredField As Boolean
        
        Private isBankAccountDetailsRequiredField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and is always written, so an unset application ID goes out as 0.
        ''' </summary>
        Private applicationIDField As Integer
        
        Public Property CustomerID() As Long
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set
                Me.customerReferenceField = value
            End Set
        End Property
        
        Public Property IsAddressDetailsRequired() As Boolean
            Get
                Return Me.isAddressDetailsRequiredField
            End Get
            Set
                Me.isAddressDetailsRequiredField = value
            End Set
        End Property
        
        Public Property IsCommunicationDetailsRequired() As Boolean
            Get
                Return Me.isCommunicationDetailsRequiredField
            End Get
            Set
                Me.isCommunicationDetailsRequiredField = value
            End Set
        End Property
        
        Public Property IsCustomerOpportunityDetailsRequired() As Boolean
            Get
                Return Me.isCustomerOpportunityDetailsRequiredField
            End Get
            Set
                Me.isCustomerOpportunityDetailsRequiredField = value
            End Set
        End Property
        
        Public Property IsContactDetailsRequired() As Boolean
            Get
                Return Me.isContactDetailsRequiredField
            End Get
            Set
                Me.isContactDetailsRequiredField = value
            End Set
        End Property
        
        Public Property IsProofDetailsRequired() As Boolean
            Get
                Return Me.isProofDetailsRequiredField
            End Get
            Set
                Me.isProofDetailsRequiredField = value
            End Set
        End Property
        
        Public Property IsSharedAccountManagerDetailsRequired() As Boolean
            Get
                Return Me.isSharedAccountManagerDetailsRequiredField
            End Get
            Set
                Me.isSharedAccountManagerDetailsRequiredField = value
            End Set
        End Property
        
        Public Property IsBankAccountDetailsRequired() As Boolean
            Get
                Return Me.isBankAccountDetailsRequiredField
            End Get
            Set
                Me.isBankAccountDetailsRequiredField = value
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
    ''' Envelope returned by four completion classes: CustomerSaveCompletedEventArgs,
    ''' CustomerSelectCompletedEventArgs, CustomerSelectV2CompletedEventArgs and
    ''' CustomerListCompletedEventArgs. A change here affects the Result of all four. Its rows are
    ''' Customer objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCustomer
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing when the response carries no list; check it before indexing, because a record
        ''' count may be non-zero while this is Nothing.
        ''' </summary>
        Private businessObjectListField() As Customer
        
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
        
        Public Property BusinessObjectList() As Customer()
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
    ''' Holds user name, password strings, dealer code, an IsAuthenticated flag, an employee ID and
    ''' a server path side by side as ordinary read/write properties. Nothing here validates or
    ''' derives any of them. IsAuthenticated is only whatever value was last assigned or
    ''' deserialized, and no member of this class sets it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        Private userNameField As String
        
        ''' <summary>
        ''' Password, PasswordLevel2 and NewPassword are three independent strings. Nothing copies
        ''' one into another, and each is omitted from the XML when Nothing.
        ''' </summary>
        Private passwordField As String
        
        Private dealerCodeField As String
        
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' Boolean defaulting to False and always written, so an untouched instance sends
        ''' IsAuthenticated as False.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        Private newPasswordField As String
        
        ''' <summary>
        ''' Integer defaulting to 0 and always serialized; nothing here links it to UserName.
        ''' </summary>
        Private employeeIDField As Integer
        
        Private appServerPathField As String
        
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
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous call whose result is a BusinessObjectOutOfCustomer.
    ''' Error, Cancelled and UserState come from AsyncCompletedEventArgs. This class adds only
    ''' Result, which unwraps the stored results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the call; only element zero is ever read. The constructor assigns
        ''' the passed array reference, so the array is shared, not copied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create instances; code outside can only
        ''' receive them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the exception and cancelled values that RaiseExceptionIfNecessary
            ' checks later. They must be passed here for Result to throw on failure or
            ' cancellation.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomer
            Get
                ' Runs before any cast. It throws InvalidOperationException when Cancelled is
                ' True, or TargetInvocationException wrapping Error when an exception was passed
                ' in. Check Cancelled and Error first to avoid the throw.
                Me.RaiseExceptionIfNecessary
                ' Reads only results(0). A Nothing array throws NullReferenceException, an empty
                ' array throws IndexOutOfRangeException, and an element of another type makes
                ' CType throw InvalidCastException. A Nothing element simply yields Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfCustomer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same unwrapping as CustomerSaveCompletedEventArgs, returning the same
    ''' BusinessObjectOutOfCustomer envelope for a select call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on cancellation or a stored error before casting, so the returned envelope can be
        ''' trusted to come from a completed call; its own IsError still needs checking.
        ''' </summary>
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfCustomer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape and result type as CustomerSelectCompletedEventArgs. The two are separate
    ''' classes, so one cannot be passed where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerSelectV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfCustomer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is again a BusinessObjectOutOfCustomer. A list of customers arrives in its
    ''' BusinessObjectList, and ActualRecordsCount arrives separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomer
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast fails with InvalidCastException if results(0) holds any type other than
                ' BusinessObjectOutOfCustomer.
                Return CType(Me.results(0),BusinessObjectOutOfCustomer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unwraps a BusinessObjectOutOfStatement, the same envelope type used by
    ''' AccountStatementListCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CommissionStatementListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfStatement
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfStatement)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same unwrapping as CommissionStatementListCompletedEventArgs, with the same
    ''' BusinessObjectOutOfStatement result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AccountStatementListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfStatement
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first slot of results is used; any further elements in the array are
                ' ignored.
                Return CType(Me.results(0),BusinessObjectOutOfStatement)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unwraps a BusinessObjectOutOfCommissionStatementDetail, the only completion class in this
    ''' file returning that envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CommissionStatementDetailListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfCommissionStatementDetail
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfCommissionStatementDetail)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unwraps a BusinessObjectOutOfSelfBill, whose rows are SelfBill objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SelfBillListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfSelfBill
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfSelfBill)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a BusinessObjectOutOfSelfBillSummary, not the detail envelope, so its rows are
    ''' SelfBillSummary objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SelfBillSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfSelfBillSummary
            Get
                ' Cancellation or a stored error throws here, so Result never returns an envelope
                ' for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' The cast fails with InvalidCastException unless results(0) holds a
                ' BusinessObjectOutOfSelfBillSummary or Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfSelfBillSummary)
            End Get
        End Property
    End Class
    
End Namespace
