''' <summary>
''' A base Windows Forms form that picks its background from company data when constructed,
''' translates its visible texts on Load when language translation is on, and decides in Show
''' whether it opens as a modal dialog, a plain window or a page inside the tcMain tab control of
''' frmMainTabbed. Translation walks the control tree recursively through TranslateControl; a
''' control on the exclude list is skipped together with all of its children, and the include list
''' is translated separately. Grid headers get a later pass in dgv_Paint, which marks each
''' translated column through its Tag. Tab pages are keyed by the form's Name in Show, TabFormOpen
''' and OnFormClosed, so at most one tab per name is reached through the normal path. The cSession
''' flags are read again at each step rather than cached.
''' </summary>
Public Class frmBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by CreateParams each time the window styles are built; the second constructor sets it,
    ''' and frmBase_Shown clears it on XP sessions.
    ''' </summary>
    Public IsDoubleBufferEnabled As Boolean = True
    ''' <summary>
    ''' When true, Show does not force the form to be modal even without a maximize box, and
    ''' TabFormOpen makes it borderless and maximized inside its tab page.
    ''' </summary>
    Public IsTabbingFacilitated As Boolean = False

    Dim omainForm As Form
    Dim oOwnerForm As Form
    Dim ctlTranslationIncludeControls() As Control
    Dim ctlTranslationExcludeControls() As Control
    ''' <summary>
    ''' -1 means the base ExStyle has not been captured yet; the first CreateParams read stores it
    ''' so the double-buffer bit can later be dropped again.
    ''' </summary>
    Dim originalParamsStyle As Integer = -1

    Sub New()
        ' This call is required by Windows Form Designer
        InitializeComponent()
        ' Any failure while reading company data is swallowed, and the background then stays as
        ' InitializeComponent left it.
        Try
            Dim dsCompany As DataSet
            dsCompany = cSession.CompanyData

            ' Only the first row of tblCompany is checked: bTestSystem true gives the test
            ' background, and any other value gives the normal inner background.
            If dsCompany.Tables("tblCompany").Rows(0).Item("bTestSystem") = True Then
                Me.BackgroundImage = WinResourceFile.test_sub_page_background
            Else
                Me.BackgroundImage = WinResourceFile.ss_inner_bg
            End If

        Catch ex As Exception

        End Try

    End Sub
    Sub New(ByVal isBufferEnabled As Boolean)
        ' This call is required by Windows Form Designer
        InitializeComponent()
        Try
            Dim dsCompany As DataSet
            dsCompany = cSession.CompanyData

            If dsCompany.Tables("tblCompany").Rows(0).Item("bTestSystem") = True Then
                Me.BackgroundImage = WinResourceFile.test_sub_page_background
            Else
                Me.BackgroundImage = WinResourceFile.ss_inner_bg
            End If
            ' This runs after the company lookup inside the same Try, so if the lookup throws, the
            ' flag keeps its default of True.
            IsDoubleBufferEnabled = isBufferEnabled
        Catch ex As Exception

        End Try

    End Sub

    Public Property MainForm() As Form
        Get
            Return omainForm
        End Get
        Set(ByVal value As Form)
            omainForm = value
        End Set
    End Property

    Public Property CalritroOwner() As Form
        Get
            Return oOwnerForm
        End Get
        Set(ByVal value As Form)
            If Not value Is Nothing Then
                ' Another form named frmMain is matched by Name, not by reference.
                If (value.Name = "frmMain") Then
                    ' Owner becomes the form that contains frmMain, not frmMain itself.
                    ' CalritroOwner still holds frmMain, which Show compares by name.
                    Me.Owner = value.ParentForm
                Else
                    Me.Owner = value
                End If
                ' Show compares names against this stored form, not against Me.Owner; passing
                ' Nothing leaves both unchanged.
                oOwnerForm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' For a base ExStyle E, the result is E Or &amp;H2000000 while IsDoubleBufferEnabled is true,
    ''' and the first captured E when it is false.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Captured only on the first read, so turning buffering off always restores the style
            ' seen the first time.
            If originalParamsStyle = -1 Then originalParamsStyle = MyBase.CreateParams.ExStyle

            Dim cp As CreateParams = MyBase.CreateParams
            If IsDoubleBufferEnabled Then
                cp.ExStyle = cp.ExStyle Or &H2000000
            Else
                cp.ExStyle = originalParamsStyle
            End If

            Return cp
        End Get
    End Property
    Public Property TranslationExcludeControls() As Control()
        Get
            Return ctlTranslationExcludeControls
        End Get
        Set(ByVal value As Control())
            ctlTranslationExcludeControls = value
        End Set
    End Property
    Public Property TranslationIncludeControls() As Control()
        Get
            Return ctlTranslationIncludeControls
        End Get
        Set(ByVal value As Control())
            ctlTranslationIncludeControls = value
        End Set
    End Property

    Private Sub frmBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If (cSession.bCreateMemoryErrorLogs = True) Then
            If System.IO.Directory.Exists(System.Windows.Forms.Application.StartupPath + "\MemoryErrorLogs") = False Then
                System.IO.Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath + "\MemoryErrorLogs")
            End If
            ' Leaves an empty marker file per loaded form, named by a stamp down to the second
            ' with a 12-hour hour, an underscore and the sender's type name; the stream is closed
            ' at once.
            System.IO.File.Create(System.Windows.Forms.Application.StartupPath + "\MemoryErrorLogs\" + Date.Now.ToString("yyyyMMddhhmmss") + "_" + sender.GetType.Name + ".txt").Close()
        End If

        If cSession.bUseLanguageTranslation Then

            ' The title and control tree are translated only when resourceManager exists, but the
            ' include list below is translated whenever translation is on.
            If Not resourceManager Is Nothing Then
                Me.Text = TranslateText(Me.Text, "")

                TranslateControl(Me)
            End If

            If Not TranslationIncludeControls Is Nothing Then
                ' A control that is both in the tree and on this list passes through TranslateText
                ' twice.
                For Each ctl As Control In TranslationIncludeControls
                    ctl.Text = TranslateText(ctl.Text, "")
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Types are matched exactly with GetType() Is, so a subclass of Label, Button and so on gets
    ''' no type-specific handling, although its children are still walked by the loop at the end;
    ''' CustomButton is matched by type name.
    ''' </summary>
    Private Sub TranslateControl(ByVal control As Control)
        If cSession.bUseLanguageTranslation Then
            If (TranslationExcludeControls Is Nothing OrElse Array.IndexOf(TranslationExcludeControls, control) < 0) Then
                ' Covers the strip's text, each item's text and tooltip, and one level of
                ' drop-down items only for ToolStripSplitButton items.
                If control.GetType() Is GetType(ToolStrip) Then
                    CType(control, ToolStrip).Text = TranslateText(CType(control, ToolStrip).Text, "")

                    For Each item As ToolStripItem In CType(control, ToolStrip).Items
                        item.Text = TranslateText(item.Text, "")
                        item.ToolTipText = TranslateText(item.ToolTipText, "")

                        If (item.GetType Is GetType(ToolStripSplitButton)) Then
                            For Each dpitem As ToolStripItem In CType(item, ToolStripSplitButton).DropDownItems
                                dpitem.Text = TranslateText(dpitem.Text, "")
                                dpitem.ToolTipText = TranslateText(dpitem.ToolTipText, "")
                            Next
                        End If

                    Next
                End If

                If control.GetType().Name = "CustomButton" Then
                    control.Text = TranslateText(control.Text, "")

                    CType(control, CustomButton).AutoEllipsis = True
                End If

                ' When the translated text differs, AutoSize is turned off and AutoEllipsis on, so
                ' longer text is cut at the designed size instead of resizing the label; unchanged
                ' text leaves the layout alone.
                If control.GetType() Is GetType(Label) Then
                    Dim lblText As String = CType(control, Label).Text

                    CType(control, Label).Text = TranslateText(CType(control, Label).Text, "")

                    If lblText <> CType(control, Label).Text Then
                        CType(control, Label).AutoEllipsis = True
                        CType(control, Label).AutoSize = False
                    End If
                End If

                If control.GetType() Is GetType(LinkLabel) Then
                    Dim lnkLabelText As String = CType(control, LinkLabel).Text

                    CType(control, LinkLabel).Text = TranslateText(CType(control, LinkLabel).Text, "")

                    If lnkLabelText <> CType(control, LinkLabel).Text Then
                        CType(control, LinkLabel).AutoEllipsis = True
                        CType(control, LinkLabel).AutoSize = False
                    End If
                End If

                If control.GetType() Is GetType(Button) Then
                    CType(control, Button).Text = TranslateText(CType(control, Button).Text, "")


                    ' The comparison below covers only the second TranslateText call.
                    Dim OldText As String = CType(control, Button).Text

                    CType(control, Button).Text = TranslateText(CType(control, Button).Text, "")

                    If (OldText <> CType(control, Button).Text) Then
                        CType(control, Button).AutoEllipsis = True
                    End If

                    ' Any non-empty text puts the image top-left, and any image then centres the
                    ' text with the image before it.
                    If Not String.IsNullOrEmpty(CType(control, Button).Text) Then
                        CType(control, Button).ImageAlign = ContentAlignment.TopLeft
                    End If

                    If (CType(control, Button).Image IsNot Nothing) Then
                        CType(control, Button).TextAlign = ContentAlignment.MiddleCenter
                        CType(control, Button).TextImageRelation = TextImageRelation.ImageBeforeText
                    End If
                End If

                If control.GetType() Is GetType(CheckBox) Then
                    Dim chkText As String = CType(control, CheckBox).Text

                    CType(control, CheckBox).Text = TranslateText(CType(control, CheckBox).Text, "")

                    If chkText <> CType(control, CheckBox).Text Then
                        CType(control, CheckBox).AutoEllipsis = True
                        CType(control, CheckBox).AutoSize = False
                    End If
                End If

                If control.GetType() Is GetType(RadioButton) Then
                    Dim rbText As String = CType(control, RadioButton).Text

                    CType(control, RadioButton).Text = TranslateText(CType(control, RadioButton).Text, "")

                    If rbText <> CType(control, RadioButton).Text Then
                        CType(control, RadioButton).AutoEllipsis = True
                        CType(control, RadioButton).AutoSize = False
                    End If
                End If

                If control.GetType() Is GetType(GroupBox) Then

                    CType(control, GroupBox).Text = TranslateText(CType(control, GroupBox).Text, "")
                End If

                If control.GetType() Is GetType(DataGridView) Then

                    ' The Paint handler picks up headers that are set or changed after Load; it is
                    ' added each time this branch runs for the grid.
                    AddHandler CType(control, DataGridView).Paint, AddressOf dgv_Paint


                    For Each column As DataGridViewColumn In CType(control, DataGridView).Columns
                        column.HeaderText = TranslateText(column.HeaderText, "")
                    Next
                End If

                If (control.GetType() Is GetType(TabControl)) Then
                    ' Each page caption is translated and its contents walked here; the general
                    ' loop below reaches the same pages again through Controls, so controls on a
                    ' page pass through TranslateControl twice.
                    For Each tp As TabPage In CType(control, TabControl).TabPages
                        tp.Text = TranslateText(tp.Text, "")

                        TranslateControl(tp)
                    Next
                End If

                If (control.GetType() Is GetType(CustomTabControl)) Then
                    ' Only page captions are translated in this branch, with no explicit walk into
                    ' each page.
                    For Each tp As TabPage In CType(control, CustomTabControl).TabPages
                        tp.Text = TranslateText(tp.Text, "")
                    Next
                End If

                ' Recursion runs depth-first over every child of a control that is not excluded.
                For Each ctl As Control In control.Controls
                    TranslateControl(ctl)
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on every paint: a non-empty header without the "Translated" Tag is translated once and
    ''' marked, and empty headers stay unmarked; headers translated during Load carry no mark, so
    ''' the first paint translates them again.
    ''' </summary>
    Private Sub dgv_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        For Each column As DataGridViewColumn In CType(sender, DataGridView).Columns
            If (Not String.IsNullOrEmpty(column.HeaderText) AndAlso Not column.Tag = "Translated") Then
                column.HeaderText = TranslateText(column.HeaderText, "")
                column.Tag = "Translated"
            End If

        Next
    End Sub

    Private Sub dgv_ColumnHeaderCellChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)
        ' Translates only the header of the column named in the event, without setting the Tag
        ' mark.
        e.Column.HeaderText = TranslateText(e.Column.HeaderText, "")
    End Sub

    Private Sub dgv_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)
        e.Column.HeaderText = TranslateText(e.Column.HeaderText, "")
    End Sub

    Private Sub dgv_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        ' Translates every header each time binding completes, without checking or setting the Tag
        ' mark.
        For Each column As DataGridViewColumn In CType(sender, DataGridView).Columns
            column.HeaderText = TranslateText(column.HeaderText, "")
        Next
    End Sub

    ''' <summary>
    ''' Shadows Form.Show, so only calls made through a frmBase-typed or derived reference reach
    ''' this logic.
    ''' </summary>
    Public Overridable Shadows Sub Show()
        If (cSession.isTabbedMain = 1) Then
            ' A bare frmBase is never shown in tabbed mode.
            If Me.Name = "frmBase" Then
                Exit Sub
            End If
            ' A form with neither a maximize box nor IsTabbingFacilitated always opens modal, and
            ' it is closed once ShowDialog returns.
            If Not Me.MaximizeBox AndAlso Not Me.IsTabbingFacilitated Then
                Me.ShowDialog()
                Me.Close()
                Exit Sub
            ElseIf Me.Name = "frmInvoice" AndAlso Not Me.CalritroOwner Is Nothing Then
                ' These owner names make frmInvoice a plain window; frmSearchTest below does so
                ' with any owner.
                If Me.CalritroOwner.Name = "frmRepairOrder" OrElse Me.CalritroOwner.Name = "frmCustomerCashBack" OrElse Me.CalritroOwner.Name = "frmConnectionView" OrElse Me.CalritroOwner.Name = "frmManager" Then
                    MyBase.Show()
                    Exit Sub
                End If
            ElseIf Me.Name = "frmSaleCallCentre" AndAlso Not Me.CalritroOwner Is Nothing Then
                If Me.CalritroOwner.Name = "frmDealsandMatrix" Then
                    MyBase.Show()
                    Exit Sub
                End If
            ElseIf Me.Name = "frmSearchTest" AndAlso Not Me.CalritroOwner Is Nothing Then
                MyBase.Show()
                Exit Sub
            ElseIf Not Me.CalritroOwner Is Nothing Then
                ' Any owner other than frmMain or frmMainTabbed makes the form modal; with no
                ' owner it goes on to a tab.
                If Not (Me.CalritroOwner.Name = "frmMain" Or Me.CalritroOwner.Name = "frmMainTabbed") Then
                    Me.ShowDialog()
                    Me.Close()
                    Exit Sub
                End If
            End If

            Dim tPage As New TabPage()
            ' The page Name equals the form Name, which is the key used to find and remove it
            ' later.
            tPage.Name = Me.Name

            If Me.Name = "frmMain" Then
                tPage.Text = "main"
            Else
                tPage.Text = MyBase.Text
            End If

            If Not (Me.Name = "frmCustomerCall" Or Me.Name = "frmCustomerSearchSimple") Then
                ' An existing tab with this name is selected and this instance closed without
                ' showing; frmInvoice is not closed, but it is not shown either.
                If (DirectCast(frmMainTabbed.tcMain, TabControl).TabPages.ContainsKey(tPage.Name)) Then
                    DirectCast(frmMainTabbed.tcMain, TabControl).SelectedIndex = DirectCast(frmMainTabbed.tcMain, TabControl).TabPages.IndexOfKey(tPage.Name)
                    If Not Me.Name = "frmInvoice" Then
                        Me.Close()
                    End If
                    Exit Sub
                End If
            Else
                Dim foundInstance As Integer = 0
                Dim foundInstance1 As Integer = 0
                ' Example: one existing frmCustomerCall tab with another caption gives counts 1
                ' and 0, so a second tab opens.
                For Each tabp As TabPage In DirectCast(frmMainTabbed.tcMain, TabControl).TabPages
                    If tabp.Name = tPage.Name Then
                        foundInstance = foundInstance + 1
                    End If
                    If tabp.Text = tPage.Text Then
                        foundInstance1 = foundInstance1 + 1
                    End If
                Next
                If foundInstance >= 2 Then
                    MyBase.Dispose()
                    Exit Sub
                End If
                If foundInstance1 >= 1 Then
                    MyBase.Dispose()
                    Exit Sub
                End If
            End If

            ' Setting 1014 acts as a tab limit: a missing row, a null value or 0 means no limit,
            ' and a value that is not an integer makes Convert throw.
            If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014").Length = 0 Then
                TabFormOpen(tPage)
            Else
                If DBNull.Value.Equals(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014")(0)("Value")) Then
                    TabFormOpen(tPage)
                Else
                    Dim TabCount As Integer = Convert.ToInt32(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014")(0)("Value").ToString())

                    If TabCount = 0 Then
                        TabFormOpen(tPage)
                    ElseIf Not DBNull.Value.Equals(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014")(0)("Value")) Then
                        ' Example: with a limit of 5, five open tabs pass the check and a sixth
                        ' opens; with six open, the form closes and the message appears.
                        If DirectCast(frmMainTabbed.tcMain, TabControl).TabCount <= TabCount Then
                            TabFormOpen(tPage)
                        Else
                            Me.Close()
                            MessageBox.Show("Maximum tabs opened. Please close one tab to open this tab.", "calritro", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End If
            End If

        Else
            ' Outside tabbed mode with isMaximised set, forms that are not sizable open modal and
            ' sizable ones are maximized before being shown.
            If cSession.isMaximised = 1 Then
                If Not Me.FormBorderStyle = FormBorderStyle.Sizable Then
                    Me.ShowDialog()
                    Me.Close()
                    Exit Sub
                Else
                    Me.WindowState = FormWindowState.Maximized
                End If
            End If
            MyBase.Show()
        End If
    End Sub

    ''' <summary>
    ''' The page is added first; TopLevel must be False before a form can be parented to a control.
    ''' </summary>
    Private Sub TabFormOpen(ByVal tPage As TabPage)
        DirectCast(frmMainTabbed.tcMain, TabControl).TabPages.Add(tPage)
        Me.TopLevel = False
        Me.Parent = tPage
        Me.StartPosition = FormStartPosition.CenterParent
        tPage.BackColor = Color.Transparent
        ' Tab-capable forms fill the page without a border; others keep their border and designed
        ' size.
        If Me.MaximizeBox OrElse Me.IsTabbingFacilitated Then
            Me.FormBorderStyle = FormBorderStyle.None
            Me.WindowState = FormWindowState.Maximized
        End If
        MyBase.Show()
        DirectCast(frmMainTabbed.tcMain, TabControl).SelectedTab = tPage
        ' The caption is set after MyBase.Show, so it reflects any title translation done in Load.
        DirectCast(frmMainTabbed.tcMain, TabControl).SelectedTab.Text = MyBase.Text
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)

        Try
            If e.CloseReason = CloseReason.WindowsShutDown Then
                MyBase.OnFormClosed(e)
                Exit Sub
            End If
            If Me.Name.ToString() = "frmMain" Then
                MyBase.OnFormClosed(e)
                Exit Sub
            End If


            ' Removal keys on a borderless form, which TabFormOpen sets for forms it makes
            ' tab-capable; base processing runs before the page is removed.
            If cSession.isTabbedMain = 1 AndAlso Me.FormBorderStyle = FormBorderStyle.None Then
                ' This page only carries the key and is never added anywhere.
                Dim tPage As New TabPage()
                tPage.Name = Me.Name.ToString()
                tPage.Text = Me.Name.ToString()

                If (DirectCast(frmMainTabbed.tcMain, TabControl).TabPages.ContainsKey(tPage.Name)) Then
                    MyBase.OnFormClosed(e)
                    DirectCast(frmMainTabbed.tcMain, TabControl).TabPages.RemoveByKey(tPage.Name)
                    Exit Sub
                Else
                    MyBase.OnFormClosed(e)
                    Exit Sub
                End If

            End If

            MyBase.OnFormClosed(e)

        Catch ex As Exception
            ' Any failure during closing is shown with its full text instead of being raised.
            MessageBox.Show(ex.ToString())
        End Try

    End Sub

    Private Sub frmBase_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Setting MaximizeBox makes the form reapply its window styles, which reads CreateParams
        ' again and so drops the double-buffer bit; the value itself ends unchanged.
        If (cSession.isXP) Then
            Me.IsDoubleBufferEnabled = False
            Dim tempMaximizeBox As Boolean = Me.MaximizeBox
            Me.MaximizeBox = True
            Me.MaximizeBox = tempMaximizeBox
        End If
    End Sub

    'To bring idle login open form on top of other forms
    Private Sub frmBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Matches by substring, so every open form whose Name contains that text is brought
        ' forward whenever any derived form is activated.
        For Each f As Form In Application.OpenForms
            If (f.Name.Contains("frmAfterIdleTimeLogin")) Then
                f.BringToFront()
            End If
        Next
    End Sub

End Class
