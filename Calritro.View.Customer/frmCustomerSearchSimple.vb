Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.View.Common.mCommon

''' <summary>
''' Finds individual (CustomerType 1) or corporate (2) customers by name and post code and hands
''' the chosen one to the owner, as frmDealerSearch does for dealers.
''' </summary>
Public Class frmCustomerSearchSimple
    Inherits Calritro.View.Common.frmBase

    ''' <summary>
    ''' Set through CustomerType before the form loads. A value of 2 selects the corporate title;
    ''' any other value, including the default 0, selects the individual title. The value is also
    ''' passed to the search and handed back to frmAddressImport.
    ''' </summary>
    Private iCustomerType As Integer
    ''' <summary>
    ''' Holds the result of the latest search. Each click of Search replaces it, and the grid shows
    ''' its tblCustomerSearch table.
    ''' </summary>
    Private mdsSearchData As DataSet

    Public Property CustomerType() As Integer
        Get
            Return iCustomerType
        End Get
        Set(ByVal Value As Integer)
            iCustomerType = Value
        End Set
    End Property

    Private Sub frmCustomerSearchSimple_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = TranslateText(IIf(iCustomerType = 2, "corporate customer search", "individual customer search"), "")
            GridStyling(dgvDetails)
            ' With auto-generation off, only the three columns below are shown. The bound rows
            ' still carry their other columns, such as CustomerID, which btnSelect_Click reads.
            dgvDetails.AutoGenerateColumns = False
            With dgvDetails.Columns
                .Clear()
                .Add(AddDataGridViewColumn(TranslateText("Reference", ""), "CustomerReference", 90, DataGridViewContentAlignment.MiddleLeft, True))
                .Add(AddDataGridViewColumn(TranslateText("Name", ""), "Name", 220, DataGridViewContentAlignment.MiddleLeft, True))
                .Add(AddDataGridViewColumn(TranslateText("Post Code", ""), "PostCode", 90, DataGridViewContentAlignment.MiddleLeft, True))
            End With
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Me.Cursor = cSession.BusyMousePointer
            ' Only the name, post code, customer type, logged-in employee and dealer narrow the
            ' search. Every other argument is passed as empty, zero, False or a fixed date.
            mdsSearchData = oWS.CustomerSearchForDisplay("", "", txtName.Text.Trim, "", "", CDate("01/01/1800"), "", True, txtPostCode.Text.Trim, "", "", 0, "", "", iCustomerType, cSession.LogedInEmployeeID, cSession.DealerCode, "", False, 0, 0, False)
            ' If the result has no tblCustomerSearch table, the data source is set to Nothing and
            ' the grid is emptied.
            dgvDetails.DataSource = mdsSearchData.Tables("tblCustomerSearch")
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block restores the normal pointer whether the search succeeds or throws.
            Me.Cursor = cSession.NormalMousePointer
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' CurrentRow is Nothing when no search has run or the result is empty.
            If dgvDetails.CurrentRow Is Nothing Then
                MsgBox("Please select customer", MsgBoxStyle.OkOnly, "calritro connect")
                Exit Sub
            End If
            ' The grid is bound to a DataTable, so each bound item is a DataRowView. This gives
            ' access to CustomerID even though it is not a visible column.
            Dim drv As DataRowView = dgvDetails.CurrentRow.DataBoundItem
            ' Only a frmAddressImport owner receives the chosen customer. For any other owner the
            ' form closes and nothing is passed back.
            If TypeOf (Me.CalritroOwner) Is frmAddressImport Then
                CType(Me.CalritroOwner, frmAddressImport).CustomerID = drv("CustomerID")
                CType(Me.CalritroOwner, frmAddressImport).CustomerName = drv("Name")
                CType(Me.CalritroOwner, frmAddressImport).CustomerType = iCustomerType
            End If
            Me.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the form without touching the owner.
        Me.Close()
    End Sub
End Class
