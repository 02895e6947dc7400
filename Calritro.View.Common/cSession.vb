''' <summary>
''' Session state of the desktop client: who is logged in, where, the data loaded at login and the
''' caches the screens fill. The start of the program fills it; every screen reads it.
''' </summary>
Public NotInheritable Class cSession

#Region "Login"
    Public Shared DealerCode As String = ""
    Public Shared UserName As String = ""
    Public Shared Password As String = ""
    Public Shared UserFullName As String = ""
    Public Shared LogedInEmployeeID As Integer
    Public Shared UserProfileID As Integer
    Public Shared LogedInSiteID As Integer
    Public Shared LogedInSiteName As String = ""
    Public Shared LogedInWorkstationID As Integer
    Public Shared LogedInWorkstationReference As String = ""
    Public Shared DBVersion As String = ""
    Public Shared Title As String = "calritro connect"
#End Region

#Region "Data loaded at login"
    Public Shared CompanyData As DataSet
    Public Shared SystemSettings As DataSet
    Public Shared LoggedInSite As DataSet
    Public Shared SiteList As DataSet
    Public Shared CountryList As DataSet
    Public Shared EmployeeData As DataSet
    Public Shared EmployeeFunction As DataSet
    Public Shared EBusinessProcessList As DataSet
    Public Shared dsSiteChannels As DataSet
    Public Shared UserProfileQuickLinks As wsUtilityAPI.ProfileQuickLinks
    Public Shared CurrencySymbol As String = ""
#End Region

#Region "Caches"
    Public Shared dsCache As DataSet
    Public Shared dsScreenConfig As DataSet
    Public Shared dsSupplierSite As DataSet
    Public Shared ReferenceData As Dictionary(Of Integer, List(Of wsReference.ReferenceData))
    Public Shared ReferenceDataAPI As Dictionary(Of Integer, List(Of wsUtilityAPI.ReferenceData))
    Public Shared ReferenceDataRetrievedList As List(Of Integer)
#End Region

#Region "Workstation settings"
    Public Shared isTabbedMain As Integer
    Public Shared isMaximised As Integer
    Public Shared isXP As Boolean
    Public Shared bUseLanguageTranslation As Boolean
    Public Shared bCreateMemoryErrorLogs As Boolean
    ' Read on use: a cursor needs a display, which programs without forms (the email manager) don't have.
    Public Shared ReadOnly Property NormalMousePointer As Cursor
        Get
            Return Cursors.Default
        End Get
    End Property
    Public Shared ReadOnly Property BusyMousePointer As Cursor
        Get
            Return Cursors.WaitCursor
        End Get
    End Property
    Public Shared ReportPrinter As String = ""
    Public Shared RepairTokenPrinter As String = ""
    Public Shared BoxLabelPrinter As String = ""
    Public Shared ComPort As String = ""
    Public Shared BaudRate As Integer = 9600
    Public Shared ComPortForRepairToken As String = ""
    Public Shared BaudRateForRepairToken As Integer = 9600
#End Region

    ''' <summary>
    ''' Address of the main web service the session talks to.
    ''' </summary>
    Public Shared Function ServerPath() As String
        Return Common.oWS.Url
    End Function

End Class
