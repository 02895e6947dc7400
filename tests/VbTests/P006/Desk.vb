Imports System.Reflection
Imports Calritro.View.Common

Namespace P006

    ''' <summary>
    ''' A 006 screen run as the desktop client runs it: the session of a logged-in user, the proxies pointed at the
    ''' stand-in business server, the tabbed shell, and the screen made by name from Calritro.View.Utility and shown
    ''' through frmBase.Show. A timer drives the modal windows: message boxes are recorded and answered (Yes or OK
    ''' unless an answer is queued), file dialogs take the next queued path, and each queued step runs on the form
    ''' it names once that form is open and no modal window above it is waiting.
    ''' </summary>
    Friend NotInheritable Class Desk
        Implements IDisposable

        Public ReadOnly Server As BusinessServer.Server
        Public ReadOnly Messages As New List(Of String)
        Public ReadOnly Answers As New Queue(Of DialogResult)
        Public ReadOnly Files As New Queue(Of String)
        Private ReadOnly steps As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
        Private ReadOnly shell As frmMainTabbed
        Private WithEvents tmrDriver As New Timer With {.Interval = 50}
        Private ReadOnly running As New Stack(Of Form)
        Private failure As Exception
        Private ReadOnly deadline As Date = Date.Now.AddSeconds(90)
        Private ReadOnly testContext As Threading.SynchronizationContext = Threading.SynchronizationContext.Current

        Public Sub New(ByVal fixture As ServerFixture)
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
            ' This thread is the program's UI thread: background workers report back on it. Mono's context posts
            ' through one control, made on the first thread that used WinForms, so it is made again on this one.
            Dim marshaling As New Control()
            marshaling.CreateControl()
            GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, marshaling)
            Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
            Server = fixture.Server
            Dim login As DataRow = Server.Store.Table("tblEmployee").Rows(0)
            cSession.DealerCode = "DEMO"
            cSession.UserName = login("UserName")
            cSession.Password = login("Password")
            cSession.LogedInEmployeeID = login("EmployeeID")
            cSession.LogedInSiteID = login("SiteID")
            cSession.LogedInWorkstationID = 1
            cSession.UserProfileID = 1
            cSession.isTabbedMain = 1
            cSession.CompanyData = Server.Store.Copy("tblCompany")
            cSession.SystemSettings = New DataSet()
            With cSession.SystemSettings.Tables.Add("tblSystemSetting").Columns
                .Add("SystemSettingID", GetType(Integer))
                .Add("Value", GetType(String))
            End With
            Common.oWS = New ws.wsMain With {.Url = BusinessServer.Server.Prefix & "V4/Service/wsMain.asmx"}
            Common.oWS.cCalritroAuthenticationValue = New ws.cCalritroAuthentication With {.UserName = cSession.UserName, .Password = cSession.Password}
            Common.oWsUtilityAPI = Nothing
            AddHandler Application.ThreadException, AddressOf OnThreadException
            shell = New frmMainTabbed()
            shell.MainForm = New Form With {.Name = "frmMain"}
            shell.Show()
            tmrDriver.Start()
        End Sub

        ''' <summary>Queues an action to run on the open form of this name.</summary>
        Public Sub [Step](ByVal formName As String, ByVal action As Action(Of Form))
            steps.Enqueue(New KeyValuePair(Of String, Action(Of Form))(formName, action))
        End Sub

        ''' <summary>Opens the screen as the desktop start does and runs the queued steps; returns the screen.</summary>
        Public Function Run(ByVal formName As String) As Form
            Dim screen As frmBase = Common.GetFormFromAssembly("Calritro.View.Utility", formName)
            screen.Show()
            WaitUntil(Function() steps.Count = 0 AndAlso running.Count = 0)
            Return screen
        End Function

        Public Sub WaitUntil(ByVal condition As Func(Of Boolean))
            Dim timeout As Date = Date.Now.AddSeconds(60)
            Do
                If failure IsNot Nothing Then Throw New Exception("a step failed", failure)
                If condition() Then Exit Do
                If Date.Now > timeout Then Throw New TimeoutException("steps left: " & steps.Count & "; messages: " & String.Join(" | ", Messages))
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
        End Sub

        Public Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
            Return CType(form.Controls.Find(name, True)(0), T)
        End Function

        Public Shared Sub Click(ByVal form As Form, ByVal buttonName As String)
            Find(Of Button)(form, buttonName).PerformClick()
        End Sub

        ''' <summary>Calls a handler of the form, as the event it handles would.</summary>
        Public Shared Sub Raise(ByVal form As Form, ByVal handler As String, ByVal e As EventArgs)
            form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(form, New Object() {form, e})
        End Sub

        ''' <summary>The text of the mails the SMTP receiver took.</summary>
        Public Function Mails() As String()
            Return Directory.GetFiles(Server.Outbox, "*.eml").Select(Function(f) File.ReadAllText(f)).ToArray()
        End Function

        Private Shared Function Field(ByVal o As Object, ByVal name As String) As Object
            Return o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(o)
        End Function

        Private Sub tmrDriver_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrDriver.Tick
            Dim forms As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
            Dim top As Form = forms.LastOrDefault(Function(f) f.Modal)
            If Date.Now > deadline AndAlso failure Is Nothing Then failure = New TimeoutException("open: " & String.Join(", ", forms.Select(Function(f) f.Name & "/" & f.Text)) & "; messages: " & String.Join(" | ", Messages))
            If top IsNot Nothing AndAlso failure IsNot Nothing Then top.Close()
            If top IsNot Nothing AndAlso top.Tag Is Me Then Return
            If top IsNot Nothing AndAlso top.GetType().Name = "MessageBoxForm" Then
                top.Tag = Me
                Messages.Add(CStr(Field(top, "msgbox_text")))
                Dim buttons As MessageBoxButtons = Field(top, "msgbox_buttons")
                Dim answer As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
                Dim box As Form = top
                ' A worker thread's message box is closed on its own thread.
                box.BeginInvoke(New MethodInvoker(Sub()
                                                      box.DialogResult = answer
                                                      box.Close()
                                                  End Sub))
            ElseIf top IsNot Nothing AndAlso top.GetType().Name = "DialogForm" Then
                top.Tag = Me
                top.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Files.Dequeue()
                Dim accept As Button = top.Controls.OfType(Of Button)().First(Function(b) b.Text.Contains("Save") OrElse b.Text.Contains("Open"))
                top.BeginInvoke(New MethodInvoker(AddressOf accept.PerformClick))
            ElseIf steps.Count > 0 Then
                Dim target As Form = If(top, forms.LastOrDefault(Function(f) f.Name = steps.Peek().Key))
                If target Is Nothing OrElse target.Name <> steps.Peek().Key OrElse running.Contains(target) Then Return
                Dim action As Action(Of Form) = steps.Dequeue().Value
                running.Push(target)
                target.BeginInvoke(New MethodInvoker(Sub()
                                                         Try
                                                             action(target)
                                                         Catch ex As Exception
                                                             failure = If(failure, ex)
                                                         Finally
                                                             running.Pop()
                                                         End Try
                                                     End Sub))
            End If
        End Sub

        Private Sub OnThreadException(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
            failure = If(failure, e.Exception)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tmrDriver.Stop()
            RemoveHandler Application.ThreadException, AddressOf OnThreadException
            Threading.SynchronizationContext.SetSynchronizationContext(testContext)
            shell.Dispose()
        End Sub

    End Class

    ''' <summary>
    ''' One stand-in server for all P006 tests: a server started again on the same port can meet the client's
    ''' connections to the one before.
    ''' </summary>
    Public NotInheritable Class ServerFixture
        Implements IDisposable

        Public ReadOnly Server As BusinessServer.Server = BusinessServer.Server.Start(Path.Combine(Path.GetTempPath(), "p006-outbox-" & Guid.NewGuid().ToString("N")))

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub

    End Class

    <CollectionDefinition("P006")>
    Public Class P006Collection
        Implements ICollectionFixture(Of ServerFixture)
    End Class

End Namespace
