Imports Calritro.View.Common

''' <summary>
''' Edits the login credentials of one employee: username, password, expiry policy, forced change at
''' next logon, default site and user-group roles. All of this is held in DataSets that a caller may
''' supply through the public properties, or that the form fetches from the web service when it
''' loads. On load, LoadEmployee fills the employee DataSet and controls and calls
''' LoadEmployeePermission to bind the role grid; LoadSite then fills the site combo so the stored
''' default site can be selected. Update validates through IsValidData, asks the service whether the
''' username is free, writes the inputs into the first tblEmployee row and closes with DialogResult
''' OK, leaving the edited DataSet in EmployeeData for the caller. Unlock saves a cleared lock flag
''' straight through the service, and Send Login Details mails the typed credentials to the email
''' contacts in CommunicationContactTable.
''' </summary>
Public Class frmUserCredentials

    ''' <summary>
    ''' Employee DataSet with a tblEmployee table. An empty table means a new user throughout the
    ''' form, and its first row is the only one read and written.
    ''' </summary>
    Dim mdsEmp As DataSet
    ''' <summary>
    ''' Role DataSet whose tblEmployeeRole rows carry an Allowed flag bound to the grid's checkbox
    ''' column. When it has rows, IsValidData requires at least one Allowed row.
    ''' </summary>
    Dim mdsEmpRole As DataSet
    ''' <summary>
    ''' View over tblEmployeeRole's DefaultView, shared by the grid binding and Select All, so
    ''' toggling through it changes only the rows that pass its filter.
    ''' </summary>
    Dim dvSearchDataPer As New DataView
    ''' <summary>
    ''' Set from bAccountLocked in LoadEmployee and cleared by Unlock; EnableUnlock reads it to
    ''' decide the button state.
    ''' </summary>
    Dim isLockedUser As Boolean = False
    ''' <summary>
    ''' A value of -1 marks a new user. The property setter maps 0 to -1, so either value means new.
    ''' </summary>
    Private iEmployeeID As Integer = -1
    ''' <summary>
    ''' Read from system settings in the load handler. When True, the change-password-at-next-logon
    ''' option is forced on and disabled.
    ''' </summary>
    Private bAllowDealerLoginToMainSystem As Boolean = False
    ''' <summary>
    ''' Contact rows for the employee. Rows with CommunicationTypeID 3 supply the addresses for Send
    ''' Login Details; the form never fills this itself.
    ''' </summary>
    Private dtCommunicationContact As DataTable

    Public Property EmployeeID() As Integer
        Get
            Return iEmployeeID
        End Get
        Set(ByVal Value As Integer)
            ' Example: assigning 0 stores -1 and assigning 42 stores 42, so LoadEmployee's "below
            ' 1" test treats 0 and -1 alike as a new user.
            iEmployeeID = IIf(Value = 0, -1, Value)
        End Set
    End Property

    ''' <summary>
    ''' When a caller sets this before the form loads, LoadEmployee uses it instead of calling the
    ''' service. After Update or Unlock it holds the edited or saved row.
    ''' </summary>
    Public Property EmployeeData() As DataSet
        Get
            Return mdsEmp
        End Get
        Set(ByVal value As DataSet)
            mdsEmp = value
        End Set
    End Property

    ''' <summary>
    ''' Pre-set role data skips the EmployeeRole service call. The grid edits these rows in place,
    ''' so the caller sees the Allowed changes through this property.
    ''' </summary>
    Public Property EmployeePermissionData() As DataSet
        Get
            Return mdsEmpRole
        End Get
        Set(ByVal value As DataSet)
            mdsEmpRole = value
        End Set
    End Property

    Public Property CommunicationContactTable() As DataTable
        Get
            Return dtCommunicationContact
        End Get
        Set(ByVal value As DataTable)
            dtCommunicationContact = value
        End Set
    End Property

    Private Sub frmLeadNewContactCorporate_Load(sender As System.Object, _
                                          e As System.EventArgs) Handles MyBase.Load
        ' LoadEmployee must run first: it fills mdsEmp, which the default-site lookup below reads,
        ' and it binds the role grid.
        LoadEmployee()
        ' The site combo has to be bound before SelectedValue is assigned below, or there would be
        ' no items for the stored site to match.
        LoadSite()

        ' Falls back to 0 when there is no DataSet, no employee row, or a null DefaultSiteID.
        If Not mdsEmp Is Nothing Then
            If mdsEmp.Tables("tblEmployee").Rows.Count > 0 Then
                If (IsDBNull(mdsEmp.Tables("tblEmployee").Rows(0).Item("DefaultSiteID"))) Then
                    cmbdefSite.SelectedValue = 0
                Else
                    cmbdefSite.SelectedValue = Convert.ToInt32(mdsEmp.Tables("tblEmployee").Rows(0).Item("DefaultSiteID"))
                End If
            Else
                cmbdefSite.SelectedValue = 0
            End If
        Else
            cmbdefSite.SelectedValue = 0
        End If

        ' The setting's Value is converted implicitly to Boolean. If the setting row is absent,
        ' the flag keeps its False default.
        If cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=1065").Length > 0 Then bAllowDealerLoginToMainSystem = cSession.SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=1065")(0).Item("Value")

        ' This runs after LoadEmployee, so it overrides the stored bChangePasswordNextLogin, and
        ' disabling the control keeps the user from clearing it.
        If bAllowDealerLoginToMainSystem Then
            rdoChangePasswordNextLogon.Enabled = False
            rdoChangePasswordNextLogon.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Grades the password live. Empty hides the bar. Fewer than 6 characters, no digit, or no
    ''' letter is low (10). A letter plus two or more digits is high (100), and a letter plus one
    ''' digit is medium (50). Examples: "abc12" is low on length, "abcde1" is medium, "abcd12" is
    ''' high.
    ''' </summary>
    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        If Not String.IsNullOrEmpty(txtPassword.Text) Then
            pbPasswordStrength.Visible = True

            If (txtPassword.Text.Length < 6) Then
                lblStrength.ForeColor = Color.Red
                lblStrength.Text = mCommon.TranslateText("strength : low")
                pbPasswordStrength.Value = 10
            Else
                Dim regPattern As String = ".*[0-9].*"
                Dim regExp As Object = System.Text.RegularExpressions.Regex.Match(txtPassword.Text, regPattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If Not regExp.Success Then
                    lblStrength.ForeColor = Color.Red
                    lblStrength.Text = mCommon.TranslateText("strength : low")
                    pbPasswordStrength.Value = 10
                Else
                    regPattern = ".*[a-zA-Z].*"
                    regExp = System.Text.RegularExpressions.Regex.Match(txtPassword.Text, regPattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If Not regExp.Success Then
                        lblStrength.ForeColor = Color.Red
                        lblStrength.Text = mCommon.TranslateText("strength : low")
                        pbPasswordStrength.Value = 10
                    Else
                        ' Needs two digits anywhere, not necessarily adjacent: "a1b2cd" matches
                        ' because the wildcards span the letters between them.
                        regPattern = ".*[0-9].*[0-9].*"
                        regExp = System.Text.RegularExpressions.Regex.Match(txtPassword.Text, regPattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                        If regExp.Success Then
                            lblStrength.ForeColor = Color.SeaGreen
                            lblStrength.Text = mCommon.TranslateText("strength : high")
                            pbPasswordStrength.Value = 100
                        Else
                            lblStrength.ForeColor = Color.DarkOrange
                            lblStrength.Text = mCommon.TranslateText("strength : medium")
                            pbPasswordStrength.Value = 50
                        End If
                    End If
                End If
            End If
        Else
            lblStrength.Text = ""
            pbPasswordStrength.Value = 0
            pbPasswordStrength.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns an empty string when every check passes, otherwise the message of the first failed
    ''' check; callers show that message and stop. A blank password is accepted for an existing
    ''' user, keeping the stored one, but refused when tblEmployee has no rows.
    ''' </summary>
    Private Function IsValidData() As String
        Dim retValue As String = ""
        If String.IsNullOrEmpty(txtUserName.Text.Trim) Then
            retValue = "Username cannot be blank"
            Return retValue
        End If

        If Not String.IsNullOrEmpty(txtPassword.Text.Trim) Then
            ' The length test uses the untrimmed text while the digit, letter and match tests
            ' trim, so surrounding spaces count toward the six characters.
            If (txtPassword.Text.Length < 6) Then
                retValue = "Passwords should contain at least 6 characters"
                Return retValue
            End If
            Dim regPattern As String = ".*[0-9].*"
            Dim regExp As Object = System.Text.RegularExpressions.Regex.Match(txtPassword.Text.Trim, regPattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not regExp.Success Then
                retValue = "Passwords should contain at least 1 number"
                Return retValue
            End If

            regPattern = ".*[a-zA-Z].*"
            regExp = System.Text.RegularExpressions.Regex.Match(txtPassword.Text.Trim, regPattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not regExp.Success Then
                retValue = "Passwords should contain at least 1 character"
                Return retValue
            End If

            ' Both boxes are compared after trimming, so entries that differ only in surrounding
            ' spaces count as matching.
            If txtPassword.Text.Trim <> txtRepassword.Text.Trim Then
                retValue = "Passwords do not match"
                Return retValue
            End If
        Else
            If (Not mdsEmp Is Nothing AndAlso mdsEmp.Tables.Count > 0 AndAlso mdsEmp.Tables(0).Rows.Count <= 0) Then
                retValue = "Password cannot be blank for a new user"
                Return retValue
            End If

        End If
        ' Val returns 0 for empty or non-numeric text, so a blank days box fails here whenever the
        ' expiring option is chosen.
        If rdopasswordexpirewithinDays.Checked And Val(txtpSdays.Text & "") <= 0 Then
            retValue = "Please enter password expires days."
            Return retValue
        End If

        ' Skipped when the role DataSet is missing or has no rows. IsNull(Allowed,0) counts a null
        ' Allowed as not selected.
        If (Not mdsEmpRole Is Nothing AndAlso mdsEmpRole.Tables.Count > 0 AndAlso mdsEmpRole.Tables(0).Rows.Count > 0) Then
            If mdsEmpRole.Tables("tblEmployeeRole").Select("IsNull(Allowed,0) =1").Length < 1 Then
                retValue = "Select at least one User Group"
                Return retValue
            End If
        End If

        Return retValue
    End Function

    ''' <summary>
    ''' Fetches roles only when mdsEmpRole was not supplied, then filters, sorts and binds them to
    ''' the grid. The result is set True only after a successful service call, and LoadEmployee does
    ''' not use it.
    ''' </summary>
    Private Function LoadEmployeePermission() As Boolean
        Try
            Dim iEmployeeID As Integer = Me.iEmployeeID

            If mdsEmpRole Is Nothing OrElse Not (mdsEmpRole.Tables.Count >= 1) Then
                ' This local holds only the authentication header built from the session login.
                ' Assigning it to Common.oWS attaches those credentials to the shared service
                ' proxy before the call.
                Dim oWS As New Calritro.View.Common.ws.cCalritroAuthentication

                oWS.UserName = cSession.UserName
                oWS.Password = cSession.Password
                Common.oWS.cCalritroAuthenticationValue = oWS

                Dim dsTemp As DataSet

                Try
                    dsTemp = Common.oWS.EmployeeRole(iEmployeeID, cSession.DealerCode)
                    LoadEmployeePermission = True
                Catch ex As System.Web.Services.Protocols.SoapException
                    ' SOAP faults are recognised by their message text. Any other exception is
                    ' rethrown here and then reported by the outer handler.
                    If ex.Message.Contains("Authentication failed") Then
                        MessageBox.Show("Authentication failed", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ElseIf ex.Message.Contains("Please supply credentials") Then
                        MessageBox.Show("Please supply credentials", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                    LoadEmployeePermission = False
                    Exit Function
                Catch ex As Exception
                    Throw ex
                End Try

                mdsEmpRole = dsTemp
            End If

            ' The row filter and sort are set on the table's DefaultView itself, so they persist
            ' when the same view is fetched again below and bound; only rows with UserGroupTypeID
            ' 2 are shown.
            dvSearchDataPer = mdsEmpRole.Tables("tblEmployeeRole").DefaultView
            dvSearchDataPer.RowFilter = "UserGroupTypeID=2"
            mdsEmpRole.Tables("tblEmployeeRole").DefaultView.Sort = "Name"
            mCommon.GridStyling(dgvRoles)

            With dgvRoles
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                ' With automatic generation off, only the three columns added below appear: a
                ' checkbox for Allowed, then Name and Description.
                .AutoGenerateColumns = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .AllowUserToResizeColumns = False
                .RowHeadersWidth = 22
                With .Columns
                    .Clear()
                    .Add(mCommon.AddDataGridViewColumn("", "Allowed", 18, DataGridViewContentAlignment.MiddleLeft, False, mCommon.GridColumnType.CheckBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
                    .Add(mCommon.AddDataGridViewColumn("Role", "Name", 250, DataGridViewContentAlignment.MiddleLeft, True, mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
                    .Add(mCommon.AddDataGridViewColumn("Description", "Description", 280, DataGridViewContentAlignment.MiddleLeft, True, mCommon.GridColumnType.TextBox, "", Nothing, Nothing, "", "", DataGridViewColumnSortMode.Automatic, 0, Nothing, False, -1, True, 0, Nothing, False))
                End With
            End With

            dvSearchDataPer = mdsEmpRole.Tables("tblEmployeeRole").DefaultView
            ' Editing is allowed so the Allowed checkbox can be toggled, but rows cannot be added
            ' or removed through the grid.
            With dvSearchDataPer
                .AllowDelete = False
                .AllowEdit = True
                .AllowNew = False
            End With
            dgvRoles.DataSource = dvSearchDataPer

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Fetches the employee when mdsEmp was not supplied, sets control states, binds roles, copies
    ''' the first tblEmployee row into the controls and finally refreshes the unlock button. A SOAP
    ''' fault shows a message and returns False before any control is touched; other exceptions are
    ''' rethrown to the caller.
    ''' </summary>
    Private Function LoadEmployee() As Boolean
        Dim iEmployeeID As Integer = Me.iEmployeeID

        If mdsEmp Is Nothing OrElse Not (mdsEmp.Tables.Count >= 1) Then
            Dim oWS As New Calritro.View.Common.ws.cCalritroAuthentication

            oWS.UserName = cSession.UserName
            oWS.Password = cSession.Password
            Common.oWS.cCalritroAuthenticationValue = oWS

            Dim dsTemp As DataSet

            Try
                dsTemp = Common.oWS.GetEmployeeList(iEmployeeID, False, cSession.DealerCode)
                LoadEmployee = True
            Catch ex As System.Web.Services.Protocols.SoapException
                If ex.Message.Contains("Authentication failed") Then
                    MessageBox.Show("Authentication failed", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ElseIf ex.Message.Contains("Please supply credentials") Then
                    MessageBox.Show("Please supply credentials", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                LoadEmployee = False
                Exit Function
            Catch ex As Exception
                Throw ex
            End Try

            mdsEmp = dsTemp

        End If

        ' The username can be typed only for a new user (ID below 1); an existing user's name
        ' cannot be edited.
        If iEmployeeID < 1 Then
            txtUserName.Enabled = True
        Else
            txtUserName.Enabled = False
        End If
        ' An empty tblEmployee marks a new user, for whom a password is mandatory, as IsValidData
        ' enforces; the star signals this.
        If Not mdsEmp Is Nothing AndAlso mdsEmp.Tables.Count > 0 AndAlso mdsEmp.Tables(0).Rows.Count <= 0 Then
            lblStarForPassword.Visible = True
        End If

        ' Roles are bound for new and existing users alike, before the employee row is checked.
        LoadEmployeePermission()
        If Not (mdsEmp.Tables("tblEmployee").Rows.Count = 0) Then
            txtUserName.Text = mdsEmp.Tables("tblEmployee").Rows(0)("UserName")
            ' A null flag in the row is read as False here and in the checks below.
            isLockedUser = IIf(IsDBNull(mdsEmp.Tables("tblEmployee").Rows(0)("bAccountLocked")), False, mdsEmp.Tables("tblEmployee").Rows(0)("bAccountLocked"))
            If IIf(IsDBNull(mdsEmp.Tables("tblEmployee").Rows(0)("bPasswordSettoExpire")), False, mdsEmp.Tables("tblEmployee").Rows(0)("bPasswordSettoExpire")) Then
                rdoPasswordNeverExpires.Checked = False
            Else
                rdoPasswordNeverExpires.Checked = True
            End If
            If IIf(IsDBNull(mdsEmp.Tables("tblEmployee").Rows(0)("bChangePasswordNextLogin")), False, mdsEmp.Tables("tblEmployee").Rows(0)("bChangePasswordNextLogin")) Then
                rdoChangePasswordNextLogon.Checked = True
            Else
                rdoChangePasswordNextLogon.Checked = False
            End If

            If IIf(IsDBNull(mdsEmp.Tables("tblEmployee").Rows(0)("bPasswordSettoExpire")), False, mdsEmp.Tables("tblEmployee").Rows(0)("bPasswordSettoExpire")) Then
                rdopasswordexpirewithinDays.Checked = True
                ' A null day count shows 30, the same default used when expiry is off.
                txtpSdays.Text = IIf(IsDBNull(mdsEmp.Tables("tblEmployee").Rows(0)("PasswordExpiringDays")), 30, mdsEmp.Tables("tblEmployee").Rows(0)("PasswordExpiringDays"))
            Else
                rdopasswordexpirewithinDays.Checked = False
                txtpSdays.Text = 30
            End If

        End If

        ' Must run last, because it depends on isLockedUser, which is set just above.
        EnableUnlock()
    End Function

    Private Sub btnCancel_Click(sender As System.Object, _
                                e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub chkSelectAll_CheckedChanged(sender As System.Object, _
                                         e As System.EventArgs) Handles chkSelectAll.Click
        ' Only rows that pass the view's UserGroupTypeID=2 filter are changed. The box's own text
        ' then flips to offer the opposite action.
        For Each rowView As DataRowView In dvSearchDataPer
            rowView.Row("Allowed") = chkSelectAll.Checked
        Next
        If chkSelectAll.Checked Then
            chkSelectAll.Text = mCommon.TranslateText("Deselect All")
        Else
            chkSelectAll.Text = mCommon.TranslateText("Select All")
        End If
    End Sub

    Private Sub btnUpdate_Click(sender As System.Object, _
                                e As System.EventArgs) Handles btnUpdate.Click
        Try
            Dim strIsValidMsg As String
            strIsValidMsg = IsValidData()
            ' Validation has two stages: the local checks, then a service check that the username
            ' is free.
            If strIsValidMsg.Trim = "" Then
                With mdsEmp
                    If mdsEmp.Tables("tblEmployee").Rows.Count = 0 Then
                        ' A new user's name is checked with ID 0. An existing user's name is
                        ' checked only when it changed, passing that user's EmployeeID.
                        If oWS.IsUserNameExist(0, Trim(txtUserName.Text), cSession.DealerCode) Then strIsValidMsg = "Username already exist"
                    Else
                        If mdsEmp.Tables("tblEmployee").Rows(0).Item("UserName") <> Trim(txtUserName.Text) Then
                            If oWS.IsUserNameExist(mdsEmp.Tables("tblEmployee").Rows(0).Item("EmployeeID"), Trim(txtUserName.Text), cSession.DealerCode) Then strIsValidMsg = "Username already exist"
                        End If
                    End If
                    If strIsValidMsg.Trim() = "" Then
                        ' Equivalent to: mdsEmp exists, has a table, and its first table is empty.
                        ' A blank row is then added so that row 0 below always exists.
                        If Not (mdsEmp Is Nothing OrElse Not (mdsEmp.Tables.Count > 0 AndAlso mdsEmp.Tables(0).Rows.Count <= 0)) Then
                            mdsEmp.Tables("tblEmployee").Rows.Add(mdsEmp.Tables("tblEmployee").NewRow)
                        End If

                        ' Writes go into the in-memory row only; nothing is sent to the service
                        ' here, so the caller must read EmployeeData after a DialogResult of OK.
                        mdsEmp.Tables("tblEmployee").Rows(0)("EmployeeID") = iEmployeeID
                        mdsEmp.Tables("tblEmployee").Rows(0)("UserName") = txtUserName.Text
                        ' If neither expiry option is checked, both expiry fields keep their
                        ' previous values.
                        If (rdoPasswordNeverExpires.Checked) Then
                            mdsEmp.Tables("tblEmployee").Rows(0)("bPasswordSettoExpire") = 0
                            mdsEmp.Tables("tblEmployee").Rows(0)("PasswordExpiringDays") = 0
                        ElseIf (rdopasswordexpirewithinDays.Checked) Then
                            mdsEmp.Tables("tblEmployee").Rows(0)("PasswordExpiringDays") = txtpSdays.Text
                            mdsEmp.Tables("tblEmployee").Rows(0)("bPasswordSettoExpire") = 1

                        End If
                        If (rdoChangePasswordNextLogon.Checked) Then
                            mdsEmp.Tables("tblEmployee").Rows(0)("bChangePasswordNextLogin") = 1
                        Else
                            mdsEmp.Tables("tblEmployee").Rows(0)("bChangePasswordNextLogin") = 0
                        End If

                        ' A blank password leaves the stored value untouched. Otherwise the
                        ' trimmed text is stored after Common.EncodePassword.
                        If txtPassword.Text.Trim <> "" Then
                            mdsEmp.Tables("tblEmployee").Rows(0)("Password") = Common.EncodePassword(Trim(txtPassword.Text))
                        End If

                        mdsEmp.Tables("tblEmployee").Rows(0)("DefaultSiteID") = cmbdefSite.SelectedValue
                        Me.DialogResult = Windows.Forms.DialogResult.OK

                        Me.Close()
                    Else
                        MessageBox.Show(strIsValidMsg, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If

                End With
            Else
                MessageBox.Show(strIsValidMsg, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If


        Catch ex As Exception
            ' Any exception, including one from the username check, is shown and leaves the form
            ' open.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks at once through the service, separately from Update. It copies the employee's
    ''' matching row into a new DataSet, clears bAccountLocked, saves it, and replaces mdsEmp with
    ''' what EmployeeSave returns.
    ''' </summary>
    Private Sub btnUnlock_Click(sender As System.Object, _
                                e As System.EventArgs) Handles btnUnlock.Click
        Try
            Dim dsTemp As New DataSet
            isLockedUser = False

            ' If no row matches the current EmployeeID, the checks below skip the save and the
            ' message.
            dsTemp.Merge(mdsEmp.Tables("tblEmployee").Select("EmployeeID=" & iEmployeeID))
            If Not dsTemp Is Nothing AndAlso dsTemp.Tables.Count > 0 Then
                If dsTemp.Tables("tblEmployee").Rows.Count > 0 Then
                    dsTemp.Tables("tblEmployee").Rows(0)("bAccountLocked") = isLockedUser
                    dsTemp = Common.oWS.EmployeeSave(dsTemp, cSession.DealerCode)
                    ' After this, EmployeeData returns the DataSet the service sent back.
                    mdsEmp = dsTemp
                    MsgBox("Unlocked successfully.", MsgBoxStyle.Information, "calritro connect")
                    ' isLockedUser is now False, so this disables the button.
                    EnableUnlock()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The unlock button is enabled only when the logged-in employee holds right 203 at read-add
    ''' level and the loaded account is locked.
    ''' </summary>
    Private Sub EnableUnlock()
        If frmUserRightsValidate.VerifyUserRight(203, _
                                          UserAccessRight.AccessLevelReadAdd, _
                                          cSession.LogedInEmployeeID, _
                                          False) Then
            If isLockedUser Then
                btnUnlock.Enabled = True
            Else
                btnUnlock.Enabled = False
            End If
        Else
            btnUnlock.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The day count can be edited only while the expiring option is selected.
    ''' </summary>
    Private Sub rdopasswordexpirewithinDays_CheckedChanged(sender As Object, e As EventArgs) Handles rdopasswordexpirewithinDays.CheckedChanged
        Try
            If rdopasswordexpirewithinDays.Checked Then
                txtpSdays.Enabled = True
            Else
                txtpSdays.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtpSdays_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtpSdays.KeyPress
        ' Lets only digits and backspace (character code 8) be typed, so Val in IsValidData
        ' normally sees a plain number.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8)
    End Sub
    ''' <summary>
    ''' Binds tblSite with Name shown and SiteID as the value that DefaultSiteID is matched against.
    ''' Any failure is shown and leaves the combo unbound.
    ''' </summary>
    Private Sub LoadSite()
        Try
            Dim dsSite As DataSet = Common.oWS.SiteList(0, cSession.DealerCode)
            With cmbdefSite
                .DisplayMember = "Name"
                .ValueMember = "SiteID"
                .DataSource = dsSite.Tables("tblSite")
                .SelectedIndex = 0
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Mails the typed username and confirmation password to the employee's email contacts. Unlike
    ''' Update, both password boxes must be filled, because the mail carries the password text
    ''' itself.
    ''' </summary>
    Private Sub btnSendLoginDetails_Click(sender As System.Object, e As System.EventArgs) Handles btnSendLoginDetails.Click

        Try
            Dim sentMail As Boolean = False
            Dim strIsValidMsg As String = IsValidData()

            If txtPassword.Text = "" Or txtRepassword.Text = "" Then
                MessageBox.Show("Please enter the password and confirmation password.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' IsValidData already ran above, but its message is shown only once both boxes are
            ' known to be filled.
            If strIsValidMsg.Trim <> "" Then
                MessageBox.Show(strIsValidMsg, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If Not IsDBNull(dtCommunicationContact) Then
                Dim oWS As New Calritro.View.Common.ws.cCalritroAuthentication
                oWS.UserName = Calritro.View.Common.cSession.UserName
                oWS.Password = Calritro.View.Common.cSession.Password
                Common.oWS.cCalritroAuthenticationValue = oWS


                Dim cMail As New Calritro.View.Common.cMail
                Dim ds As DataSet = Calritro.View.Common.cSession.EmployeeData
                Dim eMailAddress As String = ""

                ' Example: two type-3 rows holding addresses A and B give "A,B," with a trailing
                ' comma; rows with null or empty data are skipped.
                If dtCommunicationContact.Select("CommunicationTypeID=3").Length > 0 Then
                    Dim i As Integer
                    Dim emailTo As String
                    For i = 0 To dtCommunicationContact.Select("CommunicationTypeID=3").Length - 1
                        emailTo = ""
                        emailTo = IIf(IsDBNull(dtCommunicationContact.Select("CommunicationTypeID=3")(i).Item("CommunicationData")), "", dtCommunicationContact.Select("CommunicationTypeID=3")(i).Item("CommunicationData"))
                        If emailTo.Length > 0 Then
                            emailTo &= ","
                            eMailAddress &= emailTo
                        End If
                    Next
                    ' The extra columns are added to the session's EmployeeData table, not to
                    ' mdsEmp, and stay on it after this call; its row 0 carries the mail fields.
                    If Not ds.Tables("tblEmployee").Columns.Contains("ToEmailAddress") Then
                        Dim col As DataColumn = New DataColumn("ToEmailAddress", Type.GetType("System.String"))
                        ds.Tables("tblEmployee").Columns.Add(col)
                    End If

                    If Not ds.Tables("tblEmployee").Columns.Contains("DealerLoginPassword") Then
                        Dim col As DataColumn = New DataColumn("DealerLoginPassword", Type.GetType("System.String"))
                        ds.Tables("tblEmployee").Columns.Add(col)
                    End If

                    If Not ds.Tables("tblEmployee").Columns.Contains("DealerLoginUsername") Then
                        Dim col As DataColumn = New DataColumn("DealerLoginUsername", Type.GetType("System.String"))
                        ds.Tables("tblEmployee").Columns.Add(col)
                    End If

                    ds.Tables("tblEmployee").Rows(0)("ToEmailAddress") = eMailAddress
                    ds.Tables("tblEmployee").Rows(0)("DealerLoginPassword") = txtRepassword.Text
                    ds.Tables("tblEmployee").Rows(0)("DealerLoginUsername") = txtUserName.Text

                Else
                    MessageBox.Show("There is no any email address to send.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                sentMail = cMail.Send(cMail.enumMailType.SendDealerLoginDetails, ds, False, "", "", Nothing, "", Nothing, "", True, False, "", False)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
