' Hosts one main form inside a tab control and shows session details in a status bar. On load it
' moves the form held by MainForm into a "main" tab. OpenForm then adds further forms as tabs, or
' shows them as separate windows when tabbed mode is off. Flags on cSession choose between visible
' tab headers and hidden ones. Closing this shell exits the application, asking first only when
' the user closes it in tabbed mode. MainForm must be set before this form loads, because Load
' embeds whatever form it holds.
Imports System.Reflection

Public Class frmMainTabbed
    ''' <summary>
    ''' Starts as a blank Form, so Load still has something to embed if MainForm is never assigned.
    ''' </summary>
    Private frmMain As Form = New Form

    Public Property MainForm() As Form
        Get
            Return frmMain
        End Get
        Set(ByVal value As Form)
            frmMain = value
        End Set
    End Property

    Public Property ProgressVisible() As Boolean
        Get
            Return ProgressBar1.Visible
        End Get
        Set(ByVal value As Boolean)
            ProgressBar1.Visible = value
        End Set
    End Property

    Public Property SetPanel0Text() As String
        Get
            Return sbMain.Panels(0).Text
        End Get
        Set(ByVal value As String)
            sbMain.Panels(0).Text = value
        End Set
    End Property

    Public Property SetPanel1Text() As String
        Get
            Return sbMain.Panels(1).Text
        End Get
        Set(ByVal value As String)
            sbMain.Panels(1).Text = value
        End Set
    End Property

    Public Property SetPanel2Text() As String
        Get
            Return sbMain.Panels(2).Text
        End Get
        Set(ByVal value As String)
            sbMain.Panels(2).Text = value
        End Set
    End Property

    ''' <summary>
    ''' Load writes the version text into panel 4, so setting this property replaces it.
    ''' </summary>
    Public Property SetPanel4Text() As String
        Get
            Return sbMain.Panels(4).Text
        End Get
        Set(ByVal value As String)
            sbMain.Panels(4).Text = value
        End Set
    End Property

    Private Sub frmMainTabbed_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Removes any designer-created pages so the "main" tab is the first and only page.
        tcMain.TabPages.Clear()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle


        tcMain.Font = New Drawing.Font("Tahoma", 8.0!, FontStyle.Regular)
        Me.sbMain.Font = New Drawing.Font("Tahoma", 8.0!, FontStyle.Regular)
        sbMain.Visible = True

        If cSession.isTabbedMain <> 0 Then
            tcMain.Appearance = TabAppearance.Normal
            tcMain.SizeMode = TabSizeMode.Normal
        Else
            tcMain.Appearance = TabAppearance.FlatButtons
            ' Fixed size mode with an item height of 1 hides the tab headers, so pages can only be
            ' switched from code, for example by OpenForm selecting a tab.
            tcMain.ItemSize = New Size(0, 1)
            tcMain.SizeMode = TabSizeMode.Fixed
        End If

        tcMain.Alignment = TabAlignment.Top

        MainForm.Owner = Me
        MainForm.StartPosition = FormStartPosition.CenterScreen
        MainForm.WindowState = FormWindowState.Maximized
        MainForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        Dim tp As New TabPage
        ' The page name matches the form name so OpenForm's key lookup finds it, and OnTabClose
        ' refuses to close a page named "frmMain".
        tp.Name = MainForm.Name
        tp.Text = "main"
        tp.BackColor = System.Drawing.Color.Transparent

        tcMain.TabPages.Add(tp)
        ' A form must stop being top-level before it can be given a control as its parent.
        MainForm.TopLevel = False
        MainForm.Parent = tp
        MainForm.Show()

        Me.sbMain.Panels(0).Text = cSession.LogedInSiteName
        Me.sbMain.Panels(1).Text = cSession.LogedInWorkstationReference
        Me.sbMain.Panels(2).Text = cSession.UserFullName
        Me.sbMain.Panels(4).Text = String.Format("{0}.{1:0}.{2}.{3}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        Me.sbMain.Panels(4).Text += " (" & cSession.DBVersion & ")"

        AddHandler tcMain.TabClosing, AddressOf OnTabClose
        Me.Padding = New Padding(0)
        Me.Margin = New Padding(0, 0, 0, 0)
    End Sub

    Public Sub LoadMain()

    End Sub

    Private Sub frmMainTabbed_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Application.Exit closes this form again; Mono, unlike .NET, does not stop that re-entry.
            If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
            If cSession.isTabbedMain <> 0 Then


                If e.CloseReason = CloseReason.UserClosing Then
                    ' On Yes, each tab page is disposed before Application.Exit, so the hosted
                    ' forms are torn down first.
                    If MessageBox.Show("Do you want to close calritro?", "calritro", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                        e.Cancel = False
                        Dim tp As TabPage
                        For Each tp In tcMain.TabPages
                            tp.Dispose()
                        Next tp
                        Application.Exit()
                    Else
                        e.Cancel = True
                    End If
                Else
                    Application.Exit()
                End If
            Else
                Application.Exit()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString())

        End Try
    End Sub

    Public Shared Function GetFormByName(ByVal formName As String) As Form
        Dim [nameSpace] As String = Assembly.GetEntryAssembly().GetName().Name.Replace(" ", "_")
        ' Spaces in the entry assembly name become underscores, so "My App" with "frmX" resolves
        ' to "My_App.frmX". If no type has that name, Type.GetType returns Nothing and
        ' CreateInstance throws.
        Return CType(Activator.CreateInstance(Type.GetType([nameSpace] & "." & formName)), Form)
    End Function

    Public Sub OpenForm(ByRef frm As Form)
        If cSession.isTabbedMain = 1 Then

            Dim tp As New TabPage
            tp.Name = frm.Name


            If frm.Name = "frmMain" Then
                tp.Text = "main"
            Else
                tp.Text = frm.Text
            End If

            ' Forms are keyed by Name. Opening a second form with the same name only selects the
            ' existing tab, and the passed form is never shown.
            If tcMain.TabPages.ContainsKey(tp.Name) Then
                tcMain.SelectedIndex = tcMain.TabPages.IndexOfKey(tp.Name)
                Exit Sub
            End If

            tcMain.TabPages.Add(tp)

            frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            frm.TopLevel = False
            frm.Parent = tp
            tp.BackColor = System.Drawing.Color.Transparent
            ' The form is maximised inside its tab page, so it fills the page.
            If cSession.isMaximised = 1 Then
                frm.WindowState = FormWindowState.Maximized
            End If

            frm.Show()
            tcMain.SelectedTab = tp
        Else
            If cSession.isMaximised = 1 Then
                frm.WindowState = FormWindowState.Maximized
            End If
            frm.Show()
        End If
    End Sub

    Public Sub OnTabClose(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs)
        ' Cancelling keeps the main tab open in every case.
        If e.TabPage.Name = "frmMain" Then
            e.Cancel = True
        Else
            Dim c As System.Windows.Forms.Control

            ' Disposes the page's controls, including the hosted form, so that form cannot be
            ' shown again.
            For Each c In e.TabPage.Controls
                c.Dispose()
            Next
        End If

    End Sub

End Class
