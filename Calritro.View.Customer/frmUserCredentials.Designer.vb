<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserCredentials
    Inherits Calritro.View.Common.frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserCredentials))
        Me.txtRepassword = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gbCommunication = New System.Windows.Forms.GroupBox()
        Me.dgvRoles = New System.Windows.Forms.DataGridView()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pbPasswordStrength = New System.Windows.Forms.ProgressBar()
        Me.lblStrength = New System.Windows.Forms.Label()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.btnUnlock = New System.Windows.Forms.Button()
        Me.lblLas = New System.Windows.Forms.Label()
        Me.lblStarForPassword = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtpSdays = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdoChangePasswordNextLogon = New System.Windows.Forms.CheckBox()
        Me.rdopasswordexpirewithinDays = New System.Windows.Forms.RadioButton()
        Me.rdoPasswordNeverExpires = New System.Windows.Forms.RadioButton()
        Me.cmbdefSite = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSendLoginDetails = New System.Windows.Forms.Button()
        Me.gbCommunication.SuspendLayout()
        CType(Me.dgvRoles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtRepassword
        '
        Me.txtRepassword.Location = New System.Drawing.Point(176, 95)
        Me.txtRepassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRepassword.Name = "txtRepassword"
        Me.txtRepassword.Size = New System.Drawing.Size(255, 24)
        Me.txtRepassword.TabIndex = 11
        Me.txtRepassword.UseSystemPasswordChar = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(176, 60)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(255, 24)
        Me.txtPassword.TabIndex = 8
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(176, 25)
        Me.txtUserName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(255, 24)
        Me.txtUserName.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(20, 101)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Retype Password:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(20, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(20, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "User Name:"
        '
        'gbCommunication
        '
        Me.gbCommunication.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbCommunication.BackColor = System.Drawing.Color.Transparent
        Me.gbCommunication.Controls.Add(Me.dgvRoles)
        Me.gbCommunication.Location = New System.Drawing.Point(16, 279)
        Me.gbCommunication.Margin = New System.Windows.Forms.Padding(4)
        Me.gbCommunication.Name = "gbCommunication"
        Me.gbCommunication.Padding = New System.Windows.Forms.Padding(4)
        Me.gbCommunication.Size = New System.Drawing.Size(792, 297)
        Me.gbCommunication.TabIndex = 1
        Me.gbCommunication.TabStop = False
        Me.gbCommunication.Text = "User Groups"
        '
        'dgvRoles
        '
        Me.dgvRoles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRoles.Location = New System.Drawing.Point(8, 26)
        Me.dgvRoles.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvRoles.Name = "dgvRoles"
        Me.dgvRoles.Size = New System.Drawing.Size(776, 263)
        Me.dgvRoles.TabIndex = 1
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.BackgroundImage = CType(resources.GetObject("btnUpdate.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(164, 1)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(120, 50)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "OK"
        Me.btnUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(292, 1)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 50)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnUpdate)
        Me.Panel1.Location = New System.Drawing.Point(396, 616)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(412, 55)
        Me.Panel1.TabIndex = 0
        '
        'pbPasswordStrength
        '
        Me.pbPasswordStrength.Location = New System.Drawing.Point(456, 59)
        Me.pbPasswordStrength.Margin = New System.Windows.Forms.Padding(4)
        Me.pbPasswordStrength.Name = "pbPasswordStrength"
        Me.pbPasswordStrength.Size = New System.Drawing.Size(161, 30)
        Me.pbPasswordStrength.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbPasswordStrength.TabIndex = 12
        Me.pbPasswordStrength.Value = 1
        Me.pbPasswordStrength.Visible = False
        '
        'lblStrength
        '
        Me.lblStrength.AutoSize = True
        Me.lblStrength.BackColor = System.Drawing.Color.Transparent
        Me.lblStrength.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrength.ForeColor = System.Drawing.Color.Red
        Me.lblStrength.Location = New System.Drawing.Point(625, 65)
        Me.lblStrength.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStrength.Name = "lblStrength"
        Me.lblStrength.Size = New System.Drawing.Size(0, 17)
        Me.lblStrength.TabIndex = 13
        '
        'chkSelectAll
        '
        Me.chkSelectAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.chkSelectAll.Location = New System.Drawing.Point(24, 584)
        Me.chkSelectAll.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(82, 21)
        Me.chkSelectAll.TabIndex = 14
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = False
        '
        'btnUnlock
        '
        Me.btnUnlock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnlock.BackgroundImage = CType(resources.GetObject("btnUnlock.BackgroundImage"), System.Drawing.Image)
        Me.btnUnlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnlock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnlock.Image = My.Resources.Resources.ss_sub_override
        Me.btnUnlock.Location = New System.Drawing.Point(16, 621)
        Me.btnUnlock.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUnlock.Name = "btnUnlock"
        Me.btnUnlock.Size = New System.Drawing.Size(120, 50)
        Me.btnUnlock.TabIndex = 15
        Me.btnUnlock.Text = "UnLock"
        Me.btnUnlock.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'lblLas
        '
        Me.lblLas.BackColor = System.Drawing.Color.Transparent
        Me.lblLas.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLas.ForeColor = System.Drawing.Color.Red
        Me.lblLas.Location = New System.Drawing.Point(435, 27)
        Me.lblLas.Margin = New System.Windows.Forms.Padding(7)
        Me.lblLas.Name = "lblLas"
        Me.lblLas.Size = New System.Drawing.Size(21, 22)
        Me.lblLas.TabIndex = 16
        Me.lblLas.Text = "*"
        '
        'lblStarForPassword
        '
        Me.lblStarForPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblStarForPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStarForPassword.ForeColor = System.Drawing.Color.Red
        Me.lblStarForPassword.Location = New System.Drawing.Point(435, 63)
        Me.lblStarForPassword.Margin = New System.Windows.Forms.Padding(7)
        Me.lblStarForPassword.Name = "lblStarForPassword"
        Me.lblStarForPassword.Size = New System.Drawing.Size(21, 22)
        Me.lblStarForPassword.TabIndex = 17
        Me.lblStarForPassword.Text = "*"
        Me.lblStarForPassword.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.txtpSdays)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.rdoChangePasswordNextLogon)
        Me.GroupBox6.Controls.Add(Me.rdopasswordexpirewithinDays)
        Me.GroupBox6.Controls.Add(Me.rdoPasswordNeverExpires)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 137)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(416, 133)
        Me.GroupBox6.TabIndex = 120
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Password Policy"
        '
        'txtpSdays
        '
        Me.txtpSdays.Enabled = False
        Me.txtpSdays.Location = New System.Drawing.Point(203, 55)
        Me.txtpSdays.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpSdays.MaxLength = 3
        Me.txtpSdays.Name = "txtpSdays"
        Me.txtpSdays.Size = New System.Drawing.Size(41, 24)
        Me.txtpSdays.TabIndex = 6
        Me.txtpSdays.Text = "30"
        Me.txtpSdays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(245, 59)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 22)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Day(s)"
        '
        'rdoChangePasswordNextLogon
        '
        Me.rdoChangePasswordNextLogon.AutoSize = True
        Me.rdoChangePasswordNextLogon.Location = New System.Drawing.Point(20, 94)
        Me.rdoChangePasswordNextLogon.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoChangePasswordNextLogon.Name = "rdoChangePasswordNextLogon"
        Me.rdoChangePasswordNextLogon.Size = New System.Drawing.Size(297, 21)
        Me.rdoChangePasswordNextLogon.TabIndex = 3
        Me.rdoChangePasswordNextLogon.Text = "User to Change the Password at Next Login"
        Me.rdoChangePasswordNextLogon.UseVisualStyleBackColor = True
        '
        'rdopasswordexpirewithinDays
        '
        Me.rdopasswordexpirewithinDays.AutoSize = True
        Me.rdopasswordexpirewithinDays.Location = New System.Drawing.Point(20, 56)
        Me.rdopasswordexpirewithinDays.Margin = New System.Windows.Forms.Padding(4)
        Me.rdopasswordexpirewithinDays.Name = "rdopasswordexpirewithinDays"
        Me.rdopasswordexpirewithinDays.Size = New System.Drawing.Size(174, 21)
        Me.rdopasswordexpirewithinDays.TabIndex = 2
        Me.rdopasswordexpirewithinDays.Text = "Password Expires within"
        Me.rdopasswordexpirewithinDays.UseVisualStyleBackColor = True
        '
        'rdoPasswordNeverExpires
        '
        Me.rdoPasswordNeverExpires.AutoSize = True
        Me.rdoPasswordNeverExpires.Checked = True
        Me.rdoPasswordNeverExpires.Location = New System.Drawing.Point(20, 26)
        Me.rdoPasswordNeverExpires.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoPasswordNeverExpires.Name = "rdoPasswordNeverExpires"
        Me.rdoPasswordNeverExpires.Size = New System.Drawing.Size(175, 21)
        Me.rdoPasswordNeverExpires.TabIndex = 1
        Me.rdoPasswordNeverExpires.TabStop = True
        Me.rdoPasswordNeverExpires.Text = "Password Never Expires"
        Me.rdoPasswordNeverExpires.UseVisualStyleBackColor = True
        '
        'cmbdefSite
        '
        Me.cmbdefSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdefSite.Location = New System.Drawing.Point(560, 27)
        Me.cmbdefSite.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbdefSite.Name = "cmbdefSite"
        Me.cmbdefSite.Size = New System.Drawing.Size(240, 25)
        Me.cmbdefSite.TabIndex = 121
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(468, 30)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 17)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Default Site:"
        '
        'btnSendLoginDetails
        '
        Me.btnSendLoginDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendLoginDetails.BackgroundImage = CType(resources.GetObject("btnSendLoginDetails.BackgroundImage"), System.Drawing.Image)
        Me.btnSendLoginDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendLoginDetails.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendLoginDetails.Image = My.Resources.Resources.ss_sub_send_email
        Me.btnSendLoginDetails.Location = New System.Drawing.Point(628, 217)
        Me.btnSendLoginDetails.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSendLoginDetails.Name = "btnSendLoginDetails"
        Me.btnSendLoginDetails.Size = New System.Drawing.Size(172, 50)
        Me.btnSendLoginDetails.TabIndex = 123
        Me.btnSendLoginDetails.Text = "Send Login Details"
        Me.btnSendLoginDetails.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmUserCredentials
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 690)
        Me.Controls.Add(Me.btnSendLoginDetails)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbdefSite)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.lblStarForPassword)
        Me.Controls.Add(Me.lblLas)
        Me.Controls.Add(Me.btnUnlock)
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.lblStrength)
        Me.Controls.Add(Me.pbPasswordStrength)
        Me.Controls.Add(Me.gbCommunication)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtRepassword)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUserCredentials"
        Me.Text = "set credentials"
        Me.gbCommunication.ResumeLayout(False)
        CType(Me.dgvRoles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtRepassword As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gbCommunication As System.Windows.Forms.GroupBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pbPasswordStrength As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStrength As System.Windows.Forms.Label
    Friend WithEvents dgvRoles As System.Windows.Forms.DataGridView
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnUnlock As System.Windows.Forms.Button
    Friend WithEvents lblLas As System.Windows.Forms.Label
    Friend WithEvents lblStarForPassword As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtpSdays As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoChangePasswordNextLogon As System.Windows.Forms.CheckBox
    Friend WithEvents rdopasswordexpirewithinDays As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPasswordNeverExpires As System.Windows.Forms.RadioButton
    Friend WithEvents cmbdefSite As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSendLoginDetails As System.Windows.Forms.Button
End Class
