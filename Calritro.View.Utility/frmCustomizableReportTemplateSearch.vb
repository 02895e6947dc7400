' Lets the user search the current dealer's customizable report templates through the web service
' and list them in a read-only grid. From the grid the user can edit, copy or delete the selected
' template, and a menu opens the template editor to create a new one. Every search path calls
' Search, then CreateGridColumnStyle, then BindSearchResult in that order. The grid columns are
' therefore cleared and rebuilt before each rebind. After an editor dialog closes, or after a
' delete succeeds, btnSearch_Click runs again with the current search text so the grid shows the
' change.
Imports Calritro.View.Common
Imports Calritro.View.Common.mCommon
Imports Calritro.View.Common.Common
Imports Calritro.View.Presenter

Public Class frmCustomizableReportTemplateSearch

    Dim dtGroup As DataTable
    ''' <summary>
    ''' Holds the default view of the first table from the latest search result, which is the grid's
    ''' data source.
    ''' </summary>
    Dim dvSearchData As DataView


#Region " Methods "


#Region " Search "

    ''' <summary>
    ''' Returns Nothing on any failure. SOAP faults and other errors are shown before returning.
    ''' </summary>
    Private Function Search() As DataSet
        ' The search text is sent unchanged. The other three filters are passed as Nothing, and
        ' the session's dealer code limits the results.
        Dim strSearchString As String = txtSearchString.Text

        Try

            Dim oDs As DataSet = oWS.CustomizableReportList(strSearchString, Nothing, Nothing, Nothing, cSession.DealerCode)
            Return oDs

        Catch oSoapException As Web.Services.Protocols.SoapException
            MessageBox.Show(oSoapException.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' When Nothing comes back, BindSearchResult fails on dsGrp.Tables and reports the error
        ' itself, so the grid keeps its previous data source.
        Return Nothing
    End Function
#End Region

#Region " Grid styling "
    ''' <summary>
    ''' Applies the shared grid styling, then sets the grid's own behaviour and columns. Each search
    ''' calls it again, so it must stay safe to run more than once.
    ''' </summary>
    Private Sub CreateGridColumnStyle()
        Try
            GridStyling(dgvResults)
            dgvResults.AllowUserToAddRows = False
            dgvResults.AllowUserToDeleteRows = False
            ' With auto-generation off, only the seven columns added below appear, even if the
            ' result table has more fields.
            dgvResults.AutoGenerateColumns = False
            ' Several rows can be selected, but edit, copy and delete act only on SelectedRows(0).
            dgvResults.MultiSelect = True
            dgvResults.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvResults.AllowUserToResizeColumns = True
            dgvResults.RowHeadersWidth = 22
            dgvResults.DefaultCellStyle.WrapMode = Windows.Forms.DataGridViewTriState.True

            With dgvResults.Columns
                ' Clearing first keeps repeated calls from adding the same columns again.
                .Clear()
                ' Only Name and Description get the sort mode argument. The ID and document
                ' columns also differ from them in the fifth argument.
                .Add(AddDataGridViewColumn("Name", "Name", 170, DataGridViewContentAlignment.MiddleLeft, False, True, , , , , , DataGridViewColumnSortMode.Automatic))
                .Add(AddDataGridViewColumn("Description", "Description", 230, DataGridViewContentAlignment.MiddleLeft, False, True, , , , , , DataGridViewColumnSortMode.Automatic))
                .Add(AddDataGridViewColumn("CustomizableReportTemplateID", "CustomizableReportTemplateID", 75, DataGridViewContentAlignment.MiddleCenter, True, True))
                .Add(AddDataGridViewColumn("CustomizableReportTypeID", "CustomizableReportTypeID", 75, DataGridViewContentAlignment.MiddleLeft, True, True))
                .Add(AddDataGridViewColumn("Document Type", "DocType", 200, DataGridViewContentAlignment.MiddleLeft, True, True))
                .Add(AddDataGridViewColumn("CustomizableReportDocument", "CustomizableReportDocument", 200, DataGridViewContentAlignment.MiddleLeft, True, True))
                .Add(AddDataGridViewColumn("CustomizableReportDocTypeID", "CustomizableReportDocTypeID", 200, DataGridViewContentAlignment.MiddleLeft, True, True))
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Grid data binding"
    Private Sub BindSearchResult(ByVal dsGrp As DataSet)
        Try
            ' Only Tables(0) is shown. If dsGrp is Nothing, this line throws before dvSearchData
            ' changes.
            dvSearchData = dsGrp.Tables(0).DefaultView
            With dvSearchData
                ' The view refuses deletes, edits and new rows, so the grid cannot change the
                ' search data.
                .AllowDelete = False
                .AllowEdit = False
                .AllowNew = False
            End With
            dgvResults.DataSource = dvSearchData
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region " Buttons Event "

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim dsGroup As DataSet
            dsGroup = Search()
            ' The columns are rebuilt before binding, so the new data source binds against a fresh
            ' column set.
            CreateGridColumnStyle()
            BindSearchResult(dsGroup)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            ' The editor gets only the first selected grid row as drIN. On an empty grid nothing
            ' opens, but the search below still runs again.
            If (dgvResults.Rows.Count > 0) Then
                Dim frm As frmReportTemplate = New frmReportTemplate
                frm.IsDoubleBufferEnabled = False
                frm.drIN = dgvResults.SelectedRows.Item(0)
                frm.StartPosition = FormStartPosition.CenterParent
                frm.ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here after the dialog returns.
                frm.Dispose()
            End If
            'refresh the form
            btnSearch_Click(Nothing, Nothing)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmMailMergeSearch_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Works like btnSelect_Click but sets NewCopy on the editor and leaves its double buffering
    ''' unchanged. The outer Try only wraps the inner one.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Try
            Try
                If (dgvResults.Rows.Count > 0) Then
                    Dim frm As frmReportTemplate = New frmReportTemplate
                    frm.drIN = dgvResults.SelectedRows.Item(0)
                    frm.NewCopy = True
                    frm.StartPosition = FormStartPosition.CenterParent
                    frm.ShowDialog()
                    frm.Dispose()
                End If
                'refresh the form
                btnSearch_Click(Nothing, Nothing)

            Catch ex As Exception

                MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

    Private Sub frmMailMergeSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the columns at load time so the grid shows its headers before the first search.
        CreateGridColumnStyle()
    End Sub

    Private Sub txtSearchString_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchString.KeyUp
        Dim ds As DataSet
        Try
            ' Only Enter starts a search. The Finally block resets the cursor after every key,
            ' even when no search ran.
            If e.KeyCode = Keys.Enter Then
                Cursor = Cursors.WaitCursor
                ds = Search()
                CreateGridColumnStyle()
                BindSearchResult(ds)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles both menu items. The sender's Name picks the document type, and any sender other
    ''' than tsmiMSWord gets OpenOffice. No drIN is set, so the editor opens without a selected row.
    ''' </summary>
    Private Sub tsmiMSWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiMSWord.Click, tsmiOpenOffice.Click
        Dim frm As New frmReportTemplate
        ' Name is read through late binding on an Object parameter, so this compiles only without
        ' Option Strict.
        If sender.Name.ToString = "tsmiMSWord" Then
            frm.DocumenyType = frmReportTemplate.DocType.MSWord
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ShowDialog()
        Else
            frm.DocumenyType = frmReportTemplate.DocType.OpenOffice
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ShowDialog()
        End If
        frm.Dispose()
        'refresh the form
        btnSearch_Click(Nothing, Nothing)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If dgvResults.Rows.Count > 0 Then
            If MsgBox("Are you sure you want to delete this document format?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "calritro connect") = MsgBoxResult.Yes Then
                Try
                    Dim iCustomizableReportTemplateID As Integer
                    Dim iCustomizableReportTypeID As Integer

                    ' Both IDs come from the first selected row by column name, turned to text and
                    ' then to Integer. A blank or non-numeric cell throws and is shown by the
                    ' Catch below.
                    iCustomizableReportTemplateID = CInt(dgvResults.SelectedRows.Item(0).Cells("CustomizableReportTemplateID").Value.ToString)
                    iCustomizableReportTypeID = CInt(dgvResults.SelectedRows.Item(0).Cells("CustomizableReportTypeID").Value.ToString)
                    ' A return of -1 means the template was refused because it is in use. Types 1
                    ' and 4 are reported as document templates and type 2 as a box label template.
                    ' Any other type gets no message either way.
                    If oWS.DeleteCustomizableReportTemplate(iCustomizableReportTemplateID, iCustomizableReportTypeID, cSession.DealerCode) = -1 Then
                        If (iCustomizableReportTypeID = 1 Or iCustomizableReportTypeID = 4) Then
                            MsgBox("Cannot delete as document is in use. Define a different document format and try again", MsgBoxStyle.Information, "calritro connect")
                        ElseIf (iCustomizableReportTypeID = 2) Then
                            MsgBox("Cannot delete this box label type template because it is already used", MsgBoxStyle.Information, "calritro connect")
                        End If
                    Else
                        If (iCustomizableReportTypeID = 1 Or iCustomizableReportTypeID = 4) Then
                            MsgBox("Document type template successfully deleted", MsgBoxStyle.Information, "calritro connect")
                        ElseIf (iCustomizableReportTypeID = 2) Then
                            MsgBox("Box label type template successfully deleted", MsgBoxStyle.Information, "calritro connect")
                        End If
                        ' The grid refreshes only after a successful delete, so a refused delete
                        ' leaves the list unchanged.
                        btnSearch_Click(Nothing, Nothing)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
                End Try
            End If
        End If
    End Sub

#End Region

End Class
