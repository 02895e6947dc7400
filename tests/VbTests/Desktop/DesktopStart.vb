Imports System.Configuration
Imports System.Reflection
Imports Calritro.View.Common

Namespace Desktop

    ''' <summary>
    ''' Starts the desktop client as its Sub Main does, with its App.config (the test assembly's config), and plays the
    ''' user's part in the dialogs it shows.
    ''' </summary>
    Public Module DesktopStart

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
        ''' Answers the next message box (a form of WinForms itself) with the given button; returns its caption once answered.
        ''' </summary>
        Public Function AnswerMessageBox(ByVal answer As DialogResult) As Func(Of String)
            Dim caption As String = Nothing
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Assembly Is GetType(Form).Assembly)
                                       If box Is Nothing Then Return
                                       timer.Dispose()
                                       caption = box.Text
                                       box.DialogResult = answer
                                   End Sub
            timer.Start()
            Return Function() caption
        End Function

        ''' <summary>
        ''' Clicks the closer that the shell's tab control draws on a tab.
        ''' </summary>
        Public Sub ClickTabCloser(ByVal page As TabPage)
            Dim tabs As TabControl = frmMainTabbed.tcMain
            Dim r As Drawing.Rectangle = tabs.GetTabRect(tabs.TabPages.IndexOf(page))
            GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tabs, {New MouseEventArgs(MouseButtons.Left, 1, r.Right - 8, r.Top + r.Height \ 2, 0)})
        End Sub

        Public Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
            Return CType(form.Controls.Find(name, True).Single(), T)
        End Function

    End Module

End Namespace
