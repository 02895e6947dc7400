Namespace Calritro.UtilityServices.AddonCommon
    ''' <summary>
    ''' A customizable report template's document type (CustomizableReportDocTypeID): 1 is a Word template.
    ''' </summary>
    Public Enum ReportDocType
        MS_WORD = 1
    End Enum
End Namespace
