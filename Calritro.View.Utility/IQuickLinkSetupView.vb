Imports Calritro.View.Common

Namespace Global.Calritro.View.UtilityView

    ''' <summary>
    ''' The quick link screen as QuickLinkSetupPresenter drives it: the link types, the selected
    ''' type with its parameters, the links of that type and the messages shown.
    ''' </summary>
    Public Interface IQuickLinkSetupView
        Property QuickLinkTypeParameterList() As List(Of wsUtilityAPI.QuickLinkTypeParameter)
        Property QuickLinkTypeList() As List(Of wsUtilityAPI.ReferenceData)
        Property QuickLinkType() As Integer
        ''' <summary>
        ''' Nothing when the grid does not validate; hiddenErrorMessage then holds the reason.
        ''' </summary>
        Property QuickLinkList() As List(Of wsUtilityAPI.QuickLink)
        WriteOnly Property ShowMessage() As String
        WriteOnly Property ErrorMessage() As String
        WriteOnly Property ValidationMessage() As String
        Property hiddenErrorMessage() As String
    End Interface

End Namespace
