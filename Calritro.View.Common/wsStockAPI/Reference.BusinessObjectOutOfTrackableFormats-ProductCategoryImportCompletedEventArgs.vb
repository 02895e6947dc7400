' Holds the data shapes and asynchronous-completion results for the wsStockAPI web-service client,
' covering products, inventory, suppliers, trackable items, trackable formats and login details.
' The search-parameter classes carry filter values out to the service, and the BusinessObjectOutOf
' classes carry replies back as an error flag, code and message plus an array of records, a record
' count and a metadata string. Each CompletedEventArgs class wraps one finished asynchronous call;
' its Result property first rethrows any failure or cancellation, then casts the first slot of the
' results array to the matching reply class. No member here validates or changes a value; every
' property stores exactly what it is given.
Namespace wsStockAPI
    
    ''' <summary>
    ''' Reply envelope for calls whose records are TrackableFormats. The Xml attributes make
    ''' XmlSerializer map each public read/write property to an XML element named after the
    ''' property, inside the namespace given in the attribute, so renaming a property or the class
    ''' changes what is sent and read on the wire. XmlSerializer needs a public parameterless
    ''' constructor, which this class only has implicitly; adding a constructor with parameters
    ''' without also declaring an empty one would stop replies from being read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfTrackableFormats
        
        ''' <summary>
        ''' Starts as False, so an envelope that no one has filled in reads as a success unless the
        ''' service sets the flag.
        ''' </summary>
        Private isErrorField As Boolean
        
        ''' <summary>
        ''' Zero until set; nothing here ties a code value to IsError, so callers should decide on
        ''' success from the flag and not from the code.
        ''' </summary>
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Nothing until set, and XmlSerializer leaves out a Nothing string, so a reply without a
        ''' message element reads back as Nothing rather than an empty string.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned, so code that loops over the list must test for Nothing
        ''' first, not just for a length of zero.
        ''' </summary>
        Private businessObjectListField() As TrackableFormats
        
        ''' <summary>
        ''' Kept apart from the array, and nothing here makes it equal the array's length; for
        ''' example a reply holding 20 records with a count of 150 can be represented.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' Free-form text whose layout is not defined in this class; it is passed through unchanged
        ''' in both directions.
        ''' </summary>
        Private metaDataField As String
        
        ''' <summary>
        ''' Every property in this class is a bare getter and setter over its private field, with no
        ''' checks, events or conversions.
        ''' </summary>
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
        ''' The getter hands back the stored array itself, so a caller that changes an element
        ''' changes this object's contents too, and a later setter call replaces the whole array
        ''' reference.
        ''' </summary>
        Public Property BusinessObjectList() As TrackableFormats()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this never counts BusinessObjectList; it only returns whatever number was last
        ''' assigned or deserialized.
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
    
    ''' <summary>
    ''' Search input holding only a trackable-format ID. The ID is a value type, so XmlSerializer
    ''' always writes it; an object left unset goes out with an ID of 0, which the receiving side
    ''' cannot tell apart from a deliberate 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableFormatSearchParam
        
        ''' <summary>
        ''' Defaults to 0 when the object is created with the implicit constructor.
        ''' </summary>
        Private trackableFormatIDField As Integer
        
        Public Property TrackableFormatID() As Integer
            Get
                Return Me.trackableFormatIDField
            End Get
            Set
                Me.trackableFormatIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply envelope whose records are Inventory items, with the same error flag, code, message,
    ''' count and metadata members as the other BusinessObjectOutOf classes, and the same lack of
    ''' any check that the count matches the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfInventory
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing until the service supplies records or a caller assigns an array; an empty reply
        ''' may therefore surface as Nothing or as a zero-length array depending on the incoming
        ''' XML.
        ''' </summary>
        Private businessObjectListField() As Inventory
        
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
        ''' Returns the live array reference, not a copy, so callers share it with this object.
        ''' </summary>
        Public Property BusinessObjectList() As Inventory()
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
    ''' Filter input for inventory lookups, combining an optional nested Product with site, location
    ''' and mobile-location switches and a product-ID string. Integers and Booleans always
    ''' serialize, so an unset SiteID or LocationID travels as 0 and an unset switch as false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InventorySearchParam
        
        ''' <summary>
        ''' Holds a Product object by reference; when it is Nothing XmlSerializer omits the element,
        ''' so the Product filter is only sent when a caller assigns one.
        ''' </summary>
        Private productField As Product
        
        ''' <summary>
        ''' Zero by default; whether 0 means every site is up to the receiving service, not to this
        ''' class.
        ''' </summary>
        Private siteIDField As Integer
        
        Private locationIDField As Integer
        
        ''' <summary>
        ''' Independent of isSkipMobileFilterField; this class allows both to be True at once and
        ''' does not decide which one wins.
        ''' </summary>
        Private isMobileLocationField As Boolean
        
        Private isSkipMobileFilterField As Boolean
        
        ''' <summary>
        ''' A single string rather than an array, so any list of IDs has to be packed into it by the
        ''' caller; no separator or format is checked here.
        ''' </summary>
        Private sProductIDsField As String
        
        ''' <summary>
        ''' The property shares the nested Product with the caller, so changes made to that Product
        ''' after assignment are what get serialized.
        ''' </summary>
        Public Property Product() As Product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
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
        
        Public Property IsSkipMobileFilter() As Boolean
            Get
                Return Me.isSkipMobileFilterField
            End Get
            Set
                Me.isSkipMobileFilterField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case leading letter is part of the member name, and XmlSerializer uses that
        ''' name as the element name, so renaming this property changes the element the service
        ''' receives.
        ''' </summary>
        Public Property sProductIDs() As String
            Get
                Return Me.sProductIDsField
            End Get
            Set
                Me.sProductIDsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filter input for trackable-item batch lookups by site, location, product, batch number and
    ''' item status, with the same two mobile-location switches as InventorySearchParam. Every field
    ''' except the batch number is a value type and is always serialized, defaulting to 0 or false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItemBatchSearchParam
        
        Private siteIDField As Integer
        
        Private locationIDField As Integer
        
        ''' <summary>
        ''' Declared as Long, unlike the Integer site and location IDs, so product IDs larger than
        ''' the Integer range can be passed.
        ''' </summary>
        Private productIDField As Long
        
        ''' <summary>
        ''' Nothing by default, in which case the element is omitted rather than sent empty; an
        ''' empty string, by contrast, is sent.
        ''' </summary>
        Private batchNumberField As String
        
        ''' <summary>
        ''' Named ItemStatus here but ItemStatusID in TrackableItemSearchParam, so the two classes
        ''' produce different element names for the same kind of value and cannot be swapped.
        ''' </summary>
        Private itemStatusField As Integer
        
        Private isMobileLocationField As Boolean
        
        Private isSkipMobileFilterField As Boolean
        
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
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
        
        ''' <summary>
        ''' Accepts any Long, including 0 and negatives; no range is checked before sending.
        ''' </summary>
        Public Property ProductID() As Long
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        Public Property BatchNumber() As String
            Get
                Return Me.batchNumberField
            End Get
            Set
                Me.batchNumberField = value
            End Set
        End Property
        
        Public Property ItemStatus() As Integer
            Get
                Return Me.itemStatusField
            End Get
            Set
                Me.itemStatusField = value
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
        
        Public Property IsSkipMobileFilter() As Boolean
            Get
                Return Me.isSkipMobileFilterField
            End Get
            Set
                Me.isSkipMobileFilterField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply envelope whose records are TrackableItem entries; three completion classes below
    ''' (list, select and batch list) all return this same type, so code reading their results can
    ''' be shared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfTrackableItem
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing until set; callers must handle both Nothing and an empty array.
        ''' </summary>
        Private businessObjectListField() As TrackableItem
        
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
        ''' Gives out the stored array reference, so sorting or editing it in place alters the
        ''' envelope as well.
        ''' </summary>
        Public Property BusinessObjectList() As TrackableItem()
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
    ''' Filter and paging input for trackable-item lookups, with site, location, product, status and
    ''' sale-availability filters, page size and number, a list of IDs to exclude, a search option
    ''' and a text range. All value-type members are always serialized, so page size 0, page number
    ''' 0 and search option 0 go out whenever a caller does not set them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TrackableItemSearchParam
        
        Private siteIDField As Integer
        
        Private locationIDField As Integer
        
        Private productIDField As Long
        
        ''' <summary>
        ''' Zero by default; see the note on ItemStatus in TrackableItemBatchSearchParam about the
        ''' differing element name.
        ''' </summary>
        Private itemStatusIDField As Integer
        
        ''' <summary>
        ''' False by default, so callers get the unrestricted case unless they opt in.
        ''' </summary>
        Private isOnlyAvailableForSaleField As Boolean
        
        ''' <summary>
        ''' No lower or upper bound is applied here; 0 and negative sizes pass straight through to
        ''' the service.
        ''' </summary>
        Private pageSizeField As Integer
        
        ''' <summary>
        ''' Passed through unchanged; whether numbering starts at 0 or 1 is not fixed by this class.
        ''' </summary>
        Private pageNumberField As Integer
        
        ''' <summary>
        ''' Nothing by default, which omits the element, while a zero-length array sends an empty
        ''' element; code should pick one consistently, since this class treats them differently on
        ''' the wire.
        ''' </summary>
        Private excludeListField() As Long
        
        ''' <summary>
        ''' An Integer with no enumeration attached, so only the service defines which values are
        ''' meaningful.
        ''' </summary>
        Private searchOptionField As Integer
        
        ''' <summary>
        ''' Held as text, so values are not parsed or compared here; nothing stops RangeFrom being
        ''' greater than RangeTo.
        ''' </summary>
        Private rangeFromField As String
        
        ''' <summary>
        ''' Paired with rangeFromField; either may be Nothing independently, and a Nothing end is
        ''' left out of the XML.
        ''' </summary>
        Private rangeToField As String
        
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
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
        
        Public Property ProductID() As Long
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        Public Property ItemStatusID() As Integer
            Get
                Return Me.itemStatusIDField
            End Get
            Set
                Me.itemStatusIDField = value
            End Set
        End Property
        
        Public Property IsOnlyAvailableForSale() As Boolean
            Get
                Return Me.isOnlyAvailableForSaleField
            End Get
            Set
                Me.isOnlyAvailableForSaleField = value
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
        
        ''' <summary>
        ''' Shares the caller's array, so adding IDs to that array after assignment but before the
        ''' call is sent still affects the request.
        ''' </summary>
        Public Property ExcludeList() As Long()
            Get
                Return Me.excludeListField
            End Get
            Set
                Me.excludeListField = value
            End Set
        End Property
        
        Public Property SearchOption() As Integer
            Get
                Return Me.searchOptionField
            End Get
            Set
                Me.searchOptionField = value
            End Set
        End Property
        
        Public Property RangeFrom() As String
            Get
                Return Me.rangeFromField
            End Get
            Set
                Me.rangeFromField = value
            End Set
        End Property
        
        Public Property RangeTo() As String
            Get
                Return Me.rangeToField
            End Get
            Set
                Me.rangeToField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply envelope whose records are Supplier entries, returned by the product-supplier list
    ''' call further down; it carries the same error and count members as the other envelopes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSupplier
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing until filled; the Supplier type itself is defined elsewhere in this namespace.
        ''' </summary>
        Private businessObjectListField() As Supplier
        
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
        ''' Returns the stored array reference without copying.
        ''' </summary>
        Public Property BusinessObjectList() As Supplier()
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
    ''' Reply envelope whose records are ApplicationProduct entries, returned by the
    ''' application-product list call below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfApplicationProduct
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Default Nothing; a reply may carry IsError True with this left Nothing.
        ''' </summary>
        Private businessObjectListField() As ApplicationProduct
        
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
        
        Public Property BusinessObjectList() As ApplicationProduct()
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
    ''' Reply envelope whose records are Product entries; four completion classes below (list, list
    ''' with stock, select and save) all return this type, so the save call's reply has the same
    ''' shape as a lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfProduct
        
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing until set; after a save the array holds whatever the service sends back, which
        ''' may differ from what was sent.
        ''' </summary>
        Private businessObjectListField() As Product
        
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
        ''' Returns the live array reference shared with the envelope.
        ''' </summary>
        Public Property BusinessObjectList() As Product()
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
    ''' Login and identity details exchanged with the service, held as plain string, integer and
    ''' Boolean properties. Every setter stores its value unchanged, and nothing in this class
    ''' computes IsAuthenticated; it only holds what a caller or a reply sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' Nothing by default and omitted from the XML while Nothing.
        ''' </summary>
        Private userNameField As String
        
        ''' <summary>
        ''' Stored and serialized as ordinary text, exactly as the caller assigned it.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' A separate string from UserName; both are sent independently and neither is checked for
        ''' being empty.
        ''' </summary>
        Private dealerCodeField As String
        
        ''' <summary>
        ''' A second, separate password string; this class does not require it to be set together
        ''' with Password.
        ''' </summary>
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' False by default; only an assignment or a deserialized reply changes it.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        ''' <summary>
        ''' Left Nothing unless a caller sets it, in which case it is sent alongside the current
        ''' Password.
        ''' </summary>
        Private newPasswordField As String
        
        ''' <summary>
        ''' Zero until set, and always serialized because it is a value type.
        ''' </summary>
        Private employeeIDField As Integer
        
        ''' <summary>
        ''' Free text held as given; no path format is checked.
        ''' </summary>
        Private appServerPathField As String
        
        ''' <summary>
        ''' False by default and always written to the XML.
        ''' </summary>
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
    ''' Carries the outcome of an asynchronous ProductList call. The base AsyncCompletedEventArgs
    ''' holds the error, the cancelled flag and the caller's user-state token, while this class
    ''' keeps the raw results array and exposes its first entry as a typed
    ''' BusinessObjectOutOfProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values of the call, in order; only index 0 is read by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build these objects; handlers receive them
        ''' but cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands error, cancellation and user state to the base class first, because
            ' RaiseExceptionIfNecessary reads them back when Result is accessed.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference without copying it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProduct
            Get
                ' Throws before any cast if the call failed or was cancelled: with an error it
                ' throws a TargetInvocationException wrapping that error, and when cancelled an
                ' InvalidOperationException. Handlers should check Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' Example: with results holding one BusinessObjectOutOfProduct, no error and
                ' cancelled False, this returns that object. If slot 0 holds Nothing the result is
                ' Nothing; if it holds another type an InvalidCastException follows; if the array
                ' is Nothing or empty, indexing fails.
                Return CType(Me.results(0),BusinessObjectOutOfProduct)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an ApplicationProductList call; Result checks error and
    ''' cancellation first, then casts slot 0 to BusinessObjectOutOfApplicationProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ApplicationProductListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfApplicationProduct
            Get
                Me.RaiseExceptionIfNecessary
                ' Only reached when there was no error and no cancellation; a Nothing slot yields
                ' Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfApplicationProduct)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductListWithStock call; its Result has the same type as
    ''' ProductList, so one handler body can process either reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductListWithStockCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProduct
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProduct)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductSupplierList call, whose Result is the supplier envelope
    ''' rather than a product envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductSupplierListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfSupplier
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to BusinessObjectOutOfSupplier; any other type in that slot raises
                ' an InvalidCastException.
                Return CType(Me.results(0),BusinessObjectOutOfSupplier)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductSelect call, also typed as BusinessObjectOutOfProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProduct
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProduct)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductSave call; the saved outcome arrives as a
    ''' BusinessObjectOutOfProduct, so success should be judged from its IsError flag once Result
    ''' has returned without throwing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProduct
            Get
                ' A service-side failure reported through IsError does not throw here; only a
                ' transport error or a cancellation does.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProduct)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a TrackableItemList call, returning the trackable-item envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackableItemListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfTrackableItem
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfTrackableItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a TrackableItemSelect call; its Result has the same type as the
    ''' list call's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackableItemSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfTrackableItem
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfTrackableItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a TrackableItemBatchList call, again typed as
    ''' BusinessObjectOutOfTrackableItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackableItemBatchListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfTrackableItem
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfTrackableItem)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an InventorySelect call, returning the inventory envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InventorySelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfInventory
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the typed envelope from slot 0 after the error and cancellation checks.
                Return CType(Me.results(0),BusinessObjectOutOfInventory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a TrackableFormatList call, returning the trackable-format
    ''' envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackableFormatListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfTrackableFormats
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfTrackableFormats)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a TrackableFormatSave call; the reply shares its type with the list
    ''' and delete calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackableFormatSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfTrackableFormats
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfTrackableFormats)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a TrackableFormatDelete call; a delete still replies with a full
    ''' envelope, so check IsError and not only the absence of an exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackableFormatDeleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfTrackableFormats
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfTrackableFormats)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductCategoryList call, returning
    ''' BusinessObjectOutOfProductCategory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProductCategory
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProductCategory)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductDepartmentList call, returning
    ''' BusinessObjectOutOfProductDepartment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductDepartmentListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProductDepartment
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProductDepartment)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductTemplateDataSelect call, returning
    ''' BusinessObjectOutOfProductTemplate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductTemplateDataSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProductTemplate
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProductTemplate)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an ApplicationProductImageList call, returning
    ''' BusinessObjectOutOfProductImage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ApplicationProductImageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfProductImage
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfProductImage)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ManufacturerImport call; the three import calls here all reply
    ''' with BusinessObjectOutOfErrorResult rather than the envelope of the imported kind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ManufacturerImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfErrorResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws first on error or cancellation, then casts slot 0 to
                ' BusinessObjectOutOfErrorResult.
                Return CType(Me.results(0),BusinessObjectOutOfErrorResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductDepartmentImport call, typed like the other imports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductDepartmentImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfErrorResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfErrorResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a ProductCategoryImport call, also returning
    ''' BusinessObjectOutOfErrorResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProductCategoryImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfErrorResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same order as every other Result here: check for error or cancellation, then
                ' cast slot 0; an empty or Nothing results array fails at the index.
                Return CType(Me.results(0),BusinessObjectOutOfErrorResult)
            End Get
        End Property
    End Class
    
End Namespace
