' Holds data that is sent to and received from a web service as XML: addresses, product templates
' with their lookup lists, manufacturers, departments, categories, account codes, application
' products, trackable items, search parameters and result wrappers. Each class keeps its values in
' private fields behind read/write properties, with no logic, validation or shared state, so the
' order of calls does not matter. XmlSerializer maps each public property to an element in the
' namespace named by the class's XmlType attribute. Classes nest inside one another; for example,
' a product template holds an array of categories, and each category holds a department. Each
' result wrapper pairs an error flag, code and message with an array of one entity type and a
' separate record count.
Namespace wsStockAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class Address
        Inherits ModelBase
        
        ''' <summary>
        ''' Each public read/write property of Address becomes an XML element named after the
        ''' property, so renaming a property changes the message the service sees. Because the class
        ''' is marked Serializable, runtime serializers that work on fields rely on these private
        ''' field names, so renaming a field can break data saved that way. Strings start as
        ''' Nothing, Integers as 0, Booleans as False and the Date as Date.MinValue, and nothing in
        ''' the class sets other defaults.
        ''' </summary>
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Private addressLine3Field As String
        
        Private addressLine4Field As String
        
        ''' <summary>
        ''' The five address lines are independent strings with no ordering or compacting. Leaving
        ''' AddressLine2 as Nothing while AddressLine3 has text keeps that gap exactly as given.
        ''' </summary>
        Private addressLine5Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private postCodeField As String
        
        ''' <summary>
        ''' Country is a ReferenceData object rather than a code string. When it is Nothing,
        ''' XmlSerializer writes no Country element at all, and an incoming message without that
        ''' element leaves the field as Nothing.
        ''' </summary>
        Private countryField As ReferenceData
        
        ''' <summary>
        ''' IsDefault is a value type, so it is always written, and an unset address sends False.
        ''' Nothing here checks that only one address in a set is marked as the default.
        ''' </summary>
        Private isDefaultField As Boolean
        
        ''' <summary>
        ''' DateSince has no companion Specified member, so it is serialized even when never set. An
        ''' untouched value goes out as 0001-01-01T00:00:00, which a receiver cannot tell apart from
        ''' a deliberate date.
        ''' </summary>
        Private dateSinceField As Date
        
        ''' <summary>
        ''' This duration is stored on its own and is never computed from DateSince. Setting one
        ''' leaves the other unchanged, so the two can disagree.
        ''' </summary>
        Private durationFromInMonthsField As Integer
        
        Private premisesTypeField As ReferenceData
        
        Private isUsedForCreditCheckField As Boolean
        
        ''' <summary>
        ''' AddressSequence is a plain integer with no uniqueness or range check. Two addresses can
        ''' carry the same sequence, and 0 means either unset or a real zero.
        ''' </summary>
        Private addressSequenceField As Integer
        
        ''' <summary>
        ''' FullAddress is stored separately rather than built from the address lines, City, State
        ''' and PostCode. Changing AddressLine1 does not update it, so callers that need both must
        ''' set both.
        ''' </summary>
        Private fullAddressField As String
        
        Private houseNameField As String
        
        Private consigneeNameField As String
        
        Private addressCodeField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' CustomerID and ContactID are always serialized. A value of 0 goes out as an element
        ''' holding 0, so an unset link looks the same as an explicit zero.
        ''' </summary>
        Private customerIDField As Integer
        
        Private contactIDField As Integer
        
        '''<remarks/>
        Public Property AddressLine1() As String
            Get
                ' Each getter returns exactly what was last stored, with no trimming, case change
                ' or null substitution, so Nothing comes back as Nothing.
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine3() As String
            Get
                Return Me.addressLine3Field
            End Get
            Set
                Me.addressLine3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine4() As String
            Get
                Return Me.addressLine4Field
            End Get
            Set
                Me.addressLine4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressLine5() As String
            Get
                Return Me.addressLine5Field
            End Get
            Set
                Me.addressLine5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostCode() As String
            Get
                Return Me.postCodeField
            End Get
            Set
                Me.postCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Country() As ReferenceData
            Get
                ' This returns the stored ReferenceData instance itself, so editing its members
                ' through the result changes this address too.
                Return Me.countryField
            End Get
            Set
                ' The setter keeps the caller's reference rather than a copy. Two addresses given
                ' the same ReferenceData object share it until one of them is assigned another.
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateSince() As Date
            Get
                Return Me.dateSinceField
            End Get
            Set
                Me.dateSinceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DurationFromInMonths() As Integer
            Get
                Return Me.durationFromInMonthsField
            End Get
            Set
                Me.durationFromInMonthsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PremisesType() As ReferenceData
            Get
                Return Me.premisesTypeField
            End Get
            Set
                Me.premisesTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsUsedForCreditCheck() As Boolean
            Get
                Return Me.isUsedForCreditCheckField
            End Get
            Set
                Me.isUsedForCreditCheckField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressSequence() As Integer
            Get
                Return Me.addressSequenceField
            End Get
            Set
                Me.addressSequenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FullAddress() As String
            Get
                Return Me.fullAddressField
            End Get
            Set
                Me.fullAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HouseName() As String
            Get
                Return Me.houseNameField
            End Get
            Set
                Me.houseNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConsigneeName() As String
            Get
                Return Me.consigneeNameField
            End Get
            Set
                Me.consigneeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddressCode() As String
            Get
                Return Me.addressCodeField
            End Get
            Set
                Me.addressCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerID() As Integer
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactID() As Integer
            Get
                Return Me.contactIDField
            End Get
            Set
                Me.contactIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductTemplate
        Inherits Product
        
        ''' <summary>
        ''' ProductTemplate extends Product with lookup arrays and supplier and account details.
        ''' Every array field starts as Nothing, and a Nothing array produces no element in the XML.
        ''' When deserialized, an absent element leaves the array as Nothing, while an empty element
        ''' yields a zero-length array, so readers should check for both.
        ''' </summary>
        Private manufactureListField() As Manufacturer
        
        Private productDepartmentListField() As ProductDepartment
        
        Private productCategoryListField() As ProductCategory
        
        ''' <summary>
        ''' ProductList holds further ProductTemplate objects, so templates can nest to any depth.
        ''' XmlSerializer walks the nesting, but a template that contains itself, directly or
        ''' through a chain, cannot be serialized because the serializer rejects circular
        ''' references.
        ''' </summary>
        Private productListField() As ProductTemplate
        
        Private productClassListField() As ReferenceData
        
        ''' <summary>
        ''' Sales and cost account codes share the AccountCodes type. Only the property that holds
        ''' an array tells them apart, so putting codes in the wrong list is not caught here.
        ''' </summary>
        Private salesAccountCodesListField() As AccountCodes
        
        Private costAccountCodesListField() As AccountCodes
        
        ''' <summary>
        ''' The replenishing formula, tariff profitability, bonus band and product class lists are
        ''' all bare ReferenceData arrays. Their meaning comes only from the property that holds
        ''' them.
        ''' </summary>
        Private replenishingFormulaListField() As ReferenceData
        
        Private tariffProfitabilityListField() As ReferenceData
        
        Private bonusBandListField() As ReferenceData
        
        Private supplierListField() As Supplier
        
        ''' <summary>
        ''' Barcodes is a single string rather than an array, and no separator or format is
        ''' enforced. Whatever text is stored is sent unchanged.
        ''' </summary>
        Private barcodesField As String
        
        ''' <summary>
        ''' These account code names are stored as given and are not looked up from
        ''' SalesAccountCodesList or CostAccountCodesList. A name can therefore refer to a code that
        ''' is not in the matching list.
        ''' </summary>
        Private salesAccountCodeNameField As String
        
        Private costAccountCodeNameField As String
        
        ''' <summary>
        ''' The four Display flags are independent Booleans that are always serialized. An unset
        ''' template sends all four as False.
        ''' </summary>
        Private displayManufacturerField As Boolean
        
        Private displayProductCategoryField As Boolean
        
        Private displayProductDepartmentField As Boolean
        
        Private displayProductFinancialDetailsField As Boolean
        
        Private defaultSupplierProductCodeField As String
        
        ''' <summary>
        ''' Prices use Decimal, so a value such as 19.99 round-trips exactly, with no binary
        ''' rounding. An unset price is 0 and is still sent.
        ''' </summary>
        Private defaultProductSupplierPurchasePriceField As Decimal
        
        ''' <summary>
        ''' The additional suppliers and their product codes are single strings, while the flags and
        ''' prices below come in four numbered pairs. Nothing here ties a position in these strings
        ''' to pair 1, 2, 3 or 4.
        ''' </summary>
        Private additionalProductSuppliersField As String
        
        Private additionalSupplierProductCodesField As String
        
        ''' <summary>
        ''' Supplier slots are fixed at four, each a flag and a price. A fifth slot would need new
        ''' fields and properties, which would also change the XML shape the service expects.
        ''' </summary>
        Private isActiveAdditionalProductSupplier1Field As Boolean
        
        ''' <summary>
        ''' A slot's price is kept even when its flag is False. For example, flag 2 False with price
        ''' 12.50 still sends 12.50, so readers must check the flag themselves.
        ''' </summary>
        Private productSupplierPurchasePrice1Field As Decimal
        
        Private isActiveAdditionalProductSupplier2Field As Boolean
        
        Private productSupplierPurchasePrice2Field As Decimal
        
        Private isActiveAdditionalProductSupplier3Field As Boolean
        
        Private productSupplierPurchasePrice3Field As Decimal
        
        Private isActiveAdditionalProductSupplier4Field As Boolean
        
        Private productSupplierPurchasePrice4Field As Decimal
        
        ''' <summary>
        ''' This flag is stored alone and does not affect any other member of this class.
        ''' </summary>
        Private isImportProductFinancialDetailsField As Boolean
        
        ''' <summary>
        ''' CountryID and SiteID are plain integers with no link to Address.Country or
        ''' TrackableItem.Site. They are 0 until assigned.
        ''' </summary>
        Private countryIDField As Integer
        
        Private siteIDField As Integer
        
        ''' <summary>
        ''' The default supplier's name is held separately from SupplierList. Changing the list does
        ''' not update it, and the reverse is also true.
        ''' </summary>
        Private defaultSupplierNameField As String
        
        '''<remarks/>
        Public Property ManufactureList() As Manufacturer()
            Get
                ' The getter hands back the array itself, not a copy, so replacing an element of
                ' the result changes this template's data.
                Return Me.manufactureListField
            End Get
            Set
                ' Assigning keeps the caller's array. Later writes into that same array by the
                ' caller show up here without another assignment.
                Me.manufactureListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductDepartmentList() As ProductDepartment()
            Get
                Return Me.productDepartmentListField
            End Get
            Set
                Me.productDepartmentListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductCategoryList() As ProductCategory()
            Get
                Return Me.productCategoryListField
            End Get
            Set
                Me.productCategoryListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductList() As ProductTemplate()
            Get
                ' Reading ProductList returns the nested templates in the same order they were
                ' stored or deserialized.
                Return Me.productListField
            End Get
            Set
                Me.productListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductClassList() As ReferenceData()
            Get
                Return Me.productClassListField
            End Get
            Set
                Me.productClassListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SalesAccountCodesList() As AccountCodes()
            Get
                Return Me.salesAccountCodesListField
            End Get
            Set
                Me.salesAccountCodesListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CostAccountCodesList() As AccountCodes()
            Get
                Return Me.costAccountCodesListField
            End Get
            Set
                Me.costAccountCodesListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReplenishingFormulaList() As ReferenceData()
            Get
                Return Me.replenishingFormulaListField
            End Get
            Set
                Me.replenishingFormulaListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TariffProfitabilityList() As ReferenceData()
            Get
                Return Me.tariffProfitabilityListField
            End Get
            Set
                Me.tariffProfitabilityListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BonusBandList() As ReferenceData()
            Get
                Return Me.bonusBandListField
            End Get
            Set
                Me.bonusBandListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierList() As Supplier()
            Get
                Return Me.supplierListField
            End Get
            Set
                Me.supplierListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Barcodes() As String
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SalesAccountCodeName() As String
            Get
                Return Me.salesAccountCodeNameField
            End Get
            Set
                Me.salesAccountCodeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CostAccountCodeName() As String
            Get
                Return Me.costAccountCodeNameField
            End Get
            Set
                Me.costAccountCodeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayManufacturer() As Boolean
            Get
                Return Me.displayManufacturerField
            End Get
            Set
                Me.displayManufacturerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayProductCategory() As Boolean
            Get
                Return Me.displayProductCategoryField
            End Get
            Set
                Me.displayProductCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayProductDepartment() As Boolean
            Get
                Return Me.displayProductDepartmentField
            End Get
            Set
                Me.displayProductDepartmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayProductFinancialDetails() As Boolean
            Get
                Return Me.displayProductFinancialDetailsField
            End Get
            Set
                Me.displayProductFinancialDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DefaultSupplierProductCode() As String
            Get
                Return Me.defaultSupplierProductCodeField
            End Get
            Set
                Me.defaultSupplierProductCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DefaultProductSupplierPurchasePrice() As Decimal
            Get
                Return Me.defaultProductSupplierPurchasePriceField
            End Get
            Set
                Me.defaultProductSupplierPurchasePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdditionalProductSuppliers() As String
            Get
                Return Me.additionalProductSuppliersField
            End Get
            Set
                Me.additionalProductSuppliersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdditionalSupplierProductCodes() As String
            Get
                Return Me.additionalSupplierProductCodesField
            End Get
            Set
                Me.additionalSupplierProductCodesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActiveAdditionalProductSupplier1() As Boolean
            Get
                Return Me.isActiveAdditionalProductSupplier1Field
            End Get
            Set
                Me.isActiveAdditionalProductSupplier1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductSupplierPurchasePrice1() As Decimal
            Get
                Return Me.productSupplierPurchasePrice1Field
            End Get
            Set
                Me.productSupplierPurchasePrice1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActiveAdditionalProductSupplier2() As Boolean
            Get
                Return Me.isActiveAdditionalProductSupplier2Field
            End Get
            Set
                Me.isActiveAdditionalProductSupplier2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductSupplierPurchasePrice2() As Decimal
            Get
                Return Me.productSupplierPurchasePrice2Field
            End Get
            Set
                Me.productSupplierPurchasePrice2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActiveAdditionalProductSupplier3() As Boolean
            Get
                Return Me.isActiveAdditionalProductSupplier3Field
            End Get
            Set
                Me.isActiveAdditionalProductSupplier3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductSupplierPurchasePrice3() As Decimal
            Get
                Return Me.productSupplierPurchasePrice3Field
            End Get
            Set
                Me.productSupplierPurchasePrice3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActiveAdditionalProductSupplier4() As Boolean
            Get
                Return Me.isActiveAdditionalProductSupplier4Field
            End Get
            Set
                Me.isActiveAdditionalProductSupplier4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductSupplierPurchasePrice4() As Decimal
            Get
                Return Me.productSupplierPurchasePrice4Field
            End Get
            Set
                Me.productSupplierPurchasePrice4Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsImportProductFinancialDetails() As Boolean
            Get
                Return Me.isImportProductFinancialDetailsField
            End Get
            Set
                Me.isImportProductFinancialDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryID() As Integer
            Get
                Return Me.countryIDField
            End Get
            Set
                Me.countryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DefaultSupplierName() As String
            Get
                Return Me.defaultSupplierNameField
            End Get
            Set
                Me.defaultSupplierNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class Manufacturer
        Inherits ModelBase
        
        ''' <summary>
        ''' Manufacturer adds only a name and a description to ModelBase. Both are free strings with
        ''' no length or uniqueness checks.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductDepartment
        Inherits ModelBase
        
        ''' <summary>
        ''' ProductDepartment adds to ModelBase a name, description, account code, active flag and
        ''' application ID. It is used on its own in result lists and nested inside ProductCategory.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' AccountCode is a plain string and is not linked to an AccountCodes object. Changing it
        ''' does not check that such a code exists.
        ''' </summary>
        Private accountCodeField As String
        
        ''' <summary>
        ''' IsActive defaults to False, so a department built in code and sent without setting the
        ''' flag is sent as inactive.
        ''' </summary>
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' ApplicationID is an integer that defaults to 0 and is always serialized.
        ''' </summary>
        Private applicationIDField As Integer
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductCategory
        Inherits ModelBase
        
        ''' <summary>
        ''' ProductCategory holds a full nested ProductDepartment as well as a separate Department
        ''' string, along with pricing rules, margins and flags, all stored without validation.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' When serialized, the whole department object is written inside the category element. A
        ''' Nothing department is left out, so the category then carries only the Department string.
        ''' </summary>
        Private productDepartmentField As ProductDepartment
        
        Private accountCodeField As String
        
        Private isActiveField As Boolean
        
        ''' <summary>
        ''' The replenishing formula is a single ReferenceData here, while ProductTemplate offers a
        ''' whole list of them. Nothing here checks that this value appears in such a list.
        ''' </summary>
        Private replenishingFormulaField As ReferenceData
        
        ''' <summary>
        ''' Each price rule is paired with a Decimal margin, first for the dealer price and then for
        ''' the dealer special price. The margin is kept even when its rule is Nothing, and an unset
        ''' margin is sent as 0.
        ''' </summary>
        Private dealerPriceRuleField As ReferenceData
        
        Private dealerPriceMarginField As Decimal
        
        Private dealerSpecialPriceRuleField As ReferenceData
        
        Private dealerSpecialPriceMarginField As Decimal
        
        ''' <summary>
        ''' IsExportedToGFK is a Boolean that is always written and defaults to False.
        ''' </summary>
        Private isExportedToGFKField As Boolean
        
        ''' <summary>
        ''' RevenuePeriodAccountable is a plain integer with no stated unit or range. A default of 0
        ''' is sent like any other value.
        ''' </summary>
        Private revenuePeriodAccountableField As Integer
        
        Private productCategoryCodeField As String
        
        ''' <summary>
        ''' Department is a string kept separately from the nested ProductDepartment. Updating the
        ''' nested object's Name does not change it.
        ''' </summary>
        Private departmentField As String
        
        ''' <summary>
        ''' ApplicationID mirrors the field of the same name on ProductDepartment, but the two are
        ''' not kept in step.
        ''' </summary>
        Private applicationIDField As Integer
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductDepartment() As ProductDepartment
            Get
                Return Me.productDepartmentField
            End Get
            Set
                Me.productDepartmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReplenishingFormula() As ReferenceData
            Get
                Return Me.replenishingFormulaField
            End Get
            Set
                Me.replenishingFormulaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerPriceRule() As ReferenceData
            Get
                Return Me.dealerPriceRuleField
            End Get
            Set
                Me.dealerPriceRuleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerPriceMargin() As Decimal
            Get
                Return Me.dealerPriceMarginField
            End Get
            Set
                Me.dealerPriceMarginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerSpecialPriceRule() As ReferenceData
            Get
                Return Me.dealerSpecialPriceRuleField
            End Get
            Set
                Me.dealerSpecialPriceRuleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerSpecialPriceMargin() As Decimal
            Get
                Return Me.dealerSpecialPriceMarginField
            End Get
            Set
                Me.dealerSpecialPriceMarginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsExportedToGFK() As Boolean
            Get
                Return Me.isExportedToGFKField
            End Get
            Set
                Me.isExportedToGFKField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RevenuePeriodAccountable() As Integer
            Get
                Return Me.revenuePeriodAccountableField
            End Get
            Set
                Me.revenuePeriodAccountableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductCategoryCode() As String
            Get
                Return Me.productCategoryCodeField
            End Get
            Set
                Me.productCategoryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Department() As String
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class AccountCodes
        Inherits ModelBase
        
        ''' <summary>
        ''' AccountCodes pairs a code string with a display name and an account type ID.
        ''' ProductTemplate uses the same type for both its sales and cost lists.
        ''' </summary>
        Private accountCodeField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' AccountTypeID is the only non-string member. It defaults to 0 and is always sent.
        ''' </summary>
        Private accountTypeIDField As Integer
        
        '''<remarks/>
        Public Property AccountCode() As String
            Get
                Return Me.accountCodeField
            End Get
            Set
                Me.accountCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountTypeID() As Integer
            Get
                Return Me.accountTypeIDField
            End Get
            Set
                Me.accountTypeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ApplicationProduct
        Inherits Product
        
        ''' <summary>
        ''' ApplicationProduct extends Product with its own name and description plus web flags,
        ''' links and image details. Its name and description are stored separately from whatever
        ''' Product itself holds.
        ''' </summary>
        Private applicationProductNameField As String
        
        Private applicationProductDescriptionField As String
        
        ''' <summary>
        ''' The three flags are independent, so a product can be both a best seller and a new
        ''' arrival, or neither. All three default to False.
        ''' </summary>
        Private isWebEnabledField As Boolean
        
        Private isBestSellingField As Boolean
        
        Private isNewArrivalField As Boolean
        
        ''' <summary>
        ''' The three URL properties are plain strings. They are not parsed or checked as URIs, so
        ''' malformed text passes through unchanged.
        ''' </summary>
        Private manufacturerURLField As String
        
        Private broucherURLField As String
        
        Private specURLField As String
        
        ''' <summary>
        ''' ImageName and ImageCount are stored independently. A count of 3 with ImageName left as
        ''' Nothing is held exactly as given.
        ''' </summary>
        Private imageNameField As String
        
        Private imageCountField As Integer
        
        '''<remarks/>
        Public Property ApplicationProductName() As String
            Get
                Return Me.applicationProductNameField
            End Get
            Set
                Me.applicationProductNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationProductDescription() As String
            Get
                Return Me.applicationProductDescriptionField
            End Get
            Set
                Me.applicationProductDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsWebEnabled() As Boolean
            Get
                Return Me.isWebEnabledField
            End Get
            Set
                Me.isWebEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsBestSelling() As Boolean
            Get
                Return Me.isBestSellingField
            End Get
            Set
                Me.isBestSellingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsNewArrival() As Boolean
            Get
                Return Me.isNewArrivalField
            End Get
            Set
                Me.isNewArrivalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ManufacturerURL() As String
            Get
                Return Me.manufacturerURLField
            End Get
            Set
                Me.manufacturerURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BroucherURL() As String
            Get
                Return Me.broucherURLField
            End Get
            Set
                Me.broucherURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecURL() As String
            Get
                Return Me.specURLField
            End Get
            Set
                Me.specURLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageName() As String
            Get
                Return Me.imageNameField
            End Get
            Set
                Me.imageNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageCount() As Integer
            Get
                Return Me.imageCountField
            End Get
            Set
                Me.imageCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class TrackableItemNumber
        Inherits ModelBase
        
        ''' <summary>
        ''' TrackableItemNumber holds one identifying number, its format and a product type ID. A
        ''' TrackableItem carries an array of these, so one item can have several numbers.
        ''' </summary>
        Private trackableNumberField As String
        
        ''' <summary>
        ''' The format is a ReferenceData and is not checked against TrackableNumber. Any text is
        ''' accepted whatever format is set.
        ''' </summary>
        Private trackableFormatField As ReferenceData
        
        ''' <summary>
        ''' ProductTypeID defaults to 0 and appears here and in both category and department search
        ''' parameters as a plain integer.
        ''' </summary>
        Private productTypeIDField As Integer
        
        '''<remarks/>
        Public Property TrackableNumber() As String
            Get
                Return Me.trackableNumberField
            End Get
            Set
                Me.trackableNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackableFormat() As ReferenceData
            Get
                Return Me.trackableFormatField
            End Get
            Set
                Me.trackableFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductTypeID() As Integer
            Get
                Return Me.productTypeIDField
            End Get
            Set
                Me.productTypeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class TrackableItem
        Inherits ModelBase
        
        ''' <summary>
        ''' TrackableItem describes one tracked unit or batch: its numbers, status, place, cost,
        ''' dates and links. The numbers array follows the same rule as other arrays here, so
        ''' Nothing is omitted and an absent element reads back as Nothing.
        ''' </summary>
        Private trackableItemNumbersField() As TrackableItemNumber
        
        Private itemStatusField As ReferenceData
        
        Private batchNumberField As String
        
        ''' <summary>
        ''' BatchQuantity is an Integer with no lower bound, so zero or negative values are stored
        ''' and sent as given.
        ''' </summary>
        Private batchQuantityField As Integer
        
        ''' <summary>
        ''' Site, Location and Container are three separate ReferenceData values. Nothing checks
        ''' that the location belongs to the site or the container to the location.
        ''' </summary>
        Private siteField As ReferenceData
        
        Private locationField As ReferenceData
        
        Private containerField As ReferenceData
        
        ''' <summary>
        ''' ActualCost is a Decimal, so a cost of 4.10 stays 4.10 exactly. An unset cost is sent as
        ''' 0.
        ''' </summary>
        Private actualCostField As Decimal
        
        ''' <summary>
        ''' Both dates lack Specified members, so an item not yet despatched still sends
        ''' DespatchedDate as 0001-01-01T00:00:00 unless it is set.
        ''' </summary>
        Private receivedDateField As Date
        
        Private despatchedDateField As Date
        
        Private supplierIDField As Integer
        
        ''' <summary>
        ''' SaleOrderDetailID is a Long while SupplierID is an Integer. Copying a detail ID such as
        ''' 3,000,000,000 into an Integer with CInt throws OverflowException, because Integer stops
        ''' at 2,147,483,647.
        ''' </summary>
        Private saleOrderDetailIDField As Long
        
        Private noteField As String
        
        ''' <summary>
        ''' IsOverSell is a stored flag and nothing in the class derives it from the other fields.
        ''' </summary>
        Private isOverSellField As Boolean
        
        ''' <summary>
        ''' The rANumber field is a free string. It is Nothing until set and is then omitted from
        ''' the XML.
        ''' </summary>
        Private rANumberField As String
        
        '''<remarks/>
        Public Property TrackableItemNumbers() As TrackableItemNumber()
            Get
                Return Me.trackableItemNumbersField
            End Get
            Set
                Me.trackableItemNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemStatus() As ReferenceData
            Get
                Return Me.itemStatusField
            End Get
            Set
                Me.itemStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BatchNumber() As String
            Get
                Return Me.batchNumberField
            End Get
            Set
                Me.batchNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BatchQuantity() As Integer
            Get
                Return Me.batchQuantityField
            End Get
            Set
                Me.batchQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Site() As ReferenceData
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As ReferenceData
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Container() As ReferenceData
            Get
                Return Me.containerField
            End Get
            Set
                Me.containerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualCost() As Decimal
            Get
                Return Me.actualCostField
            End Get
            Set
                Me.actualCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReceivedDate() As Date
            Get
                Return Me.receivedDateField
            End Get
            Set
                Me.receivedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DespatchedDate() As Date
            Get
                Return Me.despatchedDateField
            End Get
            Set
                Me.despatchedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupplierID() As Integer
            Get
                Return Me.supplierIDField
            End Get
            Set
                Me.supplierIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SaleOrderDetailID() As Long
            Get
                Return Me.saleOrderDetailIDField
            End Get
            Set
                Me.saleOrderDetailIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsOverSell() As Boolean
            Get
                Return Me.isOverSellField
            End Get
            Set
                Me.isOverSellField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RANumber() As String
            Get
                Return Me.rANumberField
            End Get
            Set
                Me.rANumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductImageSearchParam
        
        ''' <summary>
        ''' ProductImageSearchParam does not inherit ModelBase, so it carries only these four
        ''' values. Search parameter classes in this namespace share that trait.
        ''' </summary>
        Private applicationIDField As Integer
        
        ''' <summary>
        ''' Product IDs can be given as an integer array, as a single string in ProductIDList, or
        ''' both. The two are serialized independently and nothing here keeps them consistent.
        ''' </summary>
        Private productIDField() As Integer
        
        Private productIDListField As String
        
        ''' <summary>
        ''' ImageTypeID defaults to 0, and 0 is sent like any other value.
        ''' </summary>
        Private imageTypeIDField As Integer
        
        '''<remarks/>
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductID() As Integer()
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductIDList() As String
            Get
                Return Me.productIDListField
            End Get
            Set
                Me.productIDListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageTypeID() As Integer
            Get
                Return Me.imageTypeIDField
            End Get
            Set
                Me.imageTypeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfProductTemplate
        
        ''' <summary>
        ''' This wrapper returns template results: an error flag, code and message, the array of
        ''' templates, a count and a metadata string. All are set independently, so IsError False
        ''' with a non-empty ErrorMessage is possible.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' BusinessObjectList can be Nothing, empty or filled, so readers should handle a Nothing
        ''' array before reading Length.
        ''' </summary>
        Private businessObjectListField() As ProductTemplate
        
        ''' <summary>
        ''' ActualRecordsCount is stored apart from the array length. A response with 20 elements
        ''' and a count of 150 is held exactly as received.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' MetaData is an opaque string that this class neither parses nor checks.
        ''' </summary>
        Private metaDataField As String
        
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
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As ProductTemplate()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        '''<remarks/>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductTemplateSearchParam
        
        ''' <summary>
        ''' ProductTemplateSearchParam names the templates by an array of IDs and adds an option
        ''' code and a site. A Nothing array writes no ProductIDs element.
        ''' </summary>
        Private productIDsField() As Integer
        
        ''' <summary>
        ''' The option field is a plain integer and nothing here limits which values are allowed.
        ''' </summary>
        Private optionField As Integer
        
        ''' <summary>
        ''' SiteID here is independent of ProductTemplate.SiteID. A search with SiteID 0 sends 0.
        ''' </summary>
        Private siteIDField As Integer
        
        '''<remarks/>
        Public Property ProductIDs() As Integer()
            Get
                Return Me.productIDsField
            End Get
            Set
                Me.productIDsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Option]() As Integer
            Get
                ' The square brackets are needed because Option is a reserved word in Visual
                ' Basic. The XML element is still named Option.
                Return Me.optionField
            End Get
            Set
                Me.optionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfProductDepartment
        
        ''' <summary>
        ''' This wrapper has the same six members as the template wrapper but holds
        ''' ProductDepartment objects. Error flag, code, message, list and count are all set
        ''' separately.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' A Nothing list is omitted when written and comes back as Nothing when the element is
        ''' missing, so count the array rather than assuming it exists.
        ''' </summary>
        Private businessObjectListField() As ProductDepartment
        
        ''' <summary>
        ''' As in the other wrappers, this count is separate from the array's Length and is not
        ''' recalculated here.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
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
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As ProductDepartment()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        '''<remarks/>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductDepartmentSearchParam
        
        ''' <summary>
        ''' ProductDepartmentSearchParam carries a department ID and a product type ID. Both default
        ''' to 0 and are always serialized, so an unset filter sends 0 rather than leaving the
        ''' element out.
        ''' </summary>
        Private productDepartmentIDField As Integer
        
        Private productTypeIDField As Integer
        
        '''<remarks/>
        Public Property ProductDepartmentID() As Integer
            Get
                Return Me.productDepartmentIDField
            End Get
            Set
                Me.productDepartmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductTypeID() As Integer
            Get
                Return Me.productTypeIDField
            End Get
            Set
                Me.productTypeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfProductCategory
        
        ''' <summary>
        ''' This wrapper holds ProductCategory results, each of which may contain its own nested
        ''' ProductDepartment, alongside the same error and count members as the other wrappers.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Each category in this array is serialized in full, including its nested department and
        ''' ReferenceData values.
        ''' </summary>
        Private businessObjectListField() As ProductCategory
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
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
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As ProductCategory()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        '''<remarks/>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Partial Public Class ProductCategorySearchParam
        
        ''' <summary>
        ''' ProductCategorySearchParam combines a single category ID, a product type ID, a network
        ''' ID, department IDs and a category name. Each is stored independently with no rule about
        ''' which ones must be set.
        ''' </summary>
        Private productCategoryIDField As Integer
        
        Private productTypeIDField As Integer
        
        Private networkIDField As Integer
        
        ''' <summary>
        ''' Department IDs can be sent as an integer array or as one string in
        ''' ProductDepartmentIDList. Setting one does not fill in or clear the other.
        ''' </summary>
        Private productDepartmentIDField() As Integer
        
        Private productDepartmentIDListField As String
        
        ''' <summary>
        ''' CategoryName is sent exactly as stored. Nothing omits the element, while an empty string
        ''' still produces an empty element.
        ''' </summary>
        Private categoryNameField As String
        
        '''<remarks/>
        Public Property ProductCategoryID() As Integer
            Get
                Return Me.productCategoryIDField
            End Get
            Set
                Me.productCategoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductTypeID() As Integer
            Get
                Return Me.productTypeIDField
            End Get
            Set
                Me.productTypeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductDepartmentID() As Integer()
            Get
                Return Me.productDepartmentIDField
            End Get
            Set
                Me.productDepartmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductDepartmentIDList() As String
            Get
                Return Me.productDepartmentIDListField
            End Get
            Set
                Me.productDepartmentIDListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CategoryName() As String
            Get
                Return Me.categoryNameField
            End Get
            Set
                Me.categoryNameField = value
            End Set
        End Property
    End Class
    
End Namespace
