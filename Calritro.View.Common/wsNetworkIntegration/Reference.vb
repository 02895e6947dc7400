' Defines the data shapes exchanged with a network-integration web service, as plain classes the
' XmlSerializer can write and read in the XML namespace set on each type. Authentication carries
' credentials outward. Every BusinessObjectOutOf class is the same reply envelope: an IsError
' flag, Status and Message text, an ErrorCode and a BusinessObjectList array. The envelopes differ
' only in the item type of that array. Items nest further: AvailableSOCs holds Services, which
' hold ChargingFequency entries, and Offer holds a whole PricePlan. No type holds logic or
' validates anything, since each property reads or writes one private field, so whatever the
' serializer or a caller stores is returned unchanged.
Namespace wsNetworkIntegration
    
    ''' <summary>
    ''' Serializable lets runtime formatters copy the private fields, DebuggerStepThrough makes the
    ''' debugger step over these accessors, and XmlTypeAttribute fixes the XML namespace the
    ''' serializer uses for the type. Every class in this namespace carries the same attribute set,
    ''' so a change to the namespace has to be made on each class to keep them all matching the
    ''' service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        Inherits Object
        
        ''' <summary>
        ''' Authentication carries three credential strings as they are; nothing here trims, checks
        ''' or encodes them. An unset value stays Nothing, and the XmlSerializer then leaves its
        ''' element out of the XML instead of sending an empty one.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' The three fields are independent, and no member requires any of them to be set before
        ''' the object is serialized.
        ''' </summary>
        Private dealerCodeField As String
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                ' Each getter in this namespace returns its backing field directly, with no copy
                ' or default substitution, and each setter stores the incoming value unchanged.
                ' The serializer goes through these public accessors, not the private fields, when
                ' it reads and writes XML.
                Return Me.userNameField
            End Get
            Set
                ' The serializer names each XML element after the public property, since no
                ' XmlElement attribute overrides it. Renaming a property therefore changes the
                ' element written and expected, so property names here must stay matched to the
                ' service's element names.
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfAvailableSOCs
        Inherits Object
        
        ''' <summary>
        ''' This is the first of the reply envelopes. IsError, Status, Message, the item list and
        ''' ErrorCode recur with the same types in every BusinessObjectOutOf class below, so code
        ''' that reads one envelope can read the rest the same way. IsError is a Boolean, so it
        ''' reads False when the reply leaves its element out, and a caller cannot tell that apart
        ''' from an explicit false.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' Status and Message are free text with no fixed set of values in this code; both stay
        ''' Nothing when absent from the reply.
        ''' </summary>
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Holds the AvailableSOCs items returned. It is Nothing when the reply carries no list
        ''' element, so it has to be tested before reading Length or looping.
        ''' </summary>
        Private businessObjectListField() As AvailableSOCs
        
        ''' <summary>
        ''' ErrorCode is an Integer and reads 0 when its element is absent. Nothing in this class
        ''' ties it to IsError, so a reply may carry a nonzero code with IsError False, or the
        ''' reverse.
        ''' </summary>
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As AvailableSOCs()
            Get
                ' The getter hands back the stored array itself, not a copy, so changing an
                ' element through the returned array also changes this envelope's contents.
                Return Me.businessObjectListField
            End Get
            Set
                ' Assigning replaces the reference only. A later change to the caller's array
                ' shows through this property, because both names point at the same array.
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AvailableSOCs
        Inherits Object
        
        ''' <summary>
        ''' One AvailableSOCs item bundles identifying strings (TransactionID, ApplicationNumber,
        ''' ExistingCTN), price-plan and deposit text and an ActivityDate with the list of Services
        ''' it holds. Every scalar except ServiceCount is a String, so dates and amounts arrive as
        ''' whatever text the service sends, and any parsing happens in the caller.
        ''' </summary>
        Private transactionIDField As String
        
        Private applicationNumberField As String
        
        Private existingCTNField As String
        
        ''' <summary>
        ''' PricePlan here is a plain String, unlike Offer.PricePlan, which holds a full PricePlan
        ''' object; no code in this namespace links the two.
        ''' </summary>
        Private pricePlanField As String
        
        ''' <summary>
        ''' DepositRequired and DepositReleased are Strings rather than Booleans or amounts, so the
        ''' text is kept verbatim. For example, the text "12.50" stays the string "12.50" and is not
        ''' checked here.
        ''' </summary>
        Private depositRequiredField As String
        
        Private depositReleasedField As String
        
        ''' <summary>
        ''' ActivityDate is text, not a Date, so its format is whatever the service sends.
        ''' Converting it with Date.Parse depends on the current culture, so a day-month string can
        ''' be read as month-day on a machine set to another culture.
        ''' </summary>
        Private activityDateField As String
        
        ''' <summary>
        ''' ServiceCount is stored separately from ServicesList, and no code here sets one from the
        ''' other. The count can differ from ServicesList.Length, and when the list is Nothing the
        ''' count still reads whatever was sent, or 0.
        ''' </summary>
        Private serviceCountField As Integer
        
        ''' <summary>
        ''' ServicesList holds the nested Services items in the order the serializer read them; it
        ''' is Nothing when its element is absent.
        ''' </summary>
        Private servicesListField() As Services
        
        '''<remarks/>
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationNumber() As String
            Get
                Return Me.applicationNumberField
            End Get
            Set
                Me.applicationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExistingCTN() As String
            Get
                Return Me.existingCTNField
            End Get
            Set
                Me.existingCTNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PricePlan() As String
            Get
                Return Me.pricePlanField
            End Get
            Set
                Me.pricePlanField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DepositRequired() As String
            Get
                Return Me.depositRequiredField
            End Get
            Set
                Me.depositRequiredField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DepositReleased() As String
            Get
                Return Me.depositReleasedField
            End Get
            Set
                Me.depositReleasedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActivityDate() As String
            Get
                Return Me.activityDateField
            End Get
            Set
                Me.activityDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceCount() As Integer
            Get
                Return Me.serviceCountField
            End Get
            Set
                Me.serviceCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServicesList() As Services()
            Get
                Return Me.servicesListField
            End Get
            Set
                Me.servicesListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Services
        Inherits Object
        
        ''' <summary>
        ''' A Services item describes one service entry inside AvailableSOCs: its codes, mode,
        ''' grouping and price text, plus a nested list of ChargingFequency entries. All fields
        ''' except the count and the list are Strings, including the effective date, deposit amount
        ''' and one-off price, so none of them is parsed or range-checked here.
        ''' </summary>
        Private serviceActivityField As String
        
        Private serviceCodeField As String
        
        ''' <summary>
        ''' ParentServiceCode is only text. No code here looks up a matching ServiceCode among
        ''' sibling items, so any parent-child relation must be resolved by the caller.
        ''' </summary>
        Private parentServiceCodeField As String
        
        Private serviceModeField As String
        
        Private relationTypeField As String
        
        ''' <summary>
        ''' AutoDeployInd, DuplicateServiceAllowed, ServiceRiskInd and the two PayTypeAvail fields
        ''' are Strings, not Booleans. An absent element therefore leaves Nothing rather than False,
        ''' and the caller has to decide how to treat that case.
        ''' </summary>
        Private autoDeployIndField As String
        
        Private serviceEffectiveDateField As String
        
        Private serviceGroupField As String
        
        Private serviceDescriptionField As String
        
        Private duplicateServiceAllowedField As String
        
        ''' <summary>
        ''' ServiceDepositAmount and ServiceOneOffPrice are Strings, and turning them into numbers
        ''' applies the current culture. Under a culture that uses a comma as the decimal separator,
        ''' Decimal.Parse("12.50") yields 1250, because the dot is read as a group separator.
        ''' </summary>
        Private serviceDepositAmountField As String
        
        Private currentChargeCodeField As String
        
        Private serviceRiskIndField As String
        
        Private serviceOneOffPriceField As String
        
        Private serviceRecurPayTypeAvailField As String
        
        Private serviceUsagePayTypeAvailField As String
        
        ''' <summary>
        ''' ChargingFrequencyCount is kept apart from ChargingFrequencyList, just as ServiceCount is
        ''' in AvailableSOCs, and the two are not reconciled here.
        ''' </summary>
        Private chargingFrequencyCountField As Integer
        
        ''' <summary>
        ''' For array properties the serializer names each item element after the element type.
        ''' Renaming the ChargingFequency class therefore changes the item element names in the XML,
        ''' as well as requiring this declaration to change.
        ''' </summary>
        Private chargingFrequencyListField() As ChargingFequency
        
        '''<remarks/>
        Public Property ServiceActivity() As String
            Get
                Return Me.serviceActivityField
            End Get
            Set
                Me.serviceActivityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceCode() As String
            Get
                Return Me.serviceCodeField
            End Get
            Set
                Me.serviceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ParentServiceCode() As String
            Get
                Return Me.parentServiceCodeField
            End Get
            Set
                Me.parentServiceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceMode() As String
            Get
                Return Me.serviceModeField
            End Get
            Set
                Me.serviceModeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RelationType() As String
            Get
                Return Me.relationTypeField
            End Get
            Set
                Me.relationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutoDeployInd() As String
            Get
                Return Me.autoDeployIndField
            End Get
            Set
                Me.autoDeployIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceEffectiveDate() As String
            Get
                Return Me.serviceEffectiveDateField
            End Get
            Set
                Me.serviceEffectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceGroup() As String
            Get
                Return Me.serviceGroupField
            End Get
            Set
                Me.serviceGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceDescription() As String
            Get
                Return Me.serviceDescriptionField
            End Get
            Set
                Me.serviceDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DuplicateServiceAllowed() As String
            Get
                Return Me.duplicateServiceAllowedField
            End Get
            Set
                Me.duplicateServiceAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceDepositAmount() As String
            Get
                Return Me.serviceDepositAmountField
            End Get
            Set
                Me.serviceDepositAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrentChargeCode() As String
            Get
                Return Me.currentChargeCodeField
            End Get
            Set
                Me.currentChargeCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceRiskInd() As String
            Get
                Return Me.serviceRiskIndField
            End Get
            Set
                Me.serviceRiskIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceOneOffPrice() As String
            Get
                Return Me.serviceOneOffPriceField
            End Get
            Set
                Me.serviceOneOffPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceRecurPayTypeAvail() As String
            Get
                Return Me.serviceRecurPayTypeAvailField
            End Get
            Set
                Me.serviceRecurPayTypeAvailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceUsagePayTypeAvail() As String
            Get
                Return Me.serviceUsagePayTypeAvailField
            End Get
            Set
                Me.serviceUsagePayTypeAvailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargingFrequencyCount() As Integer
            Get
                Return Me.chargingFrequencyCountField
            End Get
            Set
                Me.chargingFrequencyCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargingFrequencyList() As ChargingFequency()
            Get
                Return Me.chargingFrequencyListField
            End Get
            Set
                Me.chargingFrequencyListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ChargingFequency
        Inherits Object
        
        ''' <summary>
        ''' Each ChargingFequency entry pairs a charge frequency code with its description and a
        ''' recurring price, all as Strings. Because the price is text, comparing two prices as
        ''' strings orders "9.00" after "10.00", since the comparison runs character by character
        ''' and "9" sorts after "1".
        ''' </summary>
        Private serviceChargeFrequencyDescField As String
        
        Private serviceChargeFrequencyField As String
        
        Private serviceRecurringPriceField As String
        
        '''<remarks/>
        Public Property ServiceChargeFrequencyDesc() As String
            Get
                Return Me.serviceChargeFrequencyDescField
            End Get
            Set
                Me.serviceChargeFrequencyDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceChargeFrequency() As String
            Get
                Return Me.serviceChargeFrequencyField
            End Get
            Set
                Me.serviceChargeFrequencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceRecurringPrice() As String
            Get
                Return Me.serviceRecurringPriceField
            End Get
            Set
                Me.serviceRecurringPriceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfCTNUsage
        Inherits Object
        
        ''' <summary>
        ''' Same envelope shape as BusinessObjectOutOfAvailableSOCs, here carrying CTNUsage items.
        ''' IsError defaults to False and ErrorCode to 0 when the reply omits them.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' List of CTNUsage records; it is Nothing when the reply has no list element.
        ''' </summary>
        Private businessObjectListField() As CTNUsage
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As CTNUsage()
            Get
                ' Returns the live array, so callers that sort or edit it in place change what
                ' later readers of this envelope see.
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class CTNUsage
        Inherits Object
        
        ''' <summary>
        ''' A CTNUsage record gives usage totals for one CTN, tagged with TransactionID and
        ''' ApplicationNumber. Every total is a String, so units and formats are left exactly as the
        ''' service sends them. Summing two records means parsing each value first, and an absent
        ''' total stays Nothing rather than zero.
        ''' </summary>
        Private transactionIDField As String
        
        Private applicationNumberField As String
        
        ''' <summary>
        ''' The private cTNField backs CTN. The serializer names the XML element from the public
        ''' property, so the element is CTN, not cTN.
        ''' </summary>
        Private cTNField As String
        
        Private totalLocalMinField As String
        
        Private totalTextsField As String
        
        Private totalDataField As String
        
        ''' <summary>
        ''' The element name the serializer matches comes from the TotalRoaminMins property name
        ''' exactly as written. Altering that name, even by one letter, means the value is no longer
        ''' read from replies.
        ''' </summary>
        Private totalRoaminMinsField As String
        
        Private totalInternationalMinField As String
        
        '''<remarks/>
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationNumber() As String
            Get
                Return Me.applicationNumberField
            End Get
            Set
                Me.applicationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTN() As String
            Get
                Return Me.cTNField
            End Get
            Set
                Me.cTNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalLocalMin() As String
            Get
                Return Me.totalLocalMinField
            End Get
            Set
                Me.totalLocalMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalTexts() As String
            Get
                Return Me.totalTextsField
            End Get
            Set
                Me.totalTextsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalData() As String
            Get
                Return Me.totalDataField
            End Get
            Set
                Me.totalDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRoaminMins() As String
            Get
                Return Me.totalRoaminMinsField
            End Get
            Set
                Me.totalRoaminMinsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalInternationalMin() As String
            Get
                Return Me.totalInternationalMinField
            End Get
            Set
                Me.totalInternationalMinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSharerInfo
        Inherits Object
        
        ''' <summary>
        ''' Envelope for SharerInfo items, built like the others. The list can be Nothing, and
        ''' IsError, Status, Message and ErrorCode are separate values that no code here keeps
        ''' consistent.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        Private businessObjectListField() As SharerInfo
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As SharerInfo()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SharerInfo
        Inherits Object
        
        ''' <summary>
        ''' A SharerInfo item links a ContactNumber to a transaction and application, with a
        ''' RequestContactType and an IsLeadSharer flag. IsLeadSharer is a Boolean and reads False
        ''' when absent. Nothing here requires exactly one item in a list to have it set, so a list
        ''' may have none or several.
        ''' </summary>
        Private transactionIDField As String
        
        Private applicationNumberField As String
        
        Private contactNumberField As String
        
        ''' <summary>
        ''' RequestContactType is not assigned here, so until it is set it holds its type's default
        ''' value.
        ''' </summary>
        Private requestContactTypeField As ContactType
        
        Private isLeadSharerField As Boolean
        
        '''<remarks/>
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationNumber() As String
            Get
                Return Me.applicationNumberField
            End Get
            Set
                Me.applicationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactNumber() As String
            Get
                Return Me.contactNumberField
            End Get
            Set
                Me.contactNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestContactType() As ContactType
            Get
                Return Me.requestContactTypeField
            End Get
            Set
                Me.requestContactTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsLeadSharer() As Boolean
            Get
                Return Me.isLeadSharerField
            End Get
            Set
                Me.isLeadSharerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfEUFees
        Inherits Object
        
        ''' <summary>
        ''' Envelope for EUFees items, with the same five members and defaults as the other
        ''' envelopes.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        Private businessObjectListField() As EUFees
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As EUFees()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class EUFees
        Inherits Object
        
        ''' <summary>
        ''' An EUFees item reports an EarlyUpgradeFee for one CTN under a given ActivityMode, tagged
        ''' with TransactionID and ApplicationNumber.
        ''' </summary>
        Private transactionIDField As String
        
        Private applicationNumberField As String
        
        Private activityModeField As PaymentMode
        
        Private cTNField As String
        
        ''' <summary>
        ''' EarlyUpgradeFee is a Double here but a Decimal on Offer, so moving a value between them
        ''' needs CDec or CDbl. As a Double, 19.99 is stored as the nearest binary fraction, whereas
        ''' Decimal keeps it exactly, which matters if the two are compared for equality.
        ''' </summary>
        Private earlyUpgradeFeeField As Double
        
        ''' <summary>
        ''' ServiceResponse is a Boolean that reads False when absent. It is independent of the
        ''' envelope's IsError, and no code here relates the two.
        ''' </summary>
        Private serviceResponseField As Boolean
        
        '''<remarks/>
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationNumber() As String
            Get
                Return Me.applicationNumberField
            End Get
            Set
                Me.applicationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActivityMode() As PaymentMode
            Get
                Return Me.activityModeField
            End Get
            Set
                Me.activityModeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTN() As String
            Get
                Return Me.cTNField
            End Get
            Set
                Me.cTNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EarlyUpgradeFee() As Double
            Get
                Return Me.earlyUpgradeFeeField
            End Get
            Set
                Me.earlyUpgradeFeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceResponse() As Boolean
            Get
                Return Me.serviceResponseField
            End Get
            Set
                Me.serviceResponseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfPricePlan
        Inherits Object
        
        ''' <summary>
        ''' Envelope for PricePlan items. Its BusinessObjectList holds full PricePlan objects of the
        ''' same class that Offer nests one of.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        Private businessObjectListField() As PricePlan
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As PricePlan()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PricePlan
        Inherits Object
        
        ''' <summary>
        ''' A PricePlan carries a Code and Description with its costs and fees as Decimal values.
        ''' Unlike the string amounts in Services, these arrive already numeric. An unset amount
        ''' reads 0D, which cannot be told apart from a genuine zero charge.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        Private recurringCostField As Decimal
        
        Private depositAmountField As Decimal
        
        ''' <summary>
        ''' IsFreeOfCharge and FreeOfChargeLimitAmount are set independently. No code here clears
        ''' the limit when the flag is False or requires a limit when it is True.
        ''' </summary>
        Private isFreeOfChargeField As Boolean
        
        Private freeOfChargeLimitAmountField As Decimal
        
        Private upgradePriceField As Decimal
        
        Private onOffCostField As Decimal
        
        Private adminFeeField As Decimal
        
        Private connectionFeeField As Decimal
        
        ''' <summary>
        ''' RecurringPaymentType and UsagePaymentType share the NetworkPayType type but are separate
        ''' fields, so a plan can report different values for the recurring side and the usage side.
        ''' </summary>
        Private recurringPaymentTypeField As NetworkPayType
        
        Private usagePaymentTypeField As NetworkPayType
        
        ''' <summary>
        ''' ProductTypeCode is plain text and is not checked against any list here.
        ''' </summary>
        Private productTypeCodeField As String
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
        Public Property RecurringCost() As Decimal
            Get
                Return Me.recurringCostField
            End Get
            Set
                Me.recurringCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DepositAmount() As Decimal
            Get
                Return Me.depositAmountField
            End Get
            Set
                Me.depositAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsFreeOfCharge() As Boolean
            Get
                Return Me.isFreeOfChargeField
            End Get
            Set
                Me.isFreeOfChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreeOfChargeLimitAmount() As Decimal
            Get
                Return Me.freeOfChargeLimitAmountField
            End Get
            Set
                Me.freeOfChargeLimitAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpgradePrice() As Decimal
            Get
                Return Me.upgradePriceField
            End Get
            Set
                Me.upgradePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OnOffCost() As Decimal
            Get
                Return Me.onOffCostField
            End Get
            Set
                Me.onOffCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdminFee() As Decimal
            Get
                Return Me.adminFeeField
            End Get
            Set
                Me.adminFeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConnectionFee() As Decimal
            Get
                Return Me.connectionFeeField
            End Get
            Set
                Me.connectionFeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecurringPaymentType() As NetworkPayType
            Get
                Return Me.recurringPaymentTypeField
            End Get
            Set
                Me.recurringPaymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UsagePaymentType() As NetworkPayType
            Get
                Return Me.usagePaymentTypeField
            End Get
            Set
                Me.usagePaymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductTypeCode() As String
            Get
                Return Me.productTypeCodeField
            End Get
            Set
                Me.productTypeCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfOffer
        Inherits Object
        
        ''' <summary>
        ''' Envelope for Offer items. Each Offer may itself nest a PricePlan, so reading plan data
        ''' goes through BusinessObjectList and then Offer.PricePlan, and either may be Nothing.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        Private businessObjectListField() As Offer
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As Offer()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Offer
        Inherits Object
        
        ''' <summary>
        ''' An Offer combines identifying text (OfferID, Tenture, details and description), a nested
        ''' PricePlan, an OfferType, several Decimal amounts, Boolean flags and a ContractLength
        ''' count. The numeric members default to 0 and the flags to False when absent from the
        ''' reply.
        ''' </summary>
        Private offerIDField As String
        
        ''' <summary>
        ''' OfferDate is a Date, so when the reply omits it the value is the type's minimum date
        ''' rather than Nothing. Comparing against Date.MinValue is how that case shows up.
        ''' </summary>
        Private offerDateField As Date
        
        Private tentureField As String
        
        ''' <summary>
        ''' PricePlan holds a reference to a whole PricePlan object and is Nothing when absent. The
        ''' getter returns that same instance, so edits made through it change this Offer's plan.
        ''' </summary>
        Private pricePlanField As PricePlan
        
        Private offerTypeField As OfferType
        
        Private upgradePremiumField As Decimal
        
        Private isFreeOfChargeField As Boolean
        
        ''' <summary>
        ''' FOCAmount sits beside IsFreeOfCharge with no rule linking them, the same pairing as
        ''' IsFreeOfCharge and FreeOfChargeLimitAmount on PricePlan.
        ''' </summary>
        Private fOCAmountField As Decimal
        
        Private isHandSetAllowedField As Boolean
        
        Private airTimeValueField As Decimal
        
        Private offerValueField As Decimal
        
        ''' <summary>
        ''' ContractLength is an Integer with no unit or range enforced here. It reads 0 both when
        ''' the service sends zero and when it sends nothing.
        ''' </summary>
        Private contractLengthField As Integer
        
        Private offerDetailsField As String
        
        Private offerDescriptionField As String
        
        ''' <summary>
        ''' CurrentPricePlanCode is plain text kept apart from PricePlan.Code. No code here compares
        ''' them, so an offer can name a current plan code that differs from the nested plan's code.
        ''' </summary>
        Private currentPricePlanCodeField As String
        
        ''' <summary>
        ''' EarlyUpgradeFee is a Decimal here, unlike the Double of the same name on EUFees.
        ''' </summary>
        Private earlyUpgradeFeeField As Decimal
        
        '''<remarks/>
        Public Property OfferID() As String
            Get
                Return Me.offerIDField
            End Get
            Set
                Me.offerIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferDate() As Date
            Get
                Return Me.offerDateField
            End Get
            Set
                Me.offerDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tenture() As String
            Get
                Return Me.tentureField
            End Get
            Set
                Me.tentureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PricePlan() As PricePlan
            Get
                Return Me.pricePlanField
            End Get
            Set
                Me.pricePlanField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferType() As OfferType
            Get
                Return Me.offerTypeField
            End Get
            Set
                Me.offerTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpgradePremium() As Decimal
            Get
                Return Me.upgradePremiumField
            End Get
            Set
                Me.upgradePremiumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsFreeOfCharge() As Boolean
            Get
                Return Me.isFreeOfChargeField
            End Get
            Set
                Me.isFreeOfChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FOCAmount() As Decimal
            Get
                Return Me.fOCAmountField
            End Get
            Set
                Me.fOCAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsHandSetAllowed() As Boolean
            Get
                Return Me.isHandSetAllowedField
            End Get
            Set
                Me.isHandSetAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AirTimeValue() As Decimal
            Get
                Return Me.airTimeValueField
            End Get
            Set
                Me.airTimeValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferValue() As Decimal
            Get
                Return Me.offerValueField
            End Get
            Set
                Me.offerValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContractLength() As Integer
            Get
                Return Me.contractLengthField
            End Get
            Set
                Me.contractLengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferDetails() As String
            Get
                Return Me.offerDetailsField
            End Get
            Set
                Me.offerDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferDescription() As String
            Get
                Return Me.offerDescriptionField
            End Get
            Set
                Me.offerDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrentPricePlanCode() As String
            Get
                Return Me.currentPricePlanCodeField
            End Get
            Set
                Me.currentPricePlanCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EarlyUpgradeFee() As Decimal
            Get
                Return Me.earlyUpgradeFeeField
            End Get
            Set
                Me.earlyUpgradeFeeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfServiceOption
        Inherits Object
        
        ''' <summary>
        ''' Envelope for ServiceOption items, with the same shape and defaults as the others.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        Private businessObjectListField() As ServiceOption
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As ServiceOption()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ServiceOption
        Inherits Object
        
        ''' <summary>
        ''' A ServiceOption describes one selectable option by Code, Name and Type text, with
        ''' Decimal Rate, DepositAmount and OnOffCost and four Boolean flags. All four flags default
        ''' to False. An option whose reply leaves them out reads as not to be enabled, not
        ''' optional, and not a booster of either kind.
        ''' </summary>
        Private codeField As String
        
        Private nameField As String
        
        Private rateField As Decimal
        
        Private depositAmountField As Decimal
        
        Private isToBeEnabledField As Boolean
        
        Private isOptionalField As Boolean
        
        Private onOffCostField As Decimal
        
        Private typeField As String
        
        ''' <summary>
        ''' IsFreeBooster and IsChargeableBooster are separate Booleans, and nothing here stops both
        ''' being True or both being False. Code that branches on them has to cover all four
        ''' combinations.
        ''' </summary>
        Private isFreeBoosterField As Boolean
        
        Private isChargeableBoosterField As Boolean
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DepositAmount() As Decimal
            Get
                Return Me.depositAmountField
            End Get
            Set
                Me.depositAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsToBeEnabled() As Boolean
            Get
                Return Me.isToBeEnabledField
            End Get
            Set
                Me.isToBeEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsOptional() As Boolean
            Get
                Return Me.isOptionalField
            End Get
            Set
                Me.isOptionalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OnOffCost() As Decimal
            Get
                Return Me.onOffCostField
            End Get
            Set
                Me.onOffCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsFreeBooster() As Boolean
            Get
                Return Me.isFreeBoosterField
            End Get
            Set
                Me.isFreeBoosterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsChargeableBooster() As Boolean
            Get
                Return Me.isChargeableBoosterField
            End Get
            Set
                Me.isChargeableBoosterField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Status
        Inherits Object
        
        ''' <summary>
        ''' A Status item holds only a Message and an IsError flag. It shares those two names with
        ''' the envelope, but the values belong to each item and can differ from the envelope's own.
        ''' </summary>
        Private messageField As String
        
        Private isErrorField As Boolean
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfStatus
        Inherits Object
        
        ''' <summary>
        ''' This envelope's list holds Status objects, while its own Status member is a String. The
        ''' two share a name but not a type: Status on this class is text, whereas
        ''' BusinessObjectList(i) is an item with its own Message and IsError.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        Private businessObjectListField() As Status
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As Status()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18034"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfUpgradeInfo
        Inherits Object
        
        ''' <summary>
        ''' Envelope for UpgradeInfo items, with the same five members and defaults as the others.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Holds UpgradeInfo items; it is Nothing when the reply has no list element, and the
        ''' getter returns the stored array, not a copy.
        ''' </summary>
        Private businessObjectListField() As UpgradeInfo
        
        Private errorCodeField As Integer
        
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
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As UpgradeInfo()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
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
    End Class
    
End Namespace
