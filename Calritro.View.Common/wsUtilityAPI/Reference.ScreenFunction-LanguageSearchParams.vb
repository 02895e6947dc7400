' Defines XML-serializable data carriers passed to and from the web service: screen, channel and
' screen-function-group records, request parameter objects, and a family of result wrappers. Each
' result wrapper pairs an error flag, code and message with a typed array of records, a record
' count and a metadata string. Every class is private fields behind public read/write properties
' with no logic, so values pass through unchanged between caller and serializer. XmlSerializer
' writes each public property as an element named after that property, so renaming a property
' changes the wire format. The XmlInclude attributes on the two base classes let a derived
' instance travel where the base type is declared.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsUtilityAPI
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScreenFunction
        Inherits ScreenFunctionbase
        
        ''' <summary>
        ''' Channel attached to this screen function. It starts as Nothing, and while it is Nothing
        ''' XmlSerializer leaves the element out entirely rather than writing an empty one.
        ''' </summary>
        Private screenFunctionChannelField As Channel
        
        ''' <summary>
        ''' Screen attached to this screen function, held apart from the channel reference. Setting
        ''' one never touches the other, and both default to Nothing.
        ''' </summary>
        Private screenFunctionScreenField As Screen
        
        ''' <summary>
        ''' Public read/write pairs like this are what XmlSerializer maps. The backing fields are
        ''' private, so the property names are what appear in the XML.
        ''' </summary>
        Public Property ScreenFunctionChannel() As Channel
            Get
                ' Returns the stored reference itself. Changes a caller makes to the returned
                ' Channel are therefore seen through this ScreenFunction as well.
                Return Me.screenFunctionChannelField
            End Get
            Set
                ' Stores whatever is passed, Nothing included, with no validation or copying.
                Me.screenFunctionChannelField = value
            End Set
        End Property
        
        Public Property ScreenFunctionScreen() As Screen
            Get
                ' Same reference semantics as the channel getter: the caller and this object share
                ' one Screen instance.
                Return Me.screenFunctionScreenField
            End Get
            Set
                ' Accepts Nothing, which simply removes the Screen element from the next
                ' serialized output.
                Me.screenFunctionScreenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Channel
        Inherits ModelBase
        
        ''' <summary>
        ''' Channel is a flat set of fourteen Boolean switches and two Decimal amounts. Each starts
        ''' at its type's default (False or 0) until assigned. No member marks a value as absent, so
        ''' an unset switch is indistinguishable from one deliberately set to False.
        ''' </summary>
        Private isAllowQuickModeSalesField As Boolean
        
        ''' <summary>
        ''' Independent flag like its neighbours: no setter in this class reads or changes any other
        ''' field, so flags can be combined in any pattern.
        ''' </summary>
        Private isSaleStockAutoAllocateField As Boolean
        
        Private isDeliveryItemMandatoryField As Boolean
        
        ''' <summary>
        ''' Held separately from bOrderValidationRequireField further down. No code links the two,
        ''' so setting one leaves the other as it was.
        ''' </summary>
        Private isOrderValidationRequireField As Boolean
        
        ''' <summary>
        ''' Defaults to False. A Channel built in code without setting it serializes this element as
        ''' false rather than omitting it.
        ''' </summary>
        Private isIdentityCheckMandatoryField As Boolean
        
        Private isConnectAfterDispatchingField As Boolean
        
        Private isLoadAllAddressesInSaleField As Boolean
        
        Private isCheckCreditLimitField As Boolean
        
        Private isCheckCreditTermsField As Boolean
        
        Private isReadTermsAndConditionsMandatoryField As Boolean
        
        Private isPromptForMarketingPromotionsField As Boolean
        
        Private isDisplayInvoiceDiscountField As Boolean
        
        ''' <summary>
        ''' The leading lowercase letter is part of the property name and therefore of the XML
        ''' element name. Any change to it changes the element that is read and written.
        ''' </summary>
        Private bAuthorisationMandatoryField As Boolean
        
        ''' <summary>
        ''' Counterpart of isOrderValidationRequireField above, with its own element name. The two
        ''' travel as separate values and may disagree.
        ''' </summary>
        Private bOrderValidationRequireField As Boolean
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values. XmlSerializer writes it in invariant form, so 250.10
        ''' goes out as 250.10 whatever the machine's regional settings.
        ''' </summary>
        Private saleLimitField As Decimal
        
        ''' <summary>
        ''' The setter accepts any Decimal, including zero and negatives. No range is enforced
        ''' anywhere in this class.
        ''' </summary>
        Private minimumMarginField As Decimal
        
        Public Property IsAllowQuickModeSales() As Boolean
            Get
                Return Me.isAllowQuickModeSalesField
            End Get
            Set
                ' Plain assignment with no change notification. Code holding this Channel sees the
                ' new value only when it next reads the property.
                Me.isAllowQuickModeSalesField = value
            End Set
        End Property
        
        Public Property IsSaleStockAutoAllocate() As Boolean
            Get
                Return Me.isSaleStockAutoAllocateField
            End Get
            Set
                Me.isSaleStockAutoAllocateField = value
            End Set
        End Property
        
        Public Property IsDeliveryItemMandatory() As Boolean
            Get
                Return Me.isDeliveryItemMandatoryField
            End Get
            Set
                Me.isDeliveryItemMandatoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes only isOrderValidationRequireField, never bOrderValidationRequireField.
        ''' </summary>
        Public Property IsOrderValidationRequire() As Boolean
            Get
                Return Me.isOrderValidationRequireField
            End Get
            Set
                Me.isOrderValidationRequireField = value
            End Set
        End Property
        
        Public Property IsIdentityCheckMandatory() As Boolean
            Get
                Return Me.isIdentityCheckMandatoryField
            End Get
            Set
                Me.isIdentityCheckMandatoryField = value
            End Set
        End Property
        
        Public Property IsConnectAfterDispatching() As Boolean
            Get
                Return Me.isConnectAfterDispatchingField
            End Get
            Set
                Me.isConnectAfterDispatchingField = value
            End Set
        End Property
        
        Public Property IsLoadAllAddressesInSale() As Boolean
            Get
                Return Me.isLoadAllAddressesInSaleField
            End Get
            Set
                Me.isLoadAllAddressesInSaleField = value
            End Set
        End Property
        
        Public Property IsCheckCreditLimit() As Boolean
            Get
                Return Me.isCheckCreditLimitField
            End Get
            Set
                Me.isCheckCreditLimitField = value
            End Set
        End Property
        
        Public Property IsCheckCreditTerms() As Boolean
            Get
                Return Me.isCheckCreditTermsField
            End Get
            Set
                Me.isCheckCreditTermsField = value
            End Set
        End Property
        
        Public Property IsReadTermsAndConditionsMandatory() As Boolean
            Get
                Return Me.isReadTermsAndConditionsMandatoryField
            End Get
            Set
                Me.isReadTermsAndConditionsMandatoryField = value
            End Set
        End Property
        
        Public Property IsPromptForMarketingPromotions() As Boolean
            Get
                Return Me.isPromptForMarketingPromotionsField
            End Get
            Set
                Me.isPromptForMarketingPromotionsField = value
            End Set
        End Property
        
        Public Property IsDisplayInvoiceDiscount() As Boolean
            Get
                Return Me.isDisplayInvoiceDiscountField
            End Get
            Set
                Me.isDisplayInvoiceDiscountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Property name kept exactly as written, prefix included. It is the element name
        ''' XmlSerializer matches when reading the XML back.
        ''' </summary>
        Public Property bAuthorisationMandatory() As Boolean
            Get
                Return Me.bAuthorisationMandatoryField
            End Get
            Set
                Me.bAuthorisationMandatoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second order-validation flag, reached only through this name. Compare with
        ''' IsOrderValidationRequire, which is stored in a different field.
        ''' </summary>
        Public Property bOrderValidationRequire() As Boolean
            Get
                Return Me.bOrderValidationRequireField
            End Get
            Set
                Me.bOrderValidationRequireField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Decimal unchanged. A Channel never assigned a limit reports 0 here.
        ''' </summary>
        Public Property SaleLimit() As Decimal
            Get
                Return Me.saleLimitField
            End Get
            Set
                Me.saleLimitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like SaleLimit, no rounding or scaling is applied on the way in or out.
        ''' </summary>
        Public Property MinimumMargin() As Decimal
            Get
                Return Me.minimumMarginField
            End Get
            Set
                Me.minimumMarginField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Screen
        Inherits ModelBase
        
        ''' <summary>
        ''' Screen record: an integer ID, two strings and one flag. The ID defaults to 0 and, as a
        ''' value type, is written as 0 when never assigned rather than being left out.
        ''' </summary>
        Private screenIDField As Integer
        
        ''' <summary>
        ''' A Nothing name is omitted from the XML, while an empty string is written as an empty
        ''' element. The two cases therefore reach the other side differently.
        ''' </summary>
        Private screenNameField As String
        
        ''' <summary>
        ''' Defaults to False until set. No other member of Screen depends on it.
        ''' </summary>
        Private isSequenceAvailableField As Boolean
        
        ''' <summary>
        ''' Stored as given. No check ties this string to ScreenName.
        ''' </summary>
        Private screenApplicationControlNameField As String
        
        Public Property ScreenID() As Integer
            Get
                ' Returns the raw integer. No lookup or caching happens behind this property.
                Return Me.screenIDField
            End Get
            Set
                Me.screenIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written verbatim. Whitespace and case are preserved through serialization.
        ''' </summary>
        Public Property ScreenName() As String
            Get
                Return Me.screenNameField
            End Get
            Set
                Me.screenNameField = value
            End Set
        End Property
        
        Public Property IsSequenceAvailable() As Boolean
            Get
                Return Me.isSequenceAvailableField
            End Get
            Set
                Me.isSequenceAvailableField = value
            End Set
        End Property
        
        Public Property ScreenApplicationControlName() As String
            Get
                Return Me.screenApplicationControlNameField
            End Get
            Set
                Me.screenApplicationControlNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionGroup)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScreenFunctionGroupBase
        Inherits ModelBase
        
        ''' <summary>
        ''' Base record for a screen function group. Its XmlInclude registers ScreenFunctionGroup,
        ''' so a derived instance assigned where this base type is declared is written with an
        ''' xsi:type marker and read back as the derived type.
        ''' </summary>
        Private screenFunctionGroupIDField As Integer
        
        ''' <summary>
        ''' Plain integer with no link to any ScreenFunction object. ScreenFunctionGroup also
        ''' carries a ScreenFunction reference, and nothing here keeps the two consistent.
        ''' </summary>
        Private dScreenFunctionIDField As Integer
        
        ''' <summary>
        ''' Nothing by default, in which case the element is omitted on serialization.
        ''' </summary>
        Private screenFunctionGroupNameField As String
        
        ''' <summary>
        ''' Separate from ScreenFunctionGroupName. Each string is set and serialized on its own.
        ''' </summary>
        Private screenFunctionGroupApplicationControlNameField As String
        
        ''' <summary>
        ''' Defaults to False, so a freshly created group reads as inactive until IsActive is set.
        ''' </summary>
        Private isActiveField As Boolean
        
        Public Property ScreenFunctionGroupID() As Integer
            Get
                Return Me.screenFunctionGroupIDField
            End Get
            Set
                Me.screenFunctionGroupIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is used as it stands. It is the element name in the XML, so it cannot be
        ''' changed without changing the wire format.
        ''' </summary>
        Public Property dScreenFunctionID() As Integer
            Get
                Return Me.dScreenFunctionIDField
            End Get
            Set
                Me.dScreenFunctionIDField = value
            End Set
        End Property
        
        Public Property ScreenFunctionGroupName() As String
            Get
                Return Me.screenFunctionGroupNameField
            End Get
            Set
                Me.screenFunctionGroupNameField = value
            End Set
        End Property
        
        Public Property ScreenFunctionGroupApplicationControlName() As String
            Get
                Return Me.screenFunctionGroupApplicationControlNameField
            End Get
            Set
                Me.screenFunctionGroupApplicationControlNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag belongs to ScreenFunctionGroupBase alone. The control base class below
        ''' declares its own IsActive, and the two are unrelated.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScreenFunctionGroup
        Inherits ScreenFunctionGroupBase
        
        ''' <summary>
        ''' Full ScreenFunction object carried alongside the inherited integer fields. It defaults
        ''' to Nothing and is omitted from XML until set.
        ''' </summary>
        Private screenFunctionField As ScreenFunction
        
        ''' <summary>
        ''' The property shares its name with its type. XmlSerializer uses the property name, giving
        ''' a ScreenFunction element whose content is a ScreenFunction.
        ''' </summary>
        Public Property ScreenFunction() As ScreenFunction
            Get
                Return Me.screenFunctionField
            End Get
            Set
                ' Assigning here does not update dScreenFunctionID in the base class. Keep both in
                ' step by hand if both are read.
                Me.screenFunctionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ScreenFunctionGroupControl)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScreenFunctionGroupControlBase
        Inherits ModelBase
        
        ''' <summary>
        ''' Base record for a control within a group. Its XmlInclude registers
        ''' ScreenFunctionGroupControl so the derived type survives serialization through a
        ''' base-typed slot. It holds three integer identifiers, two strings and an active flag.
        ''' </summary>
        Private screenFunctionGroupControlIDField As Integer
        
        ''' <summary>
        ''' Integer reference to a group. It is not derived from the ScreenFunctionGroup object that
        ''' the derived class can also hold, so the two may differ.
        ''' </summary>
        Private dScreenFunctionGroupIDField As Integer
        
        ''' <summary>
        ''' Held on its own here, even though ScreenFunctionGroupBase declares a member of the same
        ''' name. The two classes share no fields.
        ''' </summary>
        Private dScreenFunctionIDField As Integer
        
        Private screenFunctionGroupControlNameField As String
        
        Private screenFunctionGroupControlApplicationControlNameField As String
        
        ''' <summary>
        ''' Defaults to False. It is independent of the group's IsActive, so a control can be active
        ''' inside an inactive group as far as this data is concerned.
        ''' </summary>
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' Returns 0 for a control that was never given an ID.
        ''' </summary>
        Public Property ScreenFunctionGroupControlID() As Integer
            Get
                Return Me.screenFunctionGroupControlIDField
            End Get
            Set
                Me.screenFunctionGroupControlIDField = value
            End Set
        End Property
        
        Public Property dScreenFunctionGroupID() As Integer
            Get
                Return Me.dScreenFunctionGroupIDField
            End Get
            Set
                Me.dScreenFunctionGroupIDField = value
            End Set
        End Property
        
        Public Property dScreenFunctionID() As Integer
            Get
                Return Me.dScreenFunctionIDField
            End Get
            Set
                Me.dScreenFunctionIDField = value
            End Set
        End Property
        
        Public Property ScreenFunctionGroupControlName() As String
            Get
                Return Me.screenFunctionGroupControlNameField
            End Get
            Set
                Me.screenFunctionGroupControlNameField = value
            End Set
        End Property
        
        Public Property ScreenFunctionGroupControlApplicationControlName() As String
            Get
                Return Me.screenFunctionGroupControlApplicationControlNameField
            End Get
            Set
                Me.screenFunctionGroupControlApplicationControlNameField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScreenFunctionGroupControl
        Inherits ScreenFunctionGroupControlBase
        
        ''' <summary>
        ''' Group object carried with the control, and that group may itself hold a ScreenFunction.
        ''' XmlSerializer does not preserve shared references, so one instance set in both places is
        ''' written twice and read back as two separate objects.
        ''' </summary>
        Private screenFunctionGroupField As ScreenFunctionGroup
        
        ''' <summary>
        ''' Direct ScreenFunction reference, independent of any ScreenFunction inside
        ''' ScreenFunctionGroupField.
        ''' </summary>
        Private screenFunctionField As ScreenFunction
        
        Public Property ScreenFunctionGroup() As ScreenFunctionGroup
            Get
                ' Returns the stored group reference; edits through it change the group this
                ' control points to.
                Return Me.screenFunctionGroupField
            End Get
            Set
                Me.screenFunctionGroupField = value
            End Set
        End Property
        
        Public Property ScreenFunction() As ScreenFunction
            Get
                Return Me.screenFunctionField
            End Get
            Set
                ' Plain assignment with no check against the group's own ScreenFunction.
                Me.screenFunctionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ExportFileTypeSelectParam
        
        ''' <summary>
        ''' Request parameters for selecting export file types. Like the classes after it, this one
        ''' has no base class, so only these two members are serialized. The ID defaults to 0 and is
        ''' always sent.
        ''' </summary>
        Private exportFileTypeIDField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a parameter object built without setting it requests the data
        ''' without column details as far as this flag goes.
        ''' </summary>
        Private bIncludeColumnDataField As Boolean
        
        Public Property ExportFileTypeID() As Integer
            Get
                Return Me.exportFileTypeIDField
            End Get
            Set
                ' No range check: 0 and negative IDs are sent exactly as assigned.
                Me.exportFileTypeIDField = value
            End Set
        End Property
        
        Public Property bIncludeColumnData() As Boolean
            Get
                Return Me.bIncludeColumnDataField
            End Get
            Set
                Me.bIncludeColumnDataField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfExportFileType
        
        ''' <summary>
        ''' Result wrapper. IsError, ErrorCode and ErrorMessage describe failure, BusinessObjectList
        ''' carries the records, and ActualRecordsCount and MetaData travel alongside. All six are
        ''' independent fields, so nothing here stops a response from setting IsError and also
        ''' carrying records.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' Defaults to 0. With no Nullable type in use, a missing code and a code of 0 look the
        ''' same to the reader.
        ''' </summary>
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Nothing is omitted from the XML; an empty string is written as an empty element.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Null and empty arrays stay distinct. Nothing is left out of the XML and reads back as
        ''' Nothing, while a zero-length array is written as an empty element and reads back as a
        ''' zero-length array.
        ''' </summary>
        Private businessObjectListField() As ExportFileType
        
        ''' <summary>
        ''' Stored apart from the array and never computed from BusinessObjectList.Length. A list of
        ''' 20 items can therefore arrive with a count of 120.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' Free-form string passed through untouched. No parsing of it happens in this class.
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
        
        Public Property BusinessObjectList() As ExportFileType()
            Get
                ' Returns the stored array itself, not a copy. Replacing an element in the
                ' returned array changes this wrapper's contents.
                Return Me.businessObjectListField
            End Get
            Set
                ' Keeps the caller's array instance. Later changes the caller makes to that array
                ' show up here too.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfProfileUser
        
        ''' <summary>
        ''' Same six-member result shape as the export-file-type wrapper, with ProfileUser items.
        ''' The shape is repeated per item type rather than shared through a base class.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Typed as ProfileUser(). Only items of that type, or types XmlSerializer knows derive
        ''' from it, can be written into this list.
        ''' </summary>
        Private businessObjectListField() As ProfileUser
        
        ''' <summary>
        ''' No check against the array, so the count may be larger, smaller or equal to the number
        ''' of items present.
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
        
        Public Property BusinessObjectList() As ProfileUser()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfProfileQuickLinks
        
        ''' <summary>
        ''' Result wrapper for ProfileQuickLinks items, with the same independent error, list, count
        ''' and metadata fields.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing until assigned. An unset list and an empty list serialize differently, as
        ''' described for the export wrapper above.
        ''' </summary>
        Private businessObjectListField() As ProfileQuickLinks
        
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
        
        Public Property BusinessObjectList() As ProfileQuickLinks()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfProfileDetail
        
        ''' <summary>
        ''' Result wrapper for ProfileDetail items. Error fields default to False, 0 and Nothing
        ''' when the response leaves them out.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' The array is exposed directly by the property below, so callers share one instance with
        ''' this wrapper.
        ''' </summary>
        Private businessObjectListField() As ProfileDetail
        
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
        
        Public Property BusinessObjectList() As ProfileDetail()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ProfileSearchParams
        
        ''' <summary>
        ''' Request parameters carrying a profile ID and a user ID. Both are value types, default to
        ''' 0 and are always written, so an unset ID reaches the service as 0.
        ''' </summary>
        Private profileIDField As Integer
        
        ''' <summary>
        ''' Separate from ProfileID. Setting one does not clear or infer the other.
        ''' </summary>
        Private userIDField As Integer
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfProfile
        
        ''' <summary>
        ''' Result wrapper for Profile items, built the same way as the other BusinessObjectOutOf
        ''' classes.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Profile() array. Its XML is wrapped in a BusinessObjectList element named after this
        ''' property.
        ''' </summary>
        Private businessObjectListField() As Profile
        
        ''' <summary>
        ''' Integer count kept apart from the array; 0 by default even when a list is present.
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
        
        Public Property BusinessObjectList() As Profile()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfQuickLink
        
        ''' <summary>
        ''' Result wrapper for QuickLink items. Each of its six members is set and read
        ''' independently.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Array of QuickLink records, or Nothing when none was assigned or received.
        ''' </summary>
        Private businessObjectListField() As QuickLink
        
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
        
        Public Property BusinessObjectList() As QuickLink()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QuickLinkSearchParams
        
        ''' <summary>
        ''' Single-filter request object. QuickLinkTypeID defaults to 0 and is always serialized.
        ''' </summary>
        Private quickLinkTypeIDField As Integer
        
        ''' <summary>
        ''' Its shape matches QuickLinkTypeParameterSearchParams, but the XML type names differ, so
        ''' the two classes are not interchangeable on the wire.
        ''' </summary>
        Public Property QuickLinkTypeID() As Integer
            Get
                Return Me.quickLinkTypeIDField
            End Get
            Set
                Me.quickLinkTypeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfQuickLinkTypeParameter
        
        ''' <summary>
        ''' Result wrapper for QuickLinkTypeParameter items with the usual error, list, count and
        ''' metadata fields.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Typed array of QuickLinkTypeParameter. The getter hands out this same instance.
        ''' </summary>
        Private businessObjectListField() As QuickLinkTypeParameter
        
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
        
        Public Property BusinessObjectList() As QuickLinkTypeParameter()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class QuickLinkTypeParameterSearchParams
        
        ''' <summary>
        ''' Request object holding only a QuickLinkTypeID. It is a distinct XML type from
        ''' QuickLinkSearchParams, even though both carry one integer of the same name.
        ''' </summary>
        Private quickLinkTypeIDField As Integer
        
        Public Property QuickLinkTypeID() As Integer
            Get
                Return Me.quickLinkTypeIDField
            End Get
            Set
                Me.quickLinkTypeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfImportFile
        
        ''' <summary>
        ''' Result wrapper for ImportFile items. No member of this class reads another, so error
        ''' state and data are never reconciled here.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' ImportFile array. A Nothing value is omitted from the XML rather than sent as an empty
        ''' list.
        ''' </summary>
        Private businessObjectListField() As ImportFile
        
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
        
        Public Property BusinessObjectList() As ImportFile()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfImportExportTemplates
        
        ''' <summary>
        ''' Result wrapper for ImportExportTemplates items, following the same six-field layout.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' The array type is ImportExportTemplates(). Its element name in XML stays
        ''' BusinessObjectList, as in every other wrapper here.
        ''' </summary>
        Private businessObjectListField() As ImportExportTemplates
        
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
        
        Public Property BusinessObjectList() As ImportExportTemplates()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfNetworkIntegrationSetup
        
        ''' <summary>
        ''' Result wrapper for NetworkIntegrationSetup items. ErrorCode 0 and IsError False are also
        ''' what a response with no error fields deserializes to.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' NetworkIntegrationSetup array, shared by reference with any caller that reads or assigns
        ''' it.
        ''' </summary>
        Private businessObjectListField() As NetworkIntegrationSetup
        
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
        
        Public Property BusinessObjectList() As NetworkIntegrationSetup()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfLanguage
        
        ''' <summary>
        ''' Result wrapper for Language items, the response counterpart of LanguageSearchParams
        ''' below.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Language records, or Nothing. ActualRecordsCount beside it is not derived from this
        ''' array's length.
        ''' </summary>
        Private businessObjectListField() As Language
        
        ''' <summary>
        ''' Set and read on its own. For example, a response can hold 10 Language items while this
        ''' reports 57.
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
        
        Public Property BusinessObjectList() As Language()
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LanguageSearchParams
        
        ''' <summary>
        ''' Request filter for languages: three integer identifiers, paging values, a search option,
        ''' a keyword and two Boolean switches. Every integer and Boolean is always written, at 0 or
        ''' False when unset. Only Keyword can be left out of the XML, by being Nothing.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Independent of ID and LanguageID. All three default to 0 and are sent together.
        ''' </summary>
        Private applicationIDField As Integer
        
        Private languageIDField As Integer
        
        ''' <summary>
        ''' Sent exactly as assigned with no clamping. A PageSize of 0 or a negative value goes out
        ''' unchanged.
        ''' </summary>
        Private pageSizeField As Integer
        
        ''' <summary>
        ''' Paired with PageSize only by the caller. For example, setting PageSize 25 and PageNo 2
        ''' sends those two numbers as they are, and no offset is computed here.
        ''' </summary>
        Private pageNoField As Integer
        
        ''' <summary>
        ''' Integer code passed through untouched. This class does not interpret or validate it.
        ''' </summary>
        Private searchOptionIDField As Integer
        
        ''' <summary>
        ''' Nothing omits the Keyword element, while an empty string sends an empty one. The service
        ''' receives two different documents for these cases.
        ''' </summary>
        Private keywordField As String
        
        ''' <summary>
        ''' Defaults to False. It is sent even when the caller never touched it.
        ''' </summary>
        Private onlyUpdatedField As Boolean
        
        ''' <summary>
        ''' Independent of OnlyUpdated, so any of the four combinations can be sent.
        ''' </summary>
        Private onlyDefaultField As Boolean
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
        
        Public Property LanguageID() As Integer
            Get
                Return Me.languageIDField
            End Get
            Set
                Me.languageIDField = value
            End Set
        End Property
        
        Public Property PageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                ' Stores the value with no lower or upper bound.
                Me.pageSizeField = value
            End Set
        End Property
        
        Public Property PageNo() As Integer
            Get
                Return Me.pageNoField
            End Get
            Set
                Me.pageNoField = value
            End Set
        End Property
        
        Public Property SearchOptionID() As Integer
            Get
                Return Me.searchOptionIDField
            End Get
            Set
                Me.searchOptionIDField = value
            End Set
        End Property
        
        Public Property Keyword() As String
            Get
                Return Me.keywordField
            End Get
            Set
                ' No trimming or case change, so leading and trailing spaces are sent as typed.
                Me.keywordField = value
            End Set
        End Property
        
        Public Property OnlyUpdated() As Boolean
            Get
                Return Me.onlyUpdatedField
            End Get
            Set
                Me.onlyUpdatedField = value
            End Set
        End Property
        
        Public Property OnlyDefault() As Boolean
            Get
                Return Me.onlyDefaultField
            End Get
            Set
                Me.onlyDefaultField = value
            End Set
        End Property
    End Class
    
End Namespace
