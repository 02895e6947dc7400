' Shows a grid of import/export templates and hands user actions to a presenter that is created on
' first use with this form as its view. On Load the four grid columns are built before the
' presenter's OnLoadForm runs, so any list bound through ImportExportTemplatesList fills those
' fixed columns. A click on a row's Upload or Download button cell calls the presenter's OnUpload
' or OnDownload. Reading UploadedFileName or DownloadFileName opens a file dialog. Messages and
' confirmations appear as modal message boxes.
Imports Calritro.View.UtilityView
Imports Calritro.View.Common.mCommon
Imports Calritro.View.Presenter
Imports Calritro.View.Common
Public Class frmImportExportTemplates
    Inherits frmBase
    Implements IImportExportTemplatesView


#Region " Varaibles "

    ''' <summary>
    ''' Cached presenter; stays Nothing until the Presenter property is first read.
    ''' </summary>
    Dim lpresenter As Presenter.Utility.ImportExportTemplatePresenter = Nothing
    ''' <summary>
    ''' Last chosen paths. The setters write them directly, and the getters overwrite them only when
    ''' the dialog returns OK.
    ''' </summary>
    Dim strUploadedFileName As String = ""
    Dim strDownLoadFileName As String = ""

#End Region

#Region " Properties "

    Private Property Presenter() As Presenter.Utility.ImportExportTemplatePresenter
        Get
            ' Created lazily and given Me, so the presenter can call back into this form through
            ' IImportExportTemplatesView.
            If lpresenter Is Nothing Then
                lpresenter = New Presenter.Utility.ImportExportTemplatePresenter(Me)
            End If
            Return lpresenter
        End Get
        Set(ByVal value As Presenter.Utility.ImportExportTemplatePresenter)
            lpresenter = value
        End Set
    End Property

#End Region

#Region " IImportExportTemplates Members "

    Public Property ImportExportTemplatesList() As List(Of wsUtilityAPI.ImportExportTemplates) Implements IImportExportTemplatesView.ImportExportTemplatesList
        Get
            ' Returns whatever object is currently bound to the grid.
            Return dgvTemplates.DataSource
        End Get
        Set(ByVal value As List(Of wsUtilityAPI.ImportExportTemplates))
            dgvTemplates.DataSource = value
        End Set
    End Property


    Public Property SelectedImportExportTemplate() As Common.wsUtilityAPI.ImportExportTemplates Implements IImportExportTemplatesView.SelectedImportExportTemplate
        Get
            ' Uses the first selected row. MultiSelect is off, so at most one row is selected;
            ' with no selection, SelectedRows(0) throws.
            Return DirectCast(dgvTemplates.SelectedRows(0).DataBoundItem, Common.wsUtilityAPI.ImportExportTemplates)
        End Get
        Set(ByVal value As Common.wsUtilityAPI.ImportExportTemplates)
            dgvTemplates.ClearSelection()
            Dim iRowIndex As Integer = 0
            For Each oRow As DataGridViewRow In dgvTemplates.Rows
                ' Matches on column 0, the hidden ObjectID column: its text is parsed as a Double
                ' and compared with value.ObjectID. For example, a cell holding "42" matches
                ' ObjectID 42. Only the first match is selected, and if nothing matches the grid
                ' is left with no selection.
                If CDbl(oRow.Cells(0).Value.ToString()) = value.ObjectID Then
                    dgvTemplates.Rows(iRowIndex).Selected = True
                    Exit For
                End If
                ' A manual counter gives the row position, because For Each supplies no index.
                iRowIndex = iRowIndex + 1
            Next
        End Set
    End Property

    Public WriteOnly Property ShowMessage() As String Implements IImportExportTemplatesView.ShowMessage
        Set(ByVal value As String)
            MessageBox.Show(value, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Set
    End Property

    Public WriteOnly Property ErrorMessage() As String Implements IImportExportTemplatesView.ErrorMessage
        Set(ByVal value As String)
            MessageBox.Show(value, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Set
    End Property

    Public WriteOnly Property ValidationMessage() As String Implements IImportExportTemplatesView.ValidationMessage
        Set(ByVal value As String)
            MessageBox.Show(value, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Set
    End Property

    Public Property UploadedFileName() As String Implements UtilityView.IImportExportTemplatesView.UploadedFileName
        Get
            ' Every read opens a new dialog. On cancel the getter reaches End Get without a
            ' Return, so it yields Nothing and the stored field keeps its earlier value.
            Dim fd As New OpenFileDialog
            fd.Title = "Select an excel file"
            fd.Filter = "Excel 97-2003 WorkBook|*.xls|Excel WorkBook|*.xlsx"
            fd.FilterIndex = 0
            fd.Multiselect = False
            If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.strUploadedFileName = fd.FileName
                fd.RestoreDirectory = True
                fd.Reset()
                fd.Dispose()
                Return Me.strUploadedFileName
            Else
            End If
        End Get
        Set(ByVal value As String)
            Me.strUploadedFileName = value
        End Set
    End Property

    Public Property DownloadFileName() As String Implements UtilityView.IImportExportTemplatesView.DownloadFileName
        Get
            ' Same pattern as UploadedFileName: every read prompts, and a cancel yields Nothing.
            Dim fd As New SaveFileDialog
            fd.Title = "Save excel file"
            fd.Filter = "Excel Files (*.xlsx)|*.xlsx|Excel 97-2003 Files (*.xls)|*.xls"
            fd.FilterIndex = 0
            If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.strDownLoadFileName = fd.FileName
                fd.RestoreDirectory = True
                fd.Reset()
                fd.Dispose()
                Return Me.strDownLoadFileName
            Else
            End If
        End Get
        Set(ByVal value As String)
            Me.strDownLoadFileName = value
        End Set
    End Property


#End Region

#Region " Subs "

    Private Sub CreateGridColumns()

        Try

            ' Clearing first stops a repeat call from adding duplicate columns. With
            ' AutoGenerateColumns off, only the four columns below appear.
            dgvTemplates.Columns.Clear()
            dgvTemplates.AllowUserToAddRows = False
            dgvTemplates.AutoGenerateColumns = False
            dgvTemplates.EnableHeadersVisualStyles = False
            dgvTemplates.RowHeadersVisible = False
            dgvTemplates.MultiSelect = False
            dgvTemplates.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvTemplates.DefaultCellStyle.WrapMode = DataGridViewTriState.True

            With dgvTemplates.Columns
                ' Zero-width column that holds ObjectID; the SelectedImportExportTemplate setter
                ' reads it as cell 0.
                .Add(AddDataGridViewColumn("ObjectID", "ObjectID", 0, DataGridViewContentAlignment.NotSet, True, GridColumnType.ColumnTypeText, "", Nothing, New DataView))
                .Add(AddDataGridViewColumn("Name", "TemplateName", 250, DataGridViewContentAlignment.MiddleLeft, True, GridColumnType.ColumnTypeText, "", Nothing, New DataView, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True))
                ' Upload and Download land at indexes 2 and 3, the indexes CellClick tests.
                ' Reordering these Add calls would send clicks to the wrong action.
                .Add(AddDataGridViewColumn("Upload", "Upload", 75, DataGridViewContentAlignment.MiddleCenter, True, GridColumnType.ColumnTypebutton, "", Nothing, New DataView, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, True))
                .Add(AddDataGridViewColumn("Download", "Download", 75, DataGridViewContentAlignment.MiddleCenter, True, GridColumnType.ColumnTypebutton, "", Nothing, New DataView, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, True))
            End With

            GridStyling(dgvTemplates)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub LoadForm(Optional ByVal showDialog As Boolean = False, Optional ByVal iFormStartPosition As Integer = 1) Implements IImportExportTemplatesView.LoadForm

        ' The integer is converted to FormStartPosition and must be set before the form is shown.
        ' The default 1 is CenterScreen.
        Me.StartPosition = iFormStartPosition
        If showDialog Then

            ' Modal: this call blocks until the form closes.
            Me.ShowDialog()
        Else
            Me.Show()
        End If

    End Sub

    Public Function Confirm(ByVal strConfirmationMsg As String) As Boolean Implements IImportExportTemplatesView.Confirm

        Try
            ' True only for Yes; No gives False.
            Return MessageBox.Show(strConfirmationMsg, "calritro connect", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region " Events "

    Private Sub frmImportExportTemplates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' Columns must exist before the presenter loads data into the grid.
            CreateGridColumns()
            Me.Presenter.OnLoadForm()
        Catch ex As Exception
            ' Load errors are shown to the user instead of being propagated.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            ' Saving is handled entirely by the presenter.
            Me.Presenter.OnSave()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try

    End Sub

    Private Sub dgvTemplates_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTemplates.CellClick

        Try
            ' Header clicks have RowIndex -1 and are ignored.
            If e.RowIndex >= 0 Then
                If e.ColumnIndex = 2 Then
                    Me.Presenter.OnUpload()
                ElseIf e.ColumnIndex = 3 Then
                    Me.Presenter.OnDownload()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try

    End Sub


#End Region

End Class
