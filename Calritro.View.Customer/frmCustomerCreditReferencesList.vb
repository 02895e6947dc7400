' Lists a customer's credit references in a grid; set CustomerID before the form loads, because
' the load handler fetches them then.
Imports Calritro.View.Common
Imports Calritro.View.Common.mCommon

Public Class frmCustomerCreditReferencesList

    ''' <summary>
    ''' Stays 0 unless CustomerID is set, and 0 is passed to the service unchanged.
    ''' </summary>
    Dim intCustomerID As Int32 = 0

    Public Property CustomerID() As Int32
        Get
            Return intCustomerID
        End Get
        Set(ByVal value As Int32)
            intCustomerID = value
        End Set
    End Property

    Private Sub frmCustomerCreditReferencesList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            GridStyling(Me.dgvCustomerCreditReferencesList)
            Dim dsCustomerReferences As DataSet = Common.Common.oWS.CustomerCreditReferencesList(Me.intCustomerID, cSession.DealerCode)
            ' A null DataSet leaves the grid unbound without any message.
            If Not dsCustomerReferences Is Nothing Then
                Me.dgvCustomerCreditReferencesList.DataSource = dsCustomerReferences.Tables(0)
            End If
        Catch ex As Exception
            ' Styling or fetch errors are shown here, and the form still opens.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
