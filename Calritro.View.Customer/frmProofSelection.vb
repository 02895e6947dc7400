Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.View.Common.mCommon

''' <summary>
''' Lists the customer's proofs for the user to tick the ones a credit check sends. OK returns the
''' ticked rows of tblProof with their tblProofFieldValue rows in dsReturn, or Nothing when none is
''' ticked; Cancel returns the selection that was passed in.
''' </summary>
Public Class frmProofSelection
    Inherits Calritro.View.Common.frmBase

    Private iCustomerID As Integer
    Private dsProof As DataSet
    ''' <summary>
    ''' This field is both input and output. It holds the selection passed in, and after OK it holds
    ''' the new selection for the caller to read once the form closes.
    ''' </summary>
    Public dsReturn As DataSet

    Public Sub New(ByVal CustomerID As Integer, ByVal dsSelected As DataSet)
        InitializeComponent()
        iCustomerID = CustomerID
        dsReturn = dsSelected
    End Sub

    Private Sub frmProofSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dsProof = oWS.ProofList(0, iCustomerID, 0, 1, cSession.DealerCode)
            Dim dtProof As DataTable = dsProof.Tables("tblProof")
            ' The Select column is added only on the client to hold the tick state. It is removed
            ' again before the selection is returned.
            dtProof.Columns.Add("Select", GetType(System.Boolean))
            For Each dr As DataRow In dtProof.Rows
                ' A proof starts ticked only when its ProofID is found in the passed selection's
                ' tblProof table. For example, the filter "ProofID = 12" ticks proof 12. A Nothing
                ' selection or one without tblProof leaves every box clear.
                dr("Select") = Not dsReturn Is Nothing AndAlso dsReturn.Tables.Contains("tblProof") AndAlso dsReturn.Tables("tblProof").Select("ProofID = " & dr("ProofID")).Length > 0
            Next
            GridStyling(dgvProofs)
            dgvProofs.AutoGenerateColumns = False
            With dgvProofs.Columns
                .Clear()
                .Add(AddDataGridViewColumn("", "Select", 30, DataGridViewContentAlignment.MiddleCenter, False, GridColumnType.CheckBox))
                .Add(AddDataGridViewColumn(TranslateText("Proof", ""), "Description", 250, DataGridViewContentAlignment.MiddleLeft, True))
            End With
            dgvProofs.DataSource = dtProof
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Ending the edit commits a checkbox the user is still editing. Without it, the last
            ' tick may not reach the table before Select reads it.
            dgvProofs.EndEdit()
            Dim drSelected() As DataRow = dsProof.Tables("tblProof").Select("Select = True")
            If drSelected.Length = 0 Then
                ' With no proof ticked the caller gets Nothing, not an empty DataSet.
                dsReturn = Nothing
            Else
                dsReturn = New DataSet
                ' Merging the ticked rows creates a tblProof table holding copies of just those
                ' rows. For example, ticking two of five proofs gives two rows.
                dsReturn.Merge(drSelected)
                dsReturn.Tables("tblProof").Columns.Remove("Select")
                For Each dr As DataRow In drSelected
                    ' One service call is made per ticked proof. All the field values are merged
                    ' into a single tblProofFieldValue table.
                    dsReturn.Merge(oWS.ListProofFieldValueForProof(dr("ProofID"), cSession.DealerCode).Tables("tblProofFieldValue"))
                Next
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel leaves dsReturn as it was passed in.
        Me.Close()
    End Sub
End Class
