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

        Public Shared ReadOnly Outbox As String = Path.Combine(Path.GetTempPath(), "p002-outbox")
        Public ReadOnly Server As BusinessServer.Server

        Public Sub New()
            If Directory.Exists(Outbox) Then Directory.Delete(Outbox, True)
            Server = BusinessServer.Server.Start(Outbox, AppDomain.CurrentDomain.BaseDirectory)
        End Sub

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
        Private ReadOnly failures As New List(Of Exception)

        Public Sub Run(ByVal fixture As ServerFixture, ByVal body As Action)
            Dim failure As Exception = Nothing
            Messages.Clear() : Answers.Clear() : handlers.Clear() : answered.Clear() : failures.Clear()
            Dim ui As New Thread(Sub()
                                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler timer.Tick, AddressOf Answer
                                     timer.Start()
                                     Try
                                         Start(fixture.Server.Store)
                                         body()
                                         If failures.Count > 0 Then Throw failures(0)
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     timer.Dispose()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).OrderBy(Function(o) If(TypeOf o Is frmMainTabbed, 0, 1)).ToArray()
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
            Dim shown = GetType(Form).GetField("shown_raised", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim forms As Form() = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Enabled AndAlso CBool(shown.GetValue(f)) AndAlso Not answered.Contains(f)).ToArray()
            Dim box As Form = forms.FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
            If box IsNot Nothing Then
                answered.Add(box)
                Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                Dim buttons As Button() = box.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                Dim wanted As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.None)
                Dim button As Button = If(buttons.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.DialogResult = wanted), buttons(0))
                button.PerformClick()
                Return
            End If
            For Each f As Form In forms
                Dim i As Integer = handlers.FindIndex(Function(h) h.Key = f.GetType().Name)
                If i < 0 Then Continue For
                answered.Add(f)
                Dim handler As Action(Of Form) = handlers(i).Value
                handlers.RemoveAt(i)
                ' Run on a timer of its own: a timer does not tick again while its handler runs, and the handler may
                ' open further windows that the answering timer must see.
                Dim once As New System.Windows.Forms.Timer With {.Interval = 1}
                AddHandler once.Tick, Sub()
                                          once.Stop()
                                          Try
                                              handler(f)
                                          Catch ex As Exception
                                              failures.Add(ex)
                                              f.Close()
                                          End Try
                                      End Sub
                once.Start()
                Return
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
        End Sub

        Public Sub Enter(ByVal parent As Control, ByVal name As String, ByVal text As String)
            Find(Of Control)(parent, name).Text = text
        End Sub

        ''' <summary>Calls the screen's handler of a grid event, as the grid does when the user clicks a cell.</summary>
        Public Sub Raise(ByVal form As Form, ByVal handler As String, ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer)
            form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {grid, New DataGridViewCellEventArgs(grid.Columns(column).Index, row)})
            Application.DoEvents()
        End Sub

        ''' <summary>Sets a company setting on the session's company data, adding it where the seed has none.</summary>
        Public Sub CompanySetting(ByVal name As String, ByVal value As Object)
            Dim company As DataTable = cSession.CompanyData.Tables(0)
            If Not company.Columns.Contains(name) Then company.Columns.Add(name, value.GetType())
            company.Rows(0)(name) = value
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
