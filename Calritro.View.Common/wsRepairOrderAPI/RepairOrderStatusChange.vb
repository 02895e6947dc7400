' Records a status value for one item as two plain Integers, ItemID and RepairOrderStatus, on top
' of the members inherited from ModelBase.
Imports System
Imports System.Xml.Serialization
Namespace wsRepairOrderAPI
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class RepairOrderStatusChange
    Inherits ModelBase
#Region "Variables"

    Private _ItemID As Integer
    Private _RepairOrderStatus As Integer
#End Region

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"

    Public Property ItemID() As Integer
        Get
            Return _ItemID
        End Get
        Set(ByVal value As Integer)
            _ItemID = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as a raw Integer, apart from the ReferenceData Status inherited from ModelBase;
    ''' setting one does not change the other.
    ''' </summary>
    Public Property RepairOrderStatus() As Integer
        Get
            Return _RepairOrderStatus
        End Get
        Set(ByVal value As Integer)
            _RepairOrderStatus = value
        End Set
    End Property

#End Region
End Class
End Namespace
