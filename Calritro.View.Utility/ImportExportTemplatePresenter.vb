Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.View.UtilityView

Namespace Global.Calritro.View.Presenter.Utility

    ''' <summary>
    ''' Lists the import/export Excel templates of the utility service and moves a template file
    ''' between the service and the user's disk. An uploaded file is kept on its template until
    ''' OnSave sends the changed templates.
    ''' </summary>
    Public Class ImportExportTemplatePresenter

        Private ReadOnly oView As IImportExportTemplatesView

        Public Sub New(ByVal view As IImportExportTemplatesView)
            oView = view
            ' The utility service URL must be set here, before any oWsUtilityAPI call the handlers
            ' below make.
            SetAPIServiceURL(APIServices.UTILITY)
        End Sub

        Public Sub OnLoadForm()
            ' On an error the view's current list is left unchanged.
            Dim oResult As wsUtilityAPI.BusinessObjectOutOfImportExportTemplates = oWsUtilityAPI.ImportExportTemplatesList(Auth_wsUtilityAPI)
            If oResult.IsError Then
                oView.ErrorMessage = oResult.ErrorMessage
                Return
            End If
            ' A Nothing list from the service becomes an empty list, so the view never receives
            ' Nothing.
            oView.ImportExportTemplatesList = New List(Of wsUtilityAPI.ImportExportTemplates)(If(oResult.BusinessObjectList, New wsUtilityAPI.ImportExportTemplates() {}))
        End Sub

        Public Sub OnUpload()
            ' OnSave finds this change only if the view returns an object that is itself an item
            ' of ImportExportTemplatesList.
            Dim oTemplate As wsUtilityAPI.ImportExportTemplates = oView.SelectedImportExportTemplate
            Dim strFileName As String = oView.UploadedFileName
            ' An empty file name, such as when the user picks no file, changes nothing.
            If String.IsNullOrEmpty(strFileName) Then Return
            ' The whole file is read into memory and replaces any bytes attached earlier.
            oTemplate.Template = IO.File.ReadAllBytes(strFileName)
            oTemplate.ObjectState = wsUtilityAPI.ObjectState.Update
            oView.ShowMessage = "The file is attached to " & oTemplate.TemplateName & ". Save to upload it."
        End Sub

        Public Sub OnSave()
            ' Only templates marked Update are sent. For example, if five are listed and two have
            ' files attached, the array holds two.
            Dim lstChanged As List(Of wsUtilityAPI.ImportExportTemplates) = oView.ImportExportTemplatesList.FindAll(Function(t) t.ObjectState = wsUtilityAPI.ObjectState.Update)
            If lstChanged.Count = 0 Then
                oView.ValidationMessage = "Upload a template file to save."
                Return
            End If
            Dim oResult As wsUtilityAPI.BusinessObjectOutOfImportExportTemplates = oWsUtilityAPI.ImportExportTemplatesSaveList(lstChanged.ToArray(), Auth_wsUtilityAPI)
            If oResult.IsError Then
                oView.ErrorMessage = oResult.ErrorMessage
                Return
            End If
            oView.ShowMessage = "Templates saved successfully."
            ' Reloading replaces the list with the service's copy. That clears the Update marks,
            ' so the same files are not sent again on the next save.
            OnLoadForm()
        End Sub

        Public Sub OnDownload()
            ' The file bytes come from this call, not from the listed object.
            Dim oResult As wsUtilityAPI.BusinessObjectOutOfImportExportTemplates = oWsUtilityAPI.ImportExportTemplatesSelect(oView.SelectedImportExportTemplate, Auth_wsUtilityAPI)
            If oResult.IsError Then
                oView.ErrorMessage = oResult.ErrorMessage
                Return
            End If
            ' No result, an empty result, or a template without bytes all produce the same
            ' message.
            If oResult.BusinessObjectList Is Nothing OrElse oResult.BusinessObjectList.Length = 0 OrElse oResult.BusinessObjectList(0).Template Is Nothing Then
                oView.ValidationMessage = "No file has been uploaded for this template."
                Return
            End If
            Dim strFileName As String = oView.DownloadFileName
            ' The file name is used only after a file is known to exist. An empty name ends the
            ' download silently.
            If String.IsNullOrEmpty(strFileName) Then Return
            ' WriteAllBytes overwrites any existing file at that path.
            IO.File.WriteAllBytes(strFileName, oResult.BusinessObjectList(0).Template)
            oView.ShowMessage = "Template downloaded successfully."
        End Sub

    End Class

End Namespace
