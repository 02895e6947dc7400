Imports Jacksonsoft
Imports Calritro.View.Resources
Imports System.Runtime.InteropServices
''' <summary>
''' This class is the generic form class for all the child forms.
''' this form has the basic form functions that need to be performed on the child form when loading,
''' showing the child form, closing the child form, etc.
''' </summary>
Public Class frmBaseNew

    '' codeadd 20090910 for double buffer

    Public IsDoubleBufferEnabled As Boolean = True
    ''' <summary>
    ''' This lets a form without a maximize box open as a borderless maximized tab instead of a
    ''' modal dialog.
    ''' </summary>
    Public IsTabbingFacilitated As Boolean = False


    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' If the company table or its first row is missing, the exception is swallowed and the
            ' designer background stays.
            If cSession.CompanyData.Tables("tblCompany").Rows(0)("bTestSystem") = True Then
                Me.BackgroundImage = WinResourceFile.test_sub_page_background
            Else
                Me.BackgroundImage = WinResourceFile.ss_inner_bg
            End If
        Catch ex As Exception

        End Try
        
    End Sub

    Public Sub New(ByVal isBufferEnabled As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            If cSession.CompanyData.Tables("tblCompany").Rows(0)("bTestSystem") = True Then
                Me.BackgroundImage = WinResourceFile.test_sub_page_background
            Else
                Me.BackgroundImage = WinResourceFile.ss_inner_bg
            End If
            ' This is assigned after the lookup, so when the lookup throws, the flag keeps its
            ' default True.
            IsDoubleBufferEnabled = isBufferEnabled
        Catch ex As Exception

        End Try
        
    End Sub

    ''' <summary>The main windows form</summary>
    Private omainForm As System.Windows.Forms.Form
    ''' <summary>The owner form ,which will be usually the main windows form</summary>
    Private oOwnerForm As System.Windows.Forms.Form

    ''' <summary>Controls for which translation should be done </summary>
    Private ctlTranslationIncludeControls() As Control
    ''' <summary>Controls for which translation should be excluded </summary>
    Private ctlTranslationExcludeControls() As Control

    Private originalParamsStyle As Integer = -1

    ''' <summary>The main windows form</summary>
    Public Property MainForm() As System.Windows.Forms.Form
        Get
            Return omainForm
        End Get
        Set(ByVal value As System.Windows.Forms.Form)
            omainForm = value
        End Set
    End Property
    ''' <summary>The owner form ,which will be usually the main windows form</summary>
    Public Property CalritroOwner() As System.Windows.Forms.Form
        Get
            Return oOwnerForm
        End Get
        Set(ByVal value As System.Windows.Forms.Form)
            ' Nothing is ignored and the previous owner is kept. For frmMain the Windows Forms
            ' owner becomes its ParentForm, while this property still returns frmMain, whose name
            ' Show checks.
            If (Not value Is Nothing) Then
                If (value.Name = "frmMain") Then
                    Me.Owner = value.ParentForm
                Else
                    Me.Owner = value
                End If
                oOwnerForm = value
            End If
        End Set
    End Property

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The first ex style the base reports is kept, so turning buffering off restores that
            ' whole value rather than only clearing the composited bit. CreateParams is read only
            ' when the handle is created or the styles are updated, so changing
            ' IsDoubleBufferEnabled alone has no visible effect.
            If originalParamsStyle = -1 Then
                originalParamsStyle = MyBase.CreateParams.ExStyle
            End If

            Dim cp As CreateParams = MyBase.CreateParams

            If Me.IsDoubleBufferEnabled = True Then
                ' &H2000000 is WS_EX_COMPOSITED, which has Windows paint the window and all its
                ' children together in one off-screen pass to cut flicker.
                cp.ExStyle = cp.ExStyle Or &H2000000

            Else
                cp.ExStyle = originalParamsStyle
            End If

            Return cp
        End Get
    End Property

    ''' <summary>Controls for which translation should be excluded </summary>
    Public Property TranslationExcludeControls() As System.Windows.Forms.Control()
        Get
            Return ctlTranslationExcludeControls
        End Get
        Set(ByVal value As System.Windows.Forms.Control())
            ctlTranslationExcludeControls = value
        End Set
    End Property
    ''' <summary>Controls for which translation should be done </summary>
    Public Property TranslationIncludeControls() As System.Windows.Forms.Control()
        Get
            Return ctlTranslationIncludeControls
        End Get
        Set(ByVal value As System.Windows.Forms.Control())
            ctlTranslationIncludeControls = value
        End Set
    End Property

    Private Sub frmBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pnlHead.Dock = DockStyle.Top

        'track if form load is successful

        If cSession.bCreateMemoryErrorLogs Then
            If Not System.IO.Directory.Exists(Application.StartupPath & "\" & "MemoryErrorLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\" & "MemoryErrorLogs")
            End If
            ' The file is left empty. Its existence marks a load that reached this point, and its
            ' name records the time and the concrete form type.
            System.IO.File.Create(Application.StartupPath & "\" & "MemoryErrorLogs\" & DateTime.Now.ToString("yyyyMMddhhmmss") & "_" & sender.GetType.Name & ".txt")

        End If


        '-------------------------------------------------------------
        'Translation code 
        If (cSession.bUseLanguageTranslation) Then
            If Not (mCommon.resourceManager Is Nothing) Then
                '
                'Translate the form's label
                Me.Text = mCommon.TranslateText(Me.Text, "")

                '----------------------------------------------------------------------------------
                'Recursion Logic to translate the form's controls and containers 
                TranslateControl(Me)
            End If
            ' Include controls are translated outside the tree walk, even when resourceManager is
            ' Nothing. The exclude list is not checked here, and their children are not walked.
            If Not (TranslationIncludeControls Is Nothing) Then
                Dim ctlChild As Control
                For Each ctlChild In TranslationIncludeControls
                    'Translate the form's child control's label
                    ctlChild.Text = mCommon.TranslateText(ctlChild.Text, "")
                Next
            End If
        End If
        'Translation code ends
        '---------------------------------------------------------------------
        Me.MaximumSize = New Size(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.WorkingArea.Height)

        ' This is set after translation so the custom title bar shows the translated caption.
        lblTitle.Text = Me.Text
    End Sub


    ''' <summary>Recursion Translates the form's controls and containers </summary>
    ''' <param name="control">The current control</param>
    Private Sub TranslateControl(ByVal control As Control)
        If (cSession.bUseLanguageTranslation) Then
            ' Exclusion is by reference, and it also skips the control's whole subtree because the
            ' recursion sits inside this check.
            If (TranslationExcludeControls Is Nothing OrElse Array.IndexOf(TranslationExcludeControls, control) < 0) Then
                ' Each test compares the exact type, so subclasses of Label, Button, ToolStrip and
                ' the rest are not translated here. Their children are still walked below.
                If control.GetType Is GetType(ToolStrip) Then
                    CType(control, ToolStrip).Text = mCommon.TranslateText(CType(control, ToolStrip).Text, "")
                    For Each tscChild As ToolStripItem In CType(control, ToolStrip).Items
                        tscChild.Text = mCommon.TranslateText(tscChild.Text, "")
                        tscChild.ToolTipText = mCommon.TranslateText(tscChild.ToolTipText, "")
                        If tscChild.GetType Is GetType(ToolStripSplitButton) Then
                            For Each tscitemChild As ToolStripItem In CType(tscChild, ToolStripSplitButton).DropDownItems
                                tscitemChild.Text = mCommon.TranslateText(tscitemChild.Text, "")
                                tscitemChild.ToolTipText = mCommon.TranslateText(tscitemChild.ToolTipText, "")
                            Next
                        End If
                    Next
                End If
                ' CustomButton is matched by type name, so any class with that name is cast to
                ' CustomButton.
                If control.GetType.Name = "CustomButton" Then
                    control.Text = mCommon.TranslateText(control.Text, "")
                    CType(control, CustomButton).AutoEllipsis = True
                End If
                ' AutoSize is turned off only when the text actually changed. Untranslated labels
                ' can still grow, while translated ones keep their designed size and ellipsize
                ' instead of pushing the layout.
                If control.GetType Is GetType(Label) Then
                    Dim strText As String = CType(control, Label).Text
                    CType(control, Label).Text = mCommon.TranslateText(CType(control, Label).Text, "")

                    'If the text is changed then only we set autosize = false
                    'by default controls are set as autosize=true
                    If strText <> CType(control, Label).Text Then
                        CType(control, Label).AutoEllipsis = True
                        CType(control, Label).AutoSize = False
                    End If
                End If
                If control.GetType Is GetType(LinkLabel) Then
                    Dim strText As String = CType(control, LinkLabel).Text
                    CType(control, LinkLabel).Text = mCommon.TranslateText(CType(control, LinkLabel).Text, "")

                    'by default controls are set as autosize=true
                    If strText <> CType(control, LinkLabel).Text Then
                        CType(control, LinkLabel).AutoEllipsis = True
                        CType(control, LinkLabel).AutoSize = False
                    End If
                End If

                If control.GetType Is GetType(Button) Then
                    CType(control, Button).Text = mCommon.TranslateText(CType(control, Button).Text, "")
                    Dim strText As String = CType(control, Button).Text
                    CType(control, Button).Text = mCommon.TranslateText(CType(control, Button).Text, "")

                    'If the text is changed then only we set autoellipsis = true
                    If strText <> CType(control, Button).Text Then
                        CType(control, Button).AutoEllipsis = True
                    End If

                    If String.IsNullOrEmpty(CType(control, Button).Text) = False Then
                        CType(control, Button).ImageAlign = ContentAlignment.TopLeft
                    End If

                    If CType(control, Button).Image IsNot Nothing Then
                        CType(control, Button).TextAlign = ContentAlignment.MiddleCenter
                        CType(control, Button).TextImageRelation = TextImageRelation.ImageBeforeText
                    End If

                End If
                If control.GetType Is GetType(System.Windows.Forms.CheckBox) Then
                    Dim strText As String = CType(control, CheckBox).Text
                    CType(control, CheckBox).Text = mCommon.TranslateText(CType(control, CheckBox).Text, "")

                    'If the text is changed then only we set autosize = false
                    'by default controls are set as autosize=true
                    If strText <> CType(control, CheckBox).Text Then
                        CType(control, CheckBox).AutoEllipsis = True
                        CType(control, CheckBox).AutoSize = False
                    End If
                End If

                If control.GetType Is GetType(System.Windows.Forms.RadioButton) Then
                    Dim strText As String = CType(control, RadioButton).Text
                    CType(control, RadioButton).Text = mCommon.TranslateText(CType(control, RadioButton).Text, "")

                    'If the text is changed then only we set autosize = false
                    'by default controls are set as autosize=true
                    If strText <> CType(control, RadioButton).Text Then
                        CType(control, RadioButton).AutoEllipsis = True
                        CType(control, RadioButton).AutoSize = False
                    End If
                End If
                If control.GetType Is GetType(System.Windows.Forms.GroupBox) Then
                    CType(control, GroupBox).Text = mCommon.TranslateText(CType(control, GroupBox).Text, "")
                End If

                'code for translating datagridview. By default DGV do not fire the paint event on its children
                'The event handling must be handled manually by the the DataGridView class
                'With each form type control paint, only the header cell gets painted,
                'so code get executed only once per instance of control paint.
                'Only when we change the text-size of the control, then it gets painted again
                If control.GetType Is GetType(System.Windows.Forms.DataGridView) Then

                    ' The paint handler covers columns added after load. It tags each column it
                    ' translates, so later paints skip it.
                    AddHandler CType(control, DataGridView).Paint, AddressOf dgv_Paint 'Handles datagridview's paint event to translate column header cells
                    For Each col As DataGridViewColumn In CType(control, DataGridView).Columns
                        col.HeaderText = mCommon.TranslateText(col.HeaderText, "")
                    Next
                End If

                'TabControl doesn't handle its children's translation and its children's children's
                If control.GetType Is GetType(TabControl) Then
                    For Each tpChild As TabPage In CType(control, TabControl).TabPages
                        tpChild.Text = mCommon.TranslateText(tpChild.Text, "")
                        TranslateControl(tpChild)
                    Next
                End If
                If control.GetType Is GetType(CustomTabControl) Then
                    For Each tpChild As TabPage In CType(control, CustomTabControl).TabPages
                        tpChild.Text = mCommon.TranslateText(tpChild.Text, "")
                    Next
                End If

                For Each ctlChild As Control In control.Controls
                    TranslateControl(ctlChild)
                Next
            End If
        End If
    End Sub


    ''' <summary>When no entries are added in the cwfitlog file this function checks the datagridview 's columns for translation missing</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        For Each col As DataGridViewColumn In CType(sender, DataGridView).Columns
            ' A column whose Tag is Nothing compares as not translated. The Tag is overwritten
            ' with the marker, so columns must not use Tag for anything else.
            If (Not String.IsNullOrEmpty(col.HeaderText) AndAlso Not col.Tag = "Translated") Then
                col.HeaderText = mCommon.TranslateText(col.HeaderText, "")
                col.Tag = "Translated"
            End If
        Next

    End Sub

    ''' <summary>When the cwfitlog file is being populated this function checks the datagridview 's columns for translation missing</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_ColumnHeaderCellChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)

        e.Column.HeaderText = mCommon.TranslateText(e.Column.HeaderText, "")

    End Sub
    Private Sub dgv_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)

        e.Column.HeaderText = mCommon.TranslateText(e.Column.HeaderText, "")

    End Sub
    Private Sub dgv_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        For Each col As DataGridViewColumn In CType(sender, DataGridView).Columns
            col.HeaderText = mCommon.TranslateText(col.HeaderText, "")
        Next

    End Sub

    ''' <summary>
    ''' Overloads with the same signature hides Form.Show rather than overriding it. Only calls made
    ''' through a frmBaseNew-typed reference reach this tabbing logic; a call through a Form
    ''' reference shows a plain window.
    ''' </summary>
    Public Overridable Overloads Sub Show()

        If (cSession.isTabbedMain = 1) Then '' Main tab is visible
            ' The base form itself is never shown while the main window is tabbed.
            If Me.Name = "frmBaseNew" Then 'do not tab
                Exit Sub
            End If

            ' A form without a maximize box runs modally unless IsTabbingFacilitated is set.
            ' ShowDialog blocks until the form is dismissed.
            If (Me.MaximizeBox = False AndAlso IsTabbingFacilitated = False) Then
                Me.ShowDialog()
                Me.Close()
                Return

            End If

            '*************************************************************************
            'This handling is only for frmInvoice 
            'because this form calls the buildHistoryUpdated
            'function based on its owner form name
            '*************************************************************************
            If (Me.Name = "frmInvoice" AndAlso Not Me.CalritroOwner Is Nothing) Then
                If (CalritroOwner.Name = "frmRepairOrder" OrElse CalritroOwner.Name = "frmCustomerCashBack" OrElse CalritroOwner.Name = "frmConnectionView") _
                OrElse (CalritroOwner.Name = "frmManager") Then
                    MyBase.Show()
                    Exit Sub
                End If
            ElseIf (Me.Name = "frmSaleCallCentre" AndAlso Not Me.CalritroOwner Is Nothing) Then
                If (CalritroOwner.Name = "frmDealsandMatrix") Then
                    MyBase.Show()
                    Exit Sub
                End If

            ElseIf (Me.Name = "frmSearchTest" AndAlso Not Me.CalritroOwner Is Nothing) Then
                MyBase.Show()
                Exit Sub

            ElseIf (Not Me.CalritroOwner Is Nothing AndAlso Not CalritroOwner.Name = "frmMain" _
                    AndAlso Not CalritroOwner.Name = "frmMainTabbed") Then
                Me.ShowDialog()
                Me.Close()
                Exit Sub
            End If


            ' The tab is keyed by the form's Name, so there is at most one tab per form name. A
            ' second instance selects the existing tab and closes itself.
            Dim objTempTab As New TabPage()

            objTempTab.Name = Me.Name
            If (Me.Name = "frmMain") Then
                objTempTab.Text = "main"
            Else
                objTempTab.Text = MyBase.Text
            End If

            'Customer Enquiry form is the tabbed form, 
            '           If we open another form from this form we don't want to open another tab 
            If (Me.Name <> "frmCustomerCall" And Me.Name <> "frmCustomerSearchSimple") Then
                If (CType(frmMainTabbed.tcMain, TabControl).TabPages.ContainsKey(objTempTab.Name)) Then
                    CType(frmMainTabbed.tcMain, TabControl).SelectedIndex = CType(frmMainTabbed.tcMain, TabControl).TabPages.IndexOfKey(objTempTab.Name)

                    ' A frmInvoice instance that finds its tab already open is neither closed nor
                    ' shown.
                    If (Me.Name <> "frmInvoice") Then
                        '' then invoice is opened w/ a popup, so invoice state is not changed
                        'when the form is already opened and it is clicked next time, it shouldnt close without showing
                        Me.Close()

                    End If

                    Exit Sub
                End If
            Else 'Customer Enquiry entry form is the tabbed form,
                'Prevent multiple opens of this form.
                'Repeated clicks can load several instances, so each time check if this form exists and if present dispose this instance
                Dim intNoOfTimesFormIsopenDuringDbClick As Integer = 0, intProtectFromMultipleOpens As Integer = 0
                ' This form's own tab is not added yet, so any tab with the same Text means an
                ' earlier instance is already open, and this one is disposed.
                For Each TP As TabPage In CType(frmMainTabbed.tcMain, TabControl).TabPages
                    If (TP.Name = objTempTab.Name) Then
                        intNoOfTimesFormIsopenDuringDbClick += 1
                    End If
                    If (TP.Text = objTempTab.Text) Then
                        intProtectFromMultipleOpens += 1
                    End If
                Next
                If (intNoOfTimesFormIsopenDuringDbClick >= 2) Then
                    '' keep only 1 instance of the form open
                    Me.Dispose()
                    Exit Sub
                Else
                    If (intProtectFromMultipleOpens >= 1) Then 'if its 1, it means this is the 1st instance already on the screen
                        '' keep only 1 instance of the form open
                        Me.Dispose()
                        Exit Sub
                    End If
                End If
            End If

            ' Setting 1014 holds the tab limit. A missing row, a DBNull value or 0 all mean no
            ' limit, and a non-numeric value makes Convert.ToInt32 throw.
            If (cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014").Length = 0) Then
                TabFormOpen(objTempTab)
                Exit Sub
            End If

            If (DBNull.Value.Equals(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014")(0)("Value"))) Then
                TabFormOpen(objTempTab)
                Exit Sub
            End If
            Dim intTabCount As Integer = Convert.ToInt32(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014")(0)("Value").ToString())
            If (intTabCount = 0) Then
                TabFormOpen(objTempTab)
                Exit Sub
            End If
            If Not (DBNull.Value.Equals(cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID = 1014")(0)("Value"))) Then
                ' TabCount is read before this tab is added and counts every page in tcMain. With
                ' a limit of 5 and 5 pages open, the form still opens and makes 6; only the next
                ' one is refused.
                If (CType(frmMainTabbed.tcMain, TabControl).TabCount <= intTabCount) Then
                    TabFormOpen(objTempTab)
                Else
                    Me.Close()
                    MessageBox.Show("Maximum tabs opened. Please close one tab to open this tab.", "calritro", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Else
            ' Outside tab mode, fixed-border forms are shown modally, and sizable ones open
            ' maximized.
            If (cSession.isMaximised = 1) Then
                If (Me.FormBorderStyle <> FormBorderStyle.Sizable) Then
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
    ''' The tab is added before the form is reparented, and TopLevel is cleared before Parent is
    ''' set, because Windows Forms will not give a top-level form a parent control.
    ''' </summary>
    Private Sub TabFormOpen(ByVal tPage As TabPage)
        CType(frmMainTabbed.tcMain, TabControl).TabPages.Add(tPage)
        Me.TopLevel = False
        Me.Parent = tPage
        Me.StartPosition = FormStartPosition.CenterParent

        '' codeadd 20090910, transparent background for tab form
        tPage.BackColor = Color.Transparent 
        '' codeaddend   

        'If maximizebox is false there is no minimise,restore etc.
        If (Me.MaximizeBox = True OrElse IsTabbingFacilitated = True) Then
            ' OnFormClosed removes the tab only for a borderless form, so this border style is
            ' also what lets the tab be removed on close.
            Me.FormBorderStyle = FormBorderStyle.None
            Me.WindowState = FormWindowState.Maximized
        End If

        MyBase.Show()

        CType(frmMainTabbed.tcMain, TabControl).SelectedTab = tPage
        ' Load has already run during MyBase.Show and translated Text, so the tab caption is
        ' refreshed here.
        CType(frmMainTabbed.tcMain, TabControl).SelectedTab.Text = MyBase.Text

    End Sub
    ''' <summary>
    ''' The base handler runs before the tab is removed. The tab is found by the form's Name, so
    ''' closing removes the first page with that key.
    ''' </summary>
    Protected Overrides Sub OnFormClosed(ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            ' At Windows shutdown the tab control is left alone.
            If (e.CloseReason = CloseReason.WindowsShutDown) Then
                MyBase.OnFormClosed(e)
                Exit Sub
            End If

            'because we open frm using showdialog() from cleanup frm.
            If Me.Name.ToString = "frmMain" Then
                MyBase.OnFormClosed(e)
                Exit Sub

            End If

            If (cSession.isTabbedMain = 1 AndAlso Me.FormBorderStyle = FormBorderStyle.None) Then
                Dim objTempTab As New TabPage()
                objTempTab.Name = Me.Name.ToString()
                objTempTab.Text = Me.Name.ToString()


                If (CType(frmMainTabbed.tcMain, TabControl).TabPages.ContainsKey(objTempTab.Name)) Then
                    MyBase.OnFormClosed(e)

                    CType(frmMainTabbed.tcMain, TabControl).TabPages.RemoveByKey(objTempTab.Name)
                Else
                    MyBase.OnFormClosed(e)
                End If
            Else

                MyBase.OnFormClosed(e)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try

    End Sub

    Private Sub frmBase_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'XP doesn't paint properly, even with DoubleBuffered or AllowPainting on. 
        If cSession.isXP = True Then
            ' Setting MaximizeBox makes the form update its window styles from CreateParams. The
            ' toggle-and-restore therefore pushes the cleared ex style onto the window that
            ' already exists.
            IsDoubleBufferEnabled = False
            Dim prevStyle As Boolean = MaximizeBox
            MaximizeBox = True
            MaximizeBox = prevStyle
        End If
    End Sub

    Private Sub frmBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'Logout Form If no activities

        For Each frm As Form In Application.OpenForms
            ' Any idle-login form is brought forward whenever this form is activated, so it stays
            ' above it.
            If frm.Name.Contains("frmAfterIdleTimeLogin") Then
                frm.BringToFront()
            End If
        Next

    End Sub
    'For 27095
    'To allow moving of window when the header region is dragged

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Dim handled As Boolean = False
        ' &H84 is WM_NCHITTEST. Answering it with a border hit-test code lets Windows run its own
        ' resize for this borderless form. 512 is WM_MOUSEMOVE and goes through the same test.
        If m.Msg = &H84 Or m.Msg = 512 Then
            Dim sizeGripSize As Integer = 10
            Dim bounds As Size = Me.Size
            ' The low 16 bits of LParam hold x and the high 16 bits hold y, and the Point(Integer)
            ' constructor splits them that way.
            Dim p As New Point(CType(m.LParam.ToInt32, Global.System.Int32))
            Dim pc As Point = Me.PointToClient(p)

            'Implementing the ability to resize (stretch horizontally/vertically) a Form. (Window)
            Dim brcts As New Dictionary(Of UInteger, Rectangle)
            ' The keys are Win32 hit-test codes, from 10 for left through 17 for bottom right. The
            ' eight 10-pixel strips do not overlap, so dictionary order does not matter. For an
            ' 865 x 530 form, client point (860, 525) falls in the bottom-right square (855, 520,
            ' 10, 10) and returns 17.
            brcts(16UI) = New Rectangle(0, bounds.Height - sizeGripSize, sizeGripSize, sizeGripSize) 'bottom left
            brcts(15UI) = New Rectangle(sizeGripSize, bounds.Height - sizeGripSize, bounds.Width - (sizeGripSize * 2), sizeGripSize) 'bottom
            brcts(17UI) = New Rectangle(bounds.Width - sizeGripSize, bounds.Height - sizeGripSize, sizeGripSize, sizeGripSize) 'bottom right
            brcts(11UI) = New Rectangle(bounds.Width - sizeGripSize, sizeGripSize, sizeGripSize, bounds.Height - (sizeGripSize * 2)) 'right
            brcts(14UI) = New Rectangle(bounds.Width - sizeGripSize, 0, sizeGripSize, sizeGripSize) 'top right
            brcts(12UI) = New Rectangle(sizeGripSize, 0, bounds.Width - (sizeGripSize * 2), sizeGripSize) 'top
            brcts(13UI) = New Rectangle(0, 0, sizeGripSize, sizeGripSize) 'top left
            brcts(10UI) = New Rectangle(0, sizeGripSize, sizeGripSize, bounds.Height - (sizeGripSize * 2)) 'left

            For Each state As KeyValuePair(Of UInteger, Rectangle) In brcts
                ' A maximized form gets no grips, and every point falls through to the base
                ' handling.
                If WindowState <> FormWindowState.Maximized Then
                    If state.Value.Contains(pc) Then
                        m.Result = New IntPtr(CLng(state.Key))
                        handled = True
                        Exit For
                    End If
                End If
            Next
        End If

        If Not handled Then
            MyBase.WndProc(m)
        End If
    End Sub
    'For 27095

    Private Sub pbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' This tracks only clicks on pbRestore. It starts False even when Show or TabFormOpen has
    ''' already maximized the form.
    ''' </summary>
    Dim isMaximized As Boolean = False
    Private Sub pbRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRestore.Click
        If Not isMaximized Then

            Me.WindowState = FormWindowState.Maximized
            Me.pbRestore.Image = My.Resources.restore_down_new
            isMaximized = True
        Else
            Me.WindowState = FormWindowState.Normal
            Me.pbRestore.Image = My.Resources.maximize_new
            isMaximized = False
        End If
    End Sub

    Private Sub pbMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pbClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbClose.MouseEnter
        pbClose.BackColor = Color.Red
    End Sub

    Private Sub pbClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbClose.MouseLeave
        pbClose.BackColor = Color.Transparent
    End Sub

    Private Sub pbRestore_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRestore.MouseEnter
        pbRestore.BackColor = Color.Silver
    End Sub

    Private Sub pbRestore_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRestore.MouseLeave
        pbRestore.BackColor = Color.Transparent
    End Sub

    Private Sub pbMinimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMinimize.MouseEnter
        pbMinimize.BackColor = Color.Silver
    End Sub

    Private Sub pbMinimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMinimize.MouseLeave
        pbMinimize.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' These are the standard Win32 values for WM_NCLBUTTONDOWN and the caption hit-test code.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HT_CAPTION As Integer = &H2

    <DllImportAttribute("user32.dll")> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function
    <DllImportAttribute("user32.dll")> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    Private Sub pnlHead_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlHead.MouseDown
        If e.Button = MouseButtons.Left Then
            ' The panel captures the mouse on mouse down. Releasing it and sending a caption click
            ' hands the drag to Windows' own move loop. Only clicks on pnlHead itself start a
            ' move, not clicks on lblTitle or the picture boxes.
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HT_CAPTION, 0)
        End If
    End Sub
End Class
