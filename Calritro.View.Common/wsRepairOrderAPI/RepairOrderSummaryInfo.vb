' Adds a single repair count to the members inherited from ModelBase; instances travel as the
' BusinessObjectList elements of BusinessObjectOutOfRepairOrderSummaryInfo.
Imports System
Imports System.Xml.Serialization
Namespace wsRepairOrderAPI
<Serializable(), _
 DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.6.1064.2"), _
 XmlType([Namespace]:="http://tempuri.org/"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class RepairOrderSummaryInfo
    Inherits ModelBase

#Region "Variables"
    Private _NoofTimesRepaired As Integer
#End Region

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Properties"
    ''' <summary>
    ''' A plain Integer with no check, so it reads 0 when never set and accepts negative values.
    ''' </summary>
    Public Property NoofTimesRepaired() As Integer
        Get
            Return _NoofTimesRepaired
        End Get
        Set(ByVal value As Integer)
            _NoofTimesRepaired = value
        End Set
    End Property
#End Region
End Class
End Namespace
