Imports System.Configuration
Imports System.Reflection
Imports System.Threading
Imports Calritro.View.Common

Namespace Desktop

    ''' <summary>
    ''' One stand-in business server for all tests of a folder that run the desktop client: a server started again on the
    ''' same port can meet the client's connections to the one before.
    ''' </summary>
    <CollectionDefinition("Desktop")>
    Public Class DesktopCollection
        Implements ICollectionFixture(Of P001.BusinessServerFixture)
    End Class

    ''' <summary>
    ''' Runs the desktop client as its Sub Main does, with its App.config (the test assembly's config), on a UI thread of
    ''' its own, and plays the user's part in the windows it shows: message boxes are recorded in Messages and answered
    ''' with the next of Answers (else Yes or OK), a file dialog takes the next of Files, and other windows are handed to
    ''' the handler given for their type; answers, files and handlers may be given before the start, for a modal screen
    ''' that the command line opens.
    ''' </summary>
    Public Module DesktopStart
        Public ReadOnly Messages As New List(Of String)
        Public ReadOnly Answers As New Queue(Of DialogResult)
        Public ReadOnly Files As New Queue(Of String)
        Private ReadOnly handlers As New List(Of KeyValuePair(Of String, Action(Of Form)))
        Private ReadOnly answered As New HashSet(Of Form)
        Private failure As Exception

        ''' <summary>
        ''' Under the test runner two things of Mono keep the program's settings from it: the first SOAP proxy hands
        ''' ConfigurationManager to System.Web, and My.Settings are read from the runner's own .config. Both get the
        ''' App.config back before the program's own start runs, in its own folder as the start command runs it.
        ''' </summary>
        Public Function StartDesktop(ParamArray args() As String) As frmMainTabbed
            GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing,
                Activator.CreateInstance(GetType(ConfigurationManager).Assembly.GetType("System.Configuration.ClientConfigurationSystem"), True))
            Dim section As ClientSettingsSection = ConfigurationManager.GetSection("applicationSettings/Calritro.View.Common.My.MySettings")
            For Each setting As SettingElement In section.Settings
                Calritro.View.Common.My.MySettings.Default(setting.Name) = setting.Value.ValueXml.InnerText
            Next
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
            Return Calritro.View.Desktop.Program.Start(args)
        End Function

        ''' <summary>
        ''' Starts the client with these command-line arguments on a new UI thread, runs the body (if any) there with the
        ''' shell, and closes every window after it; a failure of the body, of a handler or of an event handler is thrown here.
        ''' </summary>
        Public Sub Run(ByVal body As Action(Of frmMainTabbed), ByVal ParamArray args() As String)
            Messages.Clear() : answered.Clear() : failure = Nothing
            Dim ui As New Thread(Sub()
                                     ' Background workers report back through Mono's WinForms context, which posts through one
                                     ' control, made on the first thread that used WinForms: it is made again on this one.
                                     Dim marshaling As New Control()
                                     marshaling.CreateControl()
                                     GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, marshaling)
                                     SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                     AddHandler Application.ThreadException, AddressOf Failed
                                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler timer.Tick, AddressOf Answer
                                     timer.Start()
                                     Try
                                         Dim shell As frmMainTabbed = StartDesktop(args)
                                         If body IsNot Nothing Then body(shell)
                                     Catch ex As Exception
                                         failure = If(failure, ex)
                                     End Try
                                     timer.Dispose()
                                     RemoveHandler Application.ThreadException, AddressOf Failed
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).OrderBy(Function(o) If(TypeOf o Is frmMainTabbed, 0, 1)).ToArray()
                                         f.Dispose()
                                     Next
                                 End Sub) With {.IsBackground = True}
            ui.SetApartmentState(ApartmentState.STA)
            ui.Start()
            Dim finished As Boolean = ui.Join(180000)
            Answers.Clear() : Files.Clear() : handlers.Clear()
            If Not finished Then Throw New TimeoutException("the client did not finish; messages: " & String.Join(" | ", Messages))
            If failure IsNot Nothing Then Throw New Exception(failure.Message & " (messages: " & String.Join(" | ", Messages) & ")", failure)
        End Sub

        Private Sub Failed(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
            failure = If(failure, e.Exception)
        End Sub

        ''' <summary>The screen that a tab of the shell holds.</summary>
        Public Function Tab(ByVal name As String) As Form
            Return CType(frmMainTabbed.tcMain.TabPages(name).Controls(0), Form)
        End Function

        ''' <summary>Opens a screen as the start does for a name on its command line; returns it once shown (or closed, when modal).</summary>
        Public Function Open(ByVal assembly As String, ByVal name As String, Optional ByVal prepare As Action(Of Form) = Nothing) As Form
            Dim screen As Object = Common.GetFormFromAssembly(assembly, name)
            If prepare IsNot Nothing Then prepare(screen)
            screen.Show()
            Application.DoEvents()
            Return screen
        End Function

        ''' <summary>Hands the next window of this type name that shows to the handler.</summary>
        Public Sub OnForm(ByVal typeName As String, ByVal handler As Action(Of Form))
            handlers.Add(New KeyValuePair(Of String, Action(Of Form))(typeName, handler))
        End Sub

        Private Function Field(ByVal o As Object, ByVal name As String) As Object
            Dim type As Type = o.GetType()
            While type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing
                type = type.BaseType
            End While
            Return type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(o)
        End Function

        Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
            Dim windows As Form()
            Try
                windows = Application.OpenForms.Cast(Of Form).Where(Function(o) o.Visible AndAlso o.Enabled AndAlso CBool(Field(o, "shown_raised")) AndAlso Not answered.Contains(o)).ToArray()
            Catch ex As InvalidOperationException
                ' A worker thread's window opened or closed while the list was read: it is read again at the next tick (a
                ' tick that throws would stop Mono's timer for good, and no window would be answered any more).
                Return
            End Try
            For Each window As Form In windows
                Dim kind As String = window.GetType().Name
                Dim i As Integer = handlers.FindIndex(Function(h) h.Key = kind)
                If kind = "MessageBoxForm" Then
                    Messages.Add(Field(window, "msgbox_text"))
                    Dim buttons As MessageBoxButtons = Field(window, "msgbox_buttons")
                    Dim choice As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
                    ' A worker thread's message box is closed on its own thread.
                    window.BeginInvoke(New MethodInvoker(Sub()
                                                             window.DialogResult = choice
                                                             window.Close()
                                                         End Sub))
                ElseIf kind = "DialogForm" AndAlso Files.Count > 0 Then
                    Dim dialog As FileDialog = Field(window, "owner")
                    CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = Files.Dequeue()
                    window.BeginInvoke(New MethodInvoker(AddressOf CType(Field(dialog, "openSaveButton"), Button).PerformClick))
                ElseIf i >= 0 Then
                    ' Run after this tick: a timer does not tick again while its handler runs, and the handler may open
                    ' further windows that this timer must answer.
                    Dim handler As Action(Of Form) = handlers(i).Value
                    handlers.RemoveAt(i)
                    window.BeginInvoke(New MethodInvoker(Sub()
                                                             Try
                                                                 handler(window)
                                                             Catch ex As Exception
                                                                 failure = If(failure, ex)
                                                                 window.Close()
                                                             End Try
                                                         End Sub))
                Else
                    Continue For
                End If
                answered.Add(window)
                Return
            Next
        End Sub

        ''' <summary>Lets the client work until the condition holds.</summary>
        Public Sub WaitFor(ByVal condition As Func(Of Boolean))
            Dim until As Date = Date.Now.AddSeconds(60)
            While Not condition()
                If Date.Now > until Then Throw New TimeoutException("the client never got there; messages: " & String.Join(" | ", Messages))
                Application.DoEvents()
                Thread.Sleep(20)
            End While
        End Sub

        Public Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
            Return CType(parent.Controls.Find(name, True).Single(), T)
        End Function

        Public Sub Click(ByVal parent As Control, ByVal name As String)
            Find(Of Button)(parent, name).PerformClick()
        End Sub

        Public Sub Enter(ByVal parent As Control, ByVal name As String, ByVal text As String)
            Find(Of Control)(parent, name).Text = text
        End Sub

        ''' <summary>Calls a handler of the form, as the event it handles does.</summary>
        Public Sub Raise(ByVal form As Form, ByVal handler As String, ByVal sender As Object, ByVal e As EventArgs)
            form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(form, {sender, e})
            Application.DoEvents()
        End Sub

        ''' <summary>
        ''' Clicks the closer that the shell's tab control draws on a tab.
        ''' </summary>
        Public Sub ClickTabCloser(ByVal page As TabPage)
            Dim tabs As TabControl = frmMainTabbed.tcMain
            Dim r As Drawing.Rectangle = tabs.GetTabRect(tabs.TabPages.IndexOf(page))
            GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tabs, {New MouseEventArgs(MouseButtons.Left, 1, r.Right - 8, r.Top + r.Height \ 2, 0)})
        End Sub

    End Module

End Namespace
