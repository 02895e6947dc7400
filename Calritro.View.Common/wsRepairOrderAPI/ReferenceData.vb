' A small lookup value made of an integer ID, a name and an integer data type, used by ModelBase
' and Address for model type, status, country and premises type. It does not override Equals, so
' two instances with the same ID count as different objects in Equals and collection lookups.
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
<Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class ReferenceData
#Region "Variables"
    Private _ID As Integer
    Private _Name As String
    Private _DataType As Integer
#End Region

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property DataType() As Integer
        Get
            Return _DataType
        End Get
        Set(ByVal value As Integer)
            _DataType = value
        End Set
    End Property
#End Region
End Class
End Namespace
