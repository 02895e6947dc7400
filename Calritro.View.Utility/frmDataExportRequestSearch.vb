Imports Calritro.View.Common

''' <summary>
''' Lists the export commands and opens frmDataExportRequest to add a command or edit the selected
''' one. The editor calls RereshData after a save.
''' </summary>
Public Class frmDataExportRequestSearch

    ''' <summary>
    ''' The business service URL is pointed at the utility service before the first list call.
    ''' </summary>
    Private Sub frmDataExportRequestSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common.SetBusinessServiceURL(wsList.UtilityService)
        RereshData()
    End Sub

    ''' <summary>
    ''' This lists the commands for the logged-in employee. An error result or Nothing leaves the
    ''' grid showing its previous rows.
    ''' </summary>
    Public Sub RereshData()
        Try
            Dim objCommandColl As wsUtility.BusinessObjectOutOfExportDataCommand = Common.oWsUtiltiy.ExportDataCommandList(cSession.LogedInEmployeeID, Common.ObjUtilityAuthentication)
            If objCommandColl IsNot Nothing AndAlso objCommandColl.IsError = False Then
                ' Turning off column generation keeps only the columns defined on the grid.
                dgvCommands.AutoGenerateColumns = False
                dgvCommands.DataSource = objCommandColl.BusinessObjectList
            End If
        Catch ex As Exception
            MessageBox.Show("Error occured while retrieving data", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A Nothing command opens the editor for a new command. ShowDialog blocks until the editor
    ''' closes, and a form shown modally is not disposed by closing, so it is disposed here.
    ''' </summary>
    Private Sub OpenRequest(ByVal objCommand As wsUtility.ExportDataCommand)
        Dim frm As New frmDataExportRequest
        frm.CalritroOwner = Me
        frm.SelectedItem = objCommand
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        OpenRequest(Nothing)
    End Sub

    ''' <summary>
    ''' CellDoubleClick also fires on header cells, so the command that opens is always the
    ''' CurrentRow, whichever cell was clicked.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, dgvCommands.CellDoubleClick
        If dgvCommands.CurrentRow Is Nothing Then
            MessageBox.Show("Please select a command.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' DataBoundItem is the ExportDataCommand from the bound BusinessObjectList, so the editor
        ' gets the service object itself.
        OpenRequest(dgvCommands.CurrentRow.DataBoundItem)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
