Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.View.UtilityView

Namespace Global.Calritro.View.Presenter.Utility

    ''' <summary>
    ''' Loads the quick link types, the parameters and links of the selected type, and saves the
    ''' links the user edited, through the utility service.
    ''' </summary>
    Public Class QuickLinkSetupPresenter

        ''' <summary>
        ''' The reference data type that lists the quick link types.
        ''' </summary>
        Private Const QuickLinkTypeReferenceType As Integer = 34

        Private ReadOnly oView As IQuickLinkSetupView

        Public Sub New(ByVal view As IQuickLinkSetupView)
            oView = view
            SetAPIServiceURL(APIServices.UTILITY)
        End Sub

        ''' <summary>
        ''' Binding the type list selects the first type, and the view then asks for its links.
        ''' </summary>
        Public Sub OnFormLoad()
            oView.QuickLinkTypeList = GetReferenceTypes(QuickLinkTypeReferenceType)
        End Sub

        Public Sub OnQuickLinkTypeSelect()
            Dim iType As Integer = oView.QuickLinkType
            If iType = 0 Then Return
            Dim oParameters As wsUtilityAPI.BusinessObjectOutOfQuickLinkTypeParameter = oWsUtilityAPI.QuicklinkTypeParameterList(New wsUtilityAPI.QuickLinkTypeParameterSearchParams With {.QuickLinkTypeID = iType}, Auth_wsUtilityAPI)
            Dim oLinks As wsUtilityAPI.BusinessObjectOutOfQuickLink = oWsUtilityAPI.QuicklinkList(New wsUtilityAPI.QuickLinkSearchParams With {.QuickLinkTypeID = iType}, Auth_wsUtilityAPI)
            If oParameters.IsError OrElse oLinks.IsError Then
                oView.ErrorMessage = If(oParameters.IsError, oParameters.ErrorMessage, oLinks.ErrorMessage)
                Return
            End If
            oView.QuickLinkTypeParameterList = New List(Of wsUtilityAPI.QuickLinkTypeParameter)(If(oParameters.BusinessObjectList, New wsUtilityAPI.QuickLinkTypeParameter() {}))
            oView.QuickLinkList = New List(Of wsUtilityAPI.QuickLink)(If(oLinks.BusinessObjectList, New wsUtilityAPI.QuickLink() {}))
        End Sub

        Public Sub OnSave()
            Dim lstLinks As List(Of wsUtilityAPI.QuickLink) = oView.QuickLinkList
            If lstLinks Is Nothing Then
                oView.ValidationMessage = oView.hiddenErrorMessage
                Return
            End If
            Dim oResult As wsUtilityAPI.BusinessObjectOutOfQuickLink = oWsUtilityAPI.QuickLinkSave(lstLinks.ToArray(), Auth_wsUtilityAPI)
            If oResult.IsError Then
                oView.ErrorMessage = oResult.ErrorMessage
                Return
            End If
            oView.ShowMessage = "Quick links saved successfully."
            OnQuickLinkTypeSelect()
        End Sub

        ''' <summary>
        ''' An icon must be a png, gif, jpg or bmp file.
        ''' </summary>
        Public Function OnPictureValidate(ByVal fiPicture As IO.FileInfo) As Boolean
            Select Case fiPicture.Extension.ToLower()
                Case ".png", ".gif", ".jpg", ".bmp"
                    Return True
            End Select
            oView.ValidationMessage = "Select a png, gif, jpg or bmp picture."
            Return False
        End Function

        Public Function GetReferenceTypes(ByVal iReferenceTypeID As Integer) As List(Of wsUtilityAPI.ReferenceData)
            Return ReferenceDataSelectFromAPI(New Integer() {iReferenceTypeID})
        End Function

    End Class

End Namespace
