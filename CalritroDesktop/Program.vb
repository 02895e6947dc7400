Imports System.Configuration
Imports Calritro.View.Common

''' <summary>
''' The start of the desktop client. It logs in as the user, site and workstation that this
''' program's settings name, loads the company, site and system-setting data, the employee's data,
''' rights and profile, the eBusiness processes and the product cache from the business server,
''' and runs the tabbed shell with frmMain as its first tab. Given an assembly and a form name,
''' such as "Calritro.View.Customer frmContactCategory", it opens that screen as a tab too.
''' </summary>
Public Module Program

    <STAThread()>
    Public Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Dim shell As frmMainTabbed
        Try
            shell = Start(args)
        Catch ex As Exception
            ' A refused login or a server out of reach ends the program with its message.
            ShowError(ex.Message)
            Exit Sub
        End Try
        Application.Run(shell)
    End Sub

    Private Sub ShowError(ByVal message As String)
        MessageBox.Show(message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Fills cSession, shows the shell and opens the screen that args name; returns the shell. A screen that cannot
    ''' open shows its message and leaves the shell open.
    ''' </summary>
    Public Function Start(ByVal args() As String) As frmMainTabbed
        Dim settings As Specialized.NameValueCollection = ConfigurationManager.AppSettings
        cSession.DealerCode = settings("DealerCode")
        cSession.UserName = settings("UserName")
        cSession.Password = settings("Password")
        cSession.UserFullName = settings("UserFullName")
        cSession.LogedInEmployeeID = CInt(settings("LogedInEmployeeID"))
        cSession.LogedInSiteID = CInt(settings("LogedInSiteID"))
        cSession.LogedInWorkstationID = CInt(settings("LogedInWorkstationID"))
        cSession.LogedInWorkstationReference = settings("LogedInWorkstationReference")
        cSession.isTabbedMain = CInt(settings("isTabbedMain"))
        cSession.isMaximised = CInt(settings("isMaximised"))
        cSession.isXP = CBool(settings("isXP"))
        cSession.bUseLanguageTranslation = CBool(settings("bUseLanguageTranslation"))
        cSession.bCreateMemoryErrorLogs = CBool(settings("bCreateMemoryErrorLogs"))

        ' The main service's address is 001's setting; Common derives the others from it.
        oWS = New ws.wsMain()
        SetBusinessServiceURL(0)
        For Each api As APIServices In [Enum].GetValues(GetType(APIServices))
            SetAPIServiceURL(api)
        Next
        ' The login that the protected operations of the main service carry in their SOAP header.
        oWS.cCalritroAuthenticationValue = New ws.cCalritroAuthentication With {.UserName = cSession.UserName, .Password = cSession.Password}

        cSession.CompanyData = oWS.CompanyList(cSession.DealerCode)
        cSession.SiteList = oWS.SiteList(0, cSession.DealerCode)
        cSession.LoggedInSite = oWS.SiteList(cSession.LogedInSiteID, cSession.DealerCode)
        cSession.LogedInSiteName = cSession.LoggedInSite.Tables("tblSite").Rows(0)("SiteName")
        cSession.CurrencySymbol = cSession.LoggedInSite.Tables("tblSite").Rows(0)("DefaultCurrencySymbol")
        cSession.SystemSettings = oWS.SystemSettingList(0, cSession.DealerCode)
        cSession.DBVersion = oWS.DBVersionList(cSession.DealerCode).Tables("tblDBVersion").Rows(0)("DBVersion")
        cSession.EmployeeData = oWS.GetEmployeeList(cSession.LogedInEmployeeID, True, cSession.DealerCode)
        ' The employee's rights in the desktop application (ID 1).
        cSession.EmployeeFunction = oWS.EmployeeFunctionList(cSession.LogedInEmployeeID, 1, cSession.DealerCode)
        cSession.UserProfileID = oWsUtilityAPI.ProfileUserList(New wsUtilityAPI.ProfileSearchParams With {.UserID = cSession.LogedInEmployeeID}, Auth_wsUtilityAPI).BusinessObjectList(0).ProfileID
        cSession.EBusinessProcessList = oWS.EBusinessProcessList(0, cSession.DealerCode)
        cSession.dsCache = oWS.ProductList(0, cSession.DealerCode)
        cSession.dsCache.Merge(oWS.ProductClassList(0, False, 0, cSession.DealerCode))

        Dim shell As New frmMainTabbed()
        shell.MainForm = New frmMain()
        shell.Show()
        If args.Length >= 2 Then
            Dim screen As Object = Nothing
            ' Mono hands an exception of a form's Load to Application.ThreadException (.NET throws it from the Show that
            ' loads the form): the screen that cannot open says why and closes.
            Dim loadFailed As Threading.ThreadExceptionEventHandler = Sub(sender, e)
                                                                           ShowError(e.Exception.Message)
                                                                           screen.Close()
                                                                       End Sub
            AddHandler Application.ThreadException, loadFailed
            Try
                ' Late bound, so that a screen derived from frmBase opens through frmBase's own Show.
                screen = GetFormFromAssembly(args(0), args(1))
                ' Owned by frmMain, as the main form's menu opens a screen: screens read their owner's name.
                If TypeOf screen Is frmBase Then screen.CalritroOwner = shell.MainForm
                screen.Show()
            Catch ex As Exception
                ShowError(ex.Message)
            Finally
                RemoveHandler Application.ThreadException, loadFailed
            End Try
        End If
        Return shell
    End Function

End Module
