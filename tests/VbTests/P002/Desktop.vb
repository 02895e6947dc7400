Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Calritro.View.Common

Namespace P002

    ''' <summary>
    ''' The stand-in business server, started once for the 002 tests.
    ''' </summary>
    Public Class ServerFixture
        Implements IDisposable

        Public ReadOnly Server As BusinessServer.Server = BusinessServer.Server.Start(Path.Combine(Path.GetTempPath(), "p002-outbox"), AppDomain.CurrentDomain.BaseDirectory)

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class

    <CollectionDefinition("P002")>
    Public Class P002Collection
        Implements ICollectionFixture(Of ServerFixture)
    End Class

    ''' <summary>
    ''' Runs a test on a UI thread of its own after doing what the desktop start does: the proxies point at the
    ''' server, the session holds the login and the data loaded at login, and the shell shows frmMain as its first
    ''' tab. Screens open by name through Common.GetFormFromAssembly and frmBase.Show. Modal windows are answered
    ''' by a timer: message boxes are recorded in Messages and closed with the next of Answers (else their first
    ''' button), other forms are handed to the handler given for their type.
    ''' </summary>
    Public Module Desktop
        Public Messages As New List(Of String)
        Public Answers As New Queue(Of DialogResult)
        Private ReadOnly handlers As New List(Of KeyValuePair(Of String, Action(Of Form)))
        Private ReadOnly answered As New HashSet(Of Form)

        Public Sub Run(ByVal fixture As ServerFixture, ByVal body As Action)
            Dim failure As Exception = Nothing
            Messages.Clear() : Answers.Clear() : handlers.Clear() : answered.Clear()
            Dim ui As New Thread(Sub()
                                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler timer.Tick, AddressOf Answer
                                     timer.Start()
                                     Try
                                         Start(fixture.Server.Store)
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     timer.Dispose()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                         f.Dispose()
                                     Next
                                 End Sub)
            ui.SetApartmentState(ApartmentState.STA)
            ui.Start()
            If Not ui.Join(180000) Then Throw New TimeoutException("the screen did not finish; messages: " & String.Join(" | ", Messages))
            If failure IsNot Nothing Then Throw New Exception(failure.Message & " (messages: " & String.Join(" | ", Messages) & ")", failure)
        End Sub

        Private Sub Start(ByVal store As BusinessServer.Store)
            Common.oWS = New ws.wsMain() With {.Url = BusinessServer.Server.Prefix & "Service/wsMain.asmx"}
            Dim company As DataSet = store.Copy("tblCompany")
            Dim employee As DataRow = store.Table("tblEmployee").Rows(0)
            cSession.DealerCode = company.Tables(0).Rows(0)("DealerCode")
            cSession.UserName = employee("UserName")
            cSession.Password = employee("Password")
            cSession.LogedInEmployeeID = employee("EmployeeID")
            Common.oWS.cCalritroAuthenticationValue = New ws.cCalritroAuthentication With {.UserName = cSession.UserName, .Password = cSession.Password}
            cSession.LogedInSiteID = 1
            cSession.LogedInWorkstationID = 7
            cSession.isTabbedMain = 1
            cSession.CurrencySymbol = "£"
            cSession.CompanyData = company
            cSession.SystemSettings = New DataSet
            cSession.SystemSettings.Tables.Add("tblSystemSetting").Columns.Add("SystemSettingID", GetType(Integer))
            cSession.SystemSettings.Tables(0).Columns.Add("Value")
            cSession.EBusinessProcessList = Common.oWS.EBusinessProcessList(0, cSession.DealerCode)
            cSession.dsCache = store.Copy("tblProduct", "tblProductClass")
            cSession.dsSupplierSite = Nothing
            cSession.ReferenceData = Nothing
            cSession.EmployeeData = Common.oWS.GetEmployeeList(cSession.LogedInEmployeeID, True, cSession.DealerCode)
            Dim shell As New frmMainTabbed
            shell.MainForm = New Form With {.Name = "frmMain"}
            shell.Show()
        End Sub

        ''' <summary>Opens a screen of 002 as the desktop start does for a name on its command line.</summary>
        Public Function Open(ByVal name As String, Optional ByVal prepare As Action(Of frmBase) = Nothing) As frmBase
            Dim screen As frmBase = Common.GetFormFromAssembly("Calritro.View.Customer", name)
            If prepare IsNot Nothing Then prepare(screen)
            screen.Show()
            Application.DoEvents()
            Return screen
        End Function

        ''' <summary>Hands the next form of this type name that shows to the handler.</summary>
        Public Sub OnForm(ByVal typeName As String, ByVal handler As Action(Of Form))
            handlers.Add(New KeyValuePair(Of String, Action(Of Form))(typeName, handler))
        End Sub

        Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                If Not f.Visible OrElse answered.Contains(f) Then Continue For
                If f.GetType().Name = "MessageBoxForm" Then
                    answered.Add(f)
                    Messages.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                    Dim buttons As Button() = f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                    Dim wanted As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.None)
                    Dim button As Button = If(buttons.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.DialogResult = wanted), buttons(0))
                    button.PerformClick()
                    Return
                End If
                Dim i As Integer = handlers.FindIndex(Function(h) h.Key = f.GetType().Name)
                If i >= 0 Then
                    answered.Add(f)
                    Dim handler As Action(Of Form) = handlers(i).Value
                    handlers.RemoveAt(i)
                    handler(f)
                    Return
                End If
            Next
        End Sub

        ''' <summary>Lets the screen work until the condition holds.</summary>
        Public Sub WaitFor(ByVal condition As Func(Of Boolean))
            Dim until As Date = Date.Now.AddSeconds(60)
            While Not condition()
                If Date.Now > until Then Throw New TimeoutException("the screen never got there; messages: " & String.Join(" | ", Messages))
                Application.DoEvents()
                Thread.Sleep(20)
            End While
        End Sub

        Public Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
            Return CType(parent.Controls.Find(name, True).Single(), T)
        End Function

        Public Sub Click(ByVal parent As Control, ByVal name As String)
            Find(Of Button)(parent, name).PerformClick()
            Application.DoEvents()
        End Sub

        Public Sub Enter(ByVal parent As Control, ByVal name As String, ByVal text As String)
            Find(Of Control)(parent, name).Text = text
        End Sub

        ''' <summary>Picks a file in the open-file dialog the screen shows.</summary>
        Public Sub PickFile(ByVal path As String)
            OnForm("DialogForm", Sub(f)
                                     Dim dialog As Object = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                     Dim fields As Type = GetType(FileDialog)
                                     CType(fields.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), ComboBox).Text = path
                                     CType(fields.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), Button).PerformClick()
                                 End Sub)
        End Sub
    End Module

End Namespace
