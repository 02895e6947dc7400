Imports Calritro.View.Common
Imports Calritro.View.Common.Common

''' <summary>
''' Edits one customizable report template: its name, description and Word or OpenOffice
''' document. With drIN it edits that template, with NewCopy as well it saves a copy of it, and
''' without drIN it makes a new document template of DocumenyType.
''' </summary>
Public Class frmReportTemplate

    ''' <summary>
    ''' The values are the CustomizableReportDocTypeID of a template.
    ''' </summary>
    Public Enum DocType
        ''' <summary>
        ''' ShowDocument prints these member names in the document label, so renaming a member
        ''' changes the text the user sees.
        ''' </summary>
        MSWord = 1
        OpenOffice = 2
    End Enum

    ''' <summary>
    ''' The caller sets these public fields before showing the form, because Load reads them only
    ''' once. drIN must have a CustomizableReportTemplateID cell.
    ''' </summary>
    Public drIN As DataGridViewRow
    Public NewCopy As Boolean = False
    ''' <summary>
    ''' After Load, this holds the template row's own document type, which picks both the file
    ''' filter and the label text.
    ''' </summary>
    Public DocumenyType As DocType = DocType.MSWord

    Private Const strTemplateTable As String = "tblCustomizableReportTemplate"
    ''' <summary>
    ''' For an edit, these are the DataSet and row returned by the service. For a new template or a
    ''' copy, they are a local one-table DataSet and its single row.
    ''' </summary>
    Private dsTemplate As DataSet
    Private drTemplate As DataRow

    Private Sub frmReportTemplate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A copy also gets the local table, so it is saved as a new row with ID 0 and the
            ' source row is left unchanged.
            If drIN Is Nothing OrElse NewCopy Then
                dsTemplate = New DataSet
                With dsTemplate.Tables.Add(strTemplateTable).Columns
                    .Add("CustomizableReportTemplateID", GetType(Integer))
                    .Add("CustomizableReportTypeID", GetType(Integer))
                    .Add("CustomizableReportDocTypeID", GetType(Integer))
                    .Add("Name", GetType(String))
                    .Add("Description", GetType(String))
                    .Add("CustomizableReportDocument", GetType(Byte()))
                End With
                drTemplate = dsTemplate.Tables(strTemplateTable).NewRow
                drTemplate("CustomizableReportTemplateID") = 0
                ' A new template from the New menu is a document template (type 1).
                drTemplate("CustomizableReportTypeID") = 1
                drTemplate("CustomizableReportDocTypeID") = DocumenyType
            End If
            If drIN IsNot Nothing Then
                ' Only the first row of the first table is used. An empty result throws and is
                ' shown as an error.
                Dim dsSource As DataSet = oWS.CustomizableReportTemplateByCustomizableReportTemplateIDList(CInt(drIN.Cells("CustomizableReportTemplateID").Value), cSession.DealerCode)
                Dim drSource As DataRow = dsSource.Tables(0).Rows(0)
                If NewCopy Then
                    ' CustomizableReportTemplateID is not copied, so the copy keeps the 0 set
                    ' above.
                    For Each strColumn As String In New String() {"CustomizableReportTypeID", "CustomizableReportDocTypeID", "Description", "CustomizableReportDocument"}
                        drTemplate(strColumn) = drSource(strColumn)
                    Next
                    ' For example, a source named "Invoice" gives "Copy of Invoice".
                    drTemplate("Name") = "Copy of " & drSource("Name").ToString
                Else
                    dsTemplate = dsSource
                    drTemplate = drSource
                End If
            End If
            ' A row made with NewRow stays Detached until it is added, and adding it marks it
            ' Added, so GetChanges includes it. The row from the service is already attached, so
            ' it skips this step.
            If drTemplate.RowState = DataRowState.Detached Then dsTemplate.Tables(strTemplateTable).Rows.Add(drTemplate)
            DocumenyType = CType(drTemplate("CustomizableReportDocTypeID"), DocType)
            txtName.Text = drTemplate("Name").ToString
            txtDescription.Text = drTemplate("Description").ToString
            ShowDocument()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowDocument()
        ' For example, a 20480-byte Word file shows as "MSWord document, 20480 bytes".
        If IsDBNull(drTemplate("CustomizableReportDocument")) Then
            lblDocument.Text = "No document"
        Else
            lblDocument.Text = DocumenyType.ToString & " document, " & CType(drTemplate("CustomizableReportDocument"), Byte()).Length & " bytes"
        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim dlgOpenFile As New OpenFileDialog
        ' A Word template offers only .docx files and an OpenOffice template offers only .odt
        ' files. The whole file is stored in the row as bytes.
        dlgOpenFile.Filter = IIf(DocumenyType = DocType.MSWord, "Word document (*.docx)|*.docx", "OpenDocument text (*.odt)|*.odt")
        If dlgOpenFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            drTemplate("CustomizableReportDocument") = IO.File.ReadAllBytes(dlgOpenFile.FileName)
            ShowDocument()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The name is checked first, so an empty name is reported even when no document is
            ' selected.
            If txtName.Text.Trim = "" Then
                MessageBox.Show("Enter a template name.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If IsDBNull(drTemplate("CustomizableReportDocument")) Then
                MessageBox.Show("Select a template document.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            drTemplate("Name") = txtName.Text.Trim
            drTemplate("Description") = txtDescription.Text.Trim
            ' GetChanges returns only rows that were added or modified. When it returns Nothing,
            ' no save call is made and no message appears, but the form still closes.
            Dim dsChanges As DataSet = dsTemplate.GetChanges
            If dsChanges IsNot Nothing Then
                oWS.CustomizableReportTemplateSave(dsChanges, cSession.DealerCode)
                MessageBox.Show("Template saved successfully.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
