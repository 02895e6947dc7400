' Describes one charge on a repair order: the owning order and item IDs, the Product charged, its
' cost, price and tax rate, and a sale order detail ID. As a ModelBase subclass it also carries
' the shared identity and audit members. No totals are computed here; Cost, Price and TaxRate are
' stored exactly as given, with no rounding or range checks.
Imports System
Imports System.Xml.Serialization
Namespace wsRepairOrderAPI
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class RepairOrderCharge
    Inherits ModelBase
#Region "Variables"
    ''' <summary>
    ''' RepairOrderID and RepairOrderItemID are Integer, while ModelBase.ObjectID is Int64. When
    ''' unset they stay 0, which cannot be told apart from an explicit 0.
    ''' </summary>
    Private _RepairOrderID As Integer
    Private _RepairOrderItemID As Integer
    Private _Product As Product
    Private _Cost As Decimal
    Private _Price As Decimal
    Private _TaxRate As Decimal
    Private _SaleOrderDetailID As Integer
#End Region

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"

    Public Property RepairOrderID() As Integer
        Get
            Return _RepairOrderID
        End Get
        Set(ByVal value As Integer)
            _RepairOrderID = value
        End Set
    End Property

    Public Property RepairOrderItemID() As Integer
        Get
            Return _RepairOrderItemID
        End Get
        Set(ByVal value As Integer)
            _RepairOrderItemID = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the Product reference passed in. It is Nothing by default, and XmlSerializer then
    ''' leaves it out of the XML.
    ''' </summary>
    Public Property Product() As Product
        Get
            Return _Product
        End Get
        Set(ByVal value As Product)
            _Product = value
        End Set
    End Property

    Public Property Cost() As Decimal
        Get
            Return _Cost
        End Get
        Set(ByVal value As Decimal)
            _Cost = value
        End Set
    End Property

    Public Property Price() As Decimal
        Get
            Return _Price
        End Get
        Set(ByVal value As Decimal)
            _Price = value
        End Set
    End Property

    Public Property TaxRate() As Decimal
        Get
            Return _TaxRate
        End Get
        Set(ByVal value As Decimal)
            _TaxRate = value
        End Set
    End Property
    ''' <summary>
    ''' This is for charges added on a sale completed 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SaleOrderDetailID() As Integer
        Get
            Return _SaleOrderDetailID
        End Get
        Set(ByVal value As Integer)
            _SaleOrderDetailID = value
        End Set
    End Property
#End Region
End Class
End Namespace
