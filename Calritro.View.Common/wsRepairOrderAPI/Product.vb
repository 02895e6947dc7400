Imports System
Imports System.Xml.Serialization
Namespace wsRepairOrderAPI
''' <summary>
''' Product record exchanged with the service. It inherits ModelBase and nests Supplier, Address and
''' ReferenceData objects, so its XML tree can be deep.
''' </summary>
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class Product
    Inherits ModelBase

#Region "Variables"
    ''' <summary>
    ''' A Nothing string is left out of the XML, while an empty string is written as an empty
    ''' element. The service can therefore tell "not given" from "blank" for the text fields.
    ''' </summary>
    Private _ProductCode As String
    Private _ProductName As String
    Private _ProductDescription As String
    ''' <summary>
    ''' Every ReferenceData property is Nothing until assigned and is then left out of the XML.
    ''' </summary>
    Private _ProductCategory As ReferenceData
    Private _ProductDepartment As ReferenceData
    Private _Manufacturer As ReferenceData
    ''' <summary>
    ''' AccountCode and CostAccountCode are separate strings with no format check. Nothing here
    ''' copies one into the other.
    ''' </summary>
    Private _AccountCode As String
    Private _CostAccountCode As String
    ''' <summary>
    ''' DefaultSupplier nests a Supplier, which in turn nests its Address, when set.
    ''' </summary>
    Private _DefaultSupplier As Supplier
    ''' <summary>
    ''' The three prices are independent values. Nothing here orders them or derives one from
    ''' another.
    ''' </summary>
    Private _SellingPrice As Decimal
    Private _DealerPrice As Decimal
    Private _DealerSpecialPrice As Decimal
    ''' <summary>
    ''' IsActive defaults to False and, as a Boolean, is always written. A new Product is therefore
    ''' sent as inactive unless a caller sets it to True.
    ''' </summary>
    Private _IsActive As Boolean
    ''' <summary>
    ''' TaxRate is stored exactly as given. Nothing here applies it to a price or looks it up from
    ''' TaxGroup, so the two can disagree.
    ''' </summary>
    Private _TaxRate As Decimal
    Private _TaxGroup As ReferenceData
    ''' <summary>
    ''' CostPrice, like the other Decimal prices, defaults to 0 and is always written. An unset
    ''' price goes out as 0 rather than being omitted.
    ''' </summary>
    Private _CostPrice As Decimal
    ''' <summary>
    ''' Stock quantities are Decimal, while reorder, minimum and maximum quantities are Integer.
    ''' Comparing them needs a conversion.
    ''' </summary>
    Private _QtyInStock As Decimal
    Private _ConnectabilityType As ReferenceData
    ''' <summary>
    ''' IsTrackable and IsSharerTariff are plain flags that default to False and are always
    ''' serialized.
    ''' </summary>
    Private _IsTrackable As Boolean
    Private _ProductCountry As ReferenceData
    Private _ProductClass As ReferenceData
    ''' <summary>
    ''' Model and Make are free text, kept apart from the Manufacturer reference value, and nothing
    ''' links the two.
    ''' </summary>
    Private _Model As String
    Private _Make As String
    ''' <summary>
    ''' The picture bytes travel inline as base64 text, which grows them by about four thirds. For
    ''' example, 30,000 bytes become 40,000 characters.
    ''' </summary>
    Private _BasicPicture() As Byte
    ''' <summary>
    ''' WebPicture is a separate array from BasicPicture, and setting one never fills the other.
    ''' With both set to 30,000 bytes, the message carries about 80,000 base64 characters for
    ''' pictures alone.
    ''' </summary>
    Private _WebPicture() As Byte
    Private _IsSharerTariff As Boolean
    Private _ReplenishingFormula As ReferenceData
    Private _Location As ReferenceData
    Private _Site As ReferenceData
    ''' <summary>
    ''' QtyAvailableForSale, like QtyInStock, is a Decimal that defaults to 0. It is therefore
    ''' always present in the XML even when unknown.
    ''' </summary>
    Private _QtyAvailableForSale As Decimal
    ''' <summary>
    ''' HandsetOption and HandsetOptionValue are set separately. Nothing here checks that they
    ''' agree.
    ''' </summary>
    Private _HandsetOption As Integer
    ''' <summary>
    ''' A Nothing HandsetOptionValue is omitted, but HandsetOption is an Integer and is always
    ''' written, 0 when unset.
    ''' </summary>
    Private _HandsetOptionValue As String

    ''' <summary>
    ''' Both exclusion flags default to False, so a new product is included in forecasts and key
    ''' indicators unless a caller opts it out.
    ''' </summary>
    Private _ExcludeFromForecast As Boolean
    Private _ExcludeFromKeyIndicator As Boolean
    ''' <summary>
    ''' Nothing here checks that MinimumQuantity is no greater than MaximumQuantity, or that
    ''' ReorderQuantity falls between them.
    ''' </summary>
    Private _ReorderQuantity As Integer
    ''' <summary>
    ''' To compare these Integer quantities with the Decimal stock fields, widen the Integer to
    ''' Decimal rather than rounding the stock with CInt. CInt uses banker's rounding, so CInt(12.5)
    ''' is 12 and CInt(13.5) is 14, which can flip a comparison with MinimumQuantity 13.
    ''' </summary>
    Private _MinimumQuantity As Integer
    Private _MaximumQuantity As Integer
    ''' <summary>
    ''' A 0 MonthlyCharge is indistinguishable in the XML from one that was never set.
    ''' </summary>
    Private _MonthlyCharge As Decimal

    ''' <summary>
    ''' AssessmentCode and AssessmentRating are stored as given, with no check that they match each
    ''' other.
    ''' </summary>
    Private _AssessmentCode As String
    Private _AssessmentRating As String
    Private _TariffProfitability As ReferenceData
    Private _BonusBand As ReferenceData

    ''' <summary>
    ''' IsOwnProduct defaults to False and is always sent.
    ''' </summary>
    Private _IsOwnProduct As Boolean
    Private _ApplicationID As Integer
    Private _DealerID As Integer
    ''' <summary>
    ''' EffectiveDate defaults to Date.MinValue and is always written.
    ''' </summary>
    Private _EffectiveDate As Date
   
#End Region

    ''' <summary>
    ''' XmlSerializer needs this public parameterless constructor to create instances when reading a
    ''' response. Removing it, or replacing it with only constructors that take arguments, breaks
    ''' deserialization. It sets nothing, so every field starts at its type default: Nothing for
    ''' strings, objects and arrays, 0 for numbers, False for Booleans and Date.MinValue for the
    ''' date.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"

    ''' <summary>
    ''' No property here carries an element name, so XmlSerializer uses each property name as its
    ''' element name. Renaming a property changes the XML the service sees.
    ''' </summary>
    Public Property ProductCode() As String
        Get
            Return _ProductCode
        End Get
        Set(ByVal value As String)
            ' This setter, like every setter below, only stores the value. No validation, trimming
            ' or change notification happens here.
            _ProductCode = value
        End Set
    End Property

    Public Property ProductName() As String
        Get
            Return _ProductName
        End Get
        Set(ByVal value As String)
            _ProductName = value
        End Set
    End Property

    Public Property ProductDescription() As String
        Get
            Return _ProductDescription
        End Get
        Set(ByVal value As String)
            _ProductDescription = value
        End Set
    End Property

    Public Property ProductCategory() As ReferenceData
        Get
            Return _ProductCategory
        End Get
        Set(ByVal value As ReferenceData)
            ' Assigning Nothing later removes the element from the next serialized message.
            _ProductCategory = value
        End Set
    End Property

    Public Property ProductDepartment() As ReferenceData
        Get
            Return _ProductDepartment
        End Get
        Set(ByVal value As ReferenceData)
            _ProductDepartment = value
        End Set
    End Property

    Public Property Manufacturer() As ReferenceData
        Get
            Return _Manufacturer
        End Get
        Set(ByVal value As ReferenceData)
            _Manufacturer = value
        End Set
    End Property

    Public Property AccountCode() As String
        Get
            Return _AccountCode
        End Get
        Set(ByVal value As String)
            _AccountCode = value
        End Set
    End Property

    Public Property CostAccountCode() As String
        Get
            Return _CostAccountCode
        End Get
        Set(ByVal value As String)
            _CostAccountCode = value
        End Set
    End Property

    Public Property DefaultSupplier() As Supplier
        Get
            Return _DefaultSupplier
        End Get
        Set(ByVal value As Supplier)
            ' Setting DefaultSupplier to Nothing drops the whole supplier subtree, including its
            ' address, from the XML.
            _DefaultSupplier = value
        End Set
    End Property

    Public Property SellingPrice() As Decimal
        Get
            Return _SellingPrice
        End Get
        Set(ByVal value As Decimal)
            ' Negative or very large Decimal values are accepted unchanged, since no price setter
            ' checks range or sign.
            _SellingPrice = value
        End Set
    End Property

    Public Property DealerPrice() As Decimal
        Get
            Return _DealerPrice
        End Get
        Set(ByVal value As Decimal)
            _DealerPrice = value
        End Set
    End Property

    Public Property DealerSpecialPrice() As Decimal
        Get
            Return _DealerSpecialPrice
        End Get
        Set(ByVal value As Decimal)
            _DealerSpecialPrice = value
        End Set
    End Property

    Public Property IsActive() As Boolean
        Get
            Return _IsActive
        End Get
        Set(ByVal value As Boolean)
            _IsActive = value
        End Set
    End Property

    Public Property TaxRate() As Decimal
        Get
            Return _TaxRate
        End Get
        Set(ByVal value As Decimal)
            ' A caller that changes TaxGroup must set TaxRate as well if the two should stay in
            ' step, because neither setter touches the other.
            _TaxRate = value
        End Set
    End Property

    Public Property TaxGroup() As ReferenceData
        Get
            Return _TaxGroup
        End Get
        Set(ByVal value As ReferenceData)
            _TaxGroup = value
        End Set
    End Property

    Public Property CostPrice() As Decimal
        Get
            Return _CostPrice
        End Get
        Set(ByVal value As Decimal)
            _CostPrice = value
        End Set
    End Property

    Public Property QtyInStock() As Decimal
        Get
            Return _QtyInStock
        End Get
        Set(ByVal value As Decimal)
            _QtyInStock = value
        End Set
    End Property

    Public Property ConnectabilityType() As ReferenceData
        Get
            Return _ConnectabilityType
        End Get
        Set(ByVal value As ReferenceData)
            _ConnectabilityType = value
        End Set
    End Property

    Public Property IsTrackable() As Boolean
        Get
            Return _IsTrackable
        End Get
        Set(ByVal value As Boolean)
            _IsTrackable = value
        End Set
    End Property

    Public Property ProductCountry() As ReferenceData
        Get
            Return _ProductCountry
        End Get
        Set(ByVal value As ReferenceData)
            _ProductCountry = value
        End Set
    End Property

    Public Property ProductClass() As ReferenceData
        Get
            Return _ProductClass
        End Get
        Set(ByVal value As ReferenceData)
            _ProductClass = value
        End Set
    End Property

    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set(ByVal value As String)
            _Model = value
        End Set
    End Property

    Public Property Make() As String
        Get
            Return _Make
        End Get
        Set(ByVal value As String)
            _Make = value
        End Set
    End Property

    ''' <summary>
    ''' base64Binary is also XmlSerializer's default mapping for Byte(); the attribute states it
    ''' explicitly. A Nothing array is omitted from the XML.
    ''' </summary>
    <XmlElement(DataType:="base64Binary")> _
     Public Property BasicPicture() As Byte()
        Get
            ' Arrays are reference types, so this returns the stored array itself. Writing into
            ' the returned bytes changes the product's picture.
            Return _BasicPicture
        End Get
        Set(ByVal value As Byte())
            ' The caller's array is kept, not copied, so later changes by the caller show up here
            ' too. An empty array is written as an empty element, while Nothing is omitted.
            _BasicPicture = value
        End Set
    End Property

    <XmlElement(DataType:="base64Binary")> _
    Public Property WebPicture() As Byte()
        Get
            Return _WebPicture
        End Get
        Set(ByVal value As Byte())
            _WebPicture = value
        End Set
    End Property

    Public Property IsSharerTariff() As Boolean
        Get
            Return _IsSharerTariff
        End Get
        Set(ByVal value As Boolean)
            _IsSharerTariff = value
        End Set
    End Property

    Public Property ReplenishingFormula() As ReferenceData
        Get
            Return _ReplenishingFormula
        End Get
        Set(ByVal value As ReferenceData)
            _ReplenishingFormula = value
        End Set
    End Property

    Public Property Location() As ReferenceData
        Get
            Return _Location
        End Get
        Set(ByVal value As ReferenceData)
            _Location = value
        End Set
    End Property

    Public Property Site() As ReferenceData
        Get
            Return _Site
        End Get
        Set(ByVal value As ReferenceData)
            _Site = value
        End Set
    End Property

    ''' <summary>
    ''' QtyAvailableForSale is stored beside QtyInStock and is not computed from it here.
    ''' </summary>
    Public Property QtyAvailableForSale() As Decimal
        Get
            Return _QtyAvailableForSale
        End Get
        Set(ByVal value As Decimal)
            _QtyAvailableForSale = value
        End Set
    End Property

    Public Property HandsetOption() As Integer
        Get
            Return _HandsetOption
        End Get
        Set(ByVal value As Integer)
            ' Changing HandsetOption leaves HandsetOptionValue as it was. Callers must update both
            ' when they belong together.
            _HandsetOption = value
        End Set
    End Property
    Public Property HandsetOptionValue() As String
        Get
            Return _HandsetOptionValue
        End Get
        Set(ByVal value As String)
            _HandsetOptionValue = value
        End Set
    End Property

    Public Property ExcludeFromForecast() As Boolean
        Get
            Return _ExcludeFromForecast
        End Get
        Set(ByVal value As Boolean)
            _ExcludeFromForecast = value
        End Set
    End Property

    Public Property ExcludeFromKeyIndicator() As Boolean
        Get
            Return _ExcludeFromKeyIndicator
        End Get
        Set(ByVal value As Boolean)
            _ExcludeFromKeyIndicator = value
        End Set
    End Property

    Public Property ReorderQuantity() As Integer
        Get
            Return _ReorderQuantity
        End Get
        Set(ByVal value As Integer)
            ' ReorderQuantity accepts any Integer, including negatives and 0.
            _ReorderQuantity = value
        End Set
    End Property

    Public Property MinimumQuantity() As Integer
        Get
            Return _MinimumQuantity
        End Get
        Set(ByVal value As Integer)
            _MinimumQuantity = value
        End Set
    End Property

    Public Property MaximumQuantity() As Integer
        Get
            Return _MaximumQuantity
        End Get
        Set(ByVal value As Integer)
            _MaximumQuantity = value
        End Set
    End Property

    ''' <summary>
    ''' MonthlyCharge is a Decimal stored as given, with no link to the price fields.
    ''' </summary>
    Public Property MonthlyCharge() As Decimal
        Get
            Return _MonthlyCharge
        End Get
        Set(ByVal value As Decimal)
            ' MonthlyCharge keeps full Decimal precision, and no rounding to currency places
            ' happens here.
            _MonthlyCharge = value
        End Set
    End Property

    Public Property AssessmentCode() As String
        Get
            Return _AssessmentCode
        End Get
        Set(ByVal value As String)
            _AssessmentCode = value
        End Set
    End Property

    Public Property AssessmentRating() As String
        Get
            Return _AssessmentRating
        End Get
        Set(ByVal value As String)
            _AssessmentRating = value
        End Set
    End Property

    Public Property TariffProfitability() As ReferenceData
        Get
            Return _TariffProfitability
        End Get
        Set(ByVal value As ReferenceData)
            ' TariffProfitability and BonusBand follow the same rule as the other ReferenceData
            ' properties: Nothing means omitted.
            _TariffProfitability = value
        End Set
    End Property

    Public Property BonusBand() As ReferenceData
        Get
            Return _BonusBand
        End Get
        Set(ByVal value As ReferenceData)
            _BonusBand = value
        End Set
    End Property

    Public Property IsOwnProduct() As Boolean
        Get
            Return _IsOwnProduct
        End Get
        Set(ByVal value As Boolean)
            _IsOwnProduct = value
        End Set
    End Property
    ''' <summary>
    ''' ApplicationID and DealerID default to 0 and are always sent.
    ''' </summary>
    Public Property ApplicationID() As Integer
        Get
            Return _ApplicationID
        End Get
        Set(ByVal value As Integer)
            ' Because 0 is written rather than omitted, a caller that forgets ApplicationID sends
            ' 0 as a real value.
            _ApplicationID = value
        End Set
    End Property
    Public Property DealerID() As Integer
        Get
            Return _DealerID
        End Get
        Set(ByVal value As Integer)
            ' Like ApplicationID, DealerID has no check that the value is positive or known.
            _DealerID = value
        End Set
    End Property
    Public Property EffectiveDate() As Date
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As Date)
            ' XmlSerializer writes a Date as xs:dateTime, and its Kind decides the suffix. A Utc
            ' value gets a trailing Z, a Local value gets the machine's offset, and Unspecified
            ' gets none, so the same clock time can reach the service differently.
            _EffectiveDate = value
        End Set
    End Property
#End Region
End Class
End Namespace
