Imports Calritro.View.Common

Namespace Global.Calritro.View.UtilityView

    ''' <summary>
    ''' The template screen as ImportExportTemplatePresenter drives it: the template list, the
    ''' selected template, the file names the user picks and the messages shown.
    ''' </summary>
    Public Interface IImportExportTemplatesView
        Property ImportExportTemplatesList() As List(Of wsUtilityAPI.ImportExportTemplates)
        Property SelectedImportExportTemplate() As wsUtilityAPI.ImportExportTemplates
        WriteOnly Property ShowMessage() As String
        WriteOnly Property ErrorMessage() As String
        WriteOnly Property ValidationMessage() As String
        Property UploadedFileName() As String
        Property DownloadFileName() As String
        Sub LoadForm(Optional ByVal showDialog As Boolean = False, Optional ByVal iFormStartPosition As Integer = 1)
        Function Confirm(ByVal strConfirmationMsg As String) As Boolean
    End Interface

End Namespace
