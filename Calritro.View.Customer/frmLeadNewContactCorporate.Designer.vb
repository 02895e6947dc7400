<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLeadNewContactCorporate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLeadNewContactCorporate))
        Me.gbContact = New System.Windows.Forms.GroupBox()
        Me.dtpDateOfBirth = New System.Windows.Forms.DateTimePicker()
        Me.chkActive = New System.Windows.Forms.CheckBox()
        Me.btnSetCredentials = New System.Windows.Forms.Button()
        Me.chkAllowAccessToPortal = New System.Windows.Forms.CheckBox()
        Me.cboContactCategory = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkIsDecisionMaker = New System.Windows.Forms.CheckBox()
        Me.chkMainContact = New System.Windows.Forms.CheckBox()
        Me.lblBirthday = New System.Windows.Forms.Label()
        Me.txtDesignation = New System.Windows.Forms.TextBox()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.cmbTitle = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblLas = New System.Windows.Forms.Label()
        Me.lblStarForLastName = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbCommunication = New System.Windows.Forms.GroupBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.dgvCommunication = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gbContact.SuspendLayout()
        Me.gbCommunication.SuspendLayout()
        CType(Me.dgvCommunication, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbContact
        '
        Me.gbContact.BackColor = System.Drawing.Color.Transparent
        Me.gbContact.Controls.Add(Me.dtpDateOfBirth)
        Me.gbContact.Controls.Add(Me.chkActive)
        Me.gbContact.Controls.Add(Me.btnSetCredentials)
        Me.gbContact.Controls.Add(Me.chkAllowAccessToPortal)
        Me.gbContact.Controls.Add(Me.cboContactCategory)
        Me.gbContact.Controls.Add(Me.Label6)
        Me.gbContact.Controls.Add(Me.chkIsDecisionMaker)
        Me.gbContact.Controls.Add(Me.chkMainContact)
        Me.gbContact.Controls.Add(Me.lblBirthday)
        Me.gbContact.Controls.Add(Me.txtDesignation)
        Me.gbContact.Controls.Add(Me.txtLastName)
        Me.gbContact.Controls.Add(Me.txtFirstName)
        Me.gbContact.Controls.Add(Me.cmbTitle)
        Me.gbContact.Controls.Add(Me.Label4)
        Me.gbContact.Controls.Add(Me.Label3)
        Me.gbContact.Controls.Add(Me.Label2)
        Me.gbContact.Controls.Add(Me.Label1)
        Me.gbContact.Controls.Add(Me.lblLas)
        Me.gbContact.Controls.Add(Me.lblStarForLastName)
        Me.gbContact.Controls.Add(Me.Label7)
        Me.gbContact.Controls.Add(Me.Label8)
        Me.gbContact.Location = New System.Drawing.Point(12, 12)
        Me.gbContact.Name = "gbContact"
        Me.gbContact.Size = New System.Drawing.Size(484, 218)
        Me.gbContact.TabIndex = 0
        Me.gbContact.TabStop = False
        Me.gbContact.Text = "Contacts"
        '
        'dtpDateOfBirth
        '
        Me.dtpDateOfBirth.Checked = False
        Me.dtpDateOfBirth.CustomFormat = "dd/MMM/yyyy"
        Me.dtpDateOfBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOfBirth.Location = New System.Drawing.Point(154, 147)
        Me.dtpDateOfBirth.Name = "dtpDateOfBirth"
        Me.dtpDateOfBirth.ShowCheckBox = True
        Me.dtpDateOfBirth.Size = New System.Drawing.Size(104, 21)
        Me.dtpDateOfBirth.TabIndex = 324
        '
        'chkActive
        '
        Me.chkActive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkActive.AutoSize = True
        Me.chkActive.Location = New System.Drawing.Point(275, 199)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkActive.Size = New System.Drawing.Size(56, 17)
        Me.chkActive.TabIndex = 323
        Me.chkActive.Text = "Active"
        Me.chkActive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkActive.UseVisualStyleBackColor = True
        '
        'btnSetCredentials
        '
        Me.btnSetCredentials.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetCredentials.BackgroundImage = CType(resources.GetObject("btnSetCredentials.BackgroundImage"), System.Drawing.Image)
        Me.btnSetCredentials.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetCredentials.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetCredentials.Image = CType(resources.GetObject("btnSetCredentials.Image"), System.Drawing.Image)
        Me.btnSetCredentials.Location = New System.Drawing.Point(374, 174)
        Me.btnSetCredentials.Name = "btnSetCredentials"
        Me.btnSetCredentials.Size = New System.Drawing.Size(104, 38)
        Me.btnSetCredentials.TabIndex = 322
        Me.btnSetCredentials.Text = "Set Credentials"
        Me.btnSetCredentials.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSetCredentials.Visible = False
        '
        'chkAllowAccessToPortal
        '
        Me.chkAllowAccessToPortal.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAllowAccessToPortal.Location = New System.Drawing.Point(6, 199)
        Me.chkAllowAccessToPortal.Name = "chkAllowAccessToPortal"
        Me.chkAllowAccessToPortal.Size = New System.Drawing.Size(162, 17)
        Me.chkAllowAccessToPortal.TabIndex = 321
        Me.chkAllowAccessToPortal.Text = "Allow Access to Portal"
        Me.chkAllowAccessToPortal.UseVisualStyleBackColor = True
        Me.chkAllowAccessToPortal.Visible = False
        '
        'cboContactCategory
        '
        Me.cboContactCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContactCategory.FormattingEnabled = True
        Me.cboContactCategory.Location = New System.Drawing.Point(154, 119)
        Me.cboContactCategory.Name = "cboContactCategory"
        Me.cboContactCategory.Size = New System.Drawing.Size(177, 21)
        Me.cboContactCategory.TabIndex = 320
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 13)
        Me.Label6.TabIndex = 319
        Me.Label6.Text = "Contact Category:"
        '
        'chkIsDecisionMaker
        '
        Me.chkIsDecisionMaker.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIsDecisionMaker.Location = New System.Drawing.Point(6, 176)
        Me.chkIsDecisionMaker.Name = "chkIsDecisionMaker"
        Me.chkIsDecisionMaker.Size = New System.Drawing.Size(162, 17)
        Me.chkIsDecisionMaker.TabIndex = 4
        Me.chkIsDecisionMaker.Text = "Is Decision Maker ?"
        Me.chkIsDecisionMaker.UseVisualStyleBackColor = True
        '
        'chkMainContact
        '
        Me.chkMainContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMainContact.AutoSize = True
        Me.chkMainContact.Location = New System.Drawing.Point(374, 13)
        Me.chkMainContact.Name = "chkMainContact"
        Me.chkMainContact.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkMainContact.Size = New System.Drawing.Size(89, 17)
        Me.chkMainContact.TabIndex = 3
        Me.chkMainContact.Text = "Main Contact"
        Me.chkMainContact.UseVisualStyleBackColor = True
        '
        'lblBirthday
        '
        Me.lblBirthday.AutoSize = True
        Me.lblBirthday.BackColor = System.Drawing.Color.Transparent
        Me.lblBirthday.Location = New System.Drawing.Point(6, 153)
        Me.lblBirthday.Name = "lblBirthday"
        Me.lblBirthday.Size = New System.Drawing.Size(72, 13)
        Me.lblBirthday.TabIndex = 315
        Me.lblBirthday.Text = "Date of Birth:"
        '
        'txtDesignation
        '
        Me.txtDesignation.Location = New System.Drawing.Point(154, 92)
        Me.txtDesignation.Name = "txtDesignation"
        Me.txtDesignation.Size = New System.Drawing.Size(309, 21)
        Me.txtDesignation.TabIndex = 11
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(154, 65)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(309, 21)
        Me.txtLastName.TabIndex = 8
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(154, 38)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(309, 21)
        Me.txtFirstName.TabIndex = 5
        '
        'cmbTitle
        '
        Me.cmbTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTitle.FormattingEnabled = True
        Me.cmbTitle.Location = New System.Drawing.Point(154, 11)
        Me.cmbTitle.Name = "cmbTitle"
        Me.cmbTitle.Size = New System.Drawing.Size(121, 21)
        Me.cmbTitle.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Designation:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Last Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "First Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Title:"
        '
        'lblLas
        '
        Me.lblLas.BackColor = System.Drawing.Color.Transparent
        Me.lblLas.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLas.ForeColor = System.Drawing.Color.Red
        Me.lblLas.Location = New System.Drawing.Point(462, 40)
        Me.lblLas.Margin = New System.Windows.Forms.Padding(5)
        Me.lblLas.Name = "lblLas"
        Me.lblLas.Size = New System.Drawing.Size(16, 17)
        Me.lblLas.TabIndex = 6
        Me.lblLas.Text = "*"
        '
        'lblStarForLastName
        '
        Me.lblStarForLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblStarForLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStarForLastName.ForeColor = System.Drawing.Color.Red
        Me.lblStarForLastName.Location = New System.Drawing.Point(462, 67)
        Me.lblStarForLastName.Margin = New System.Windows.Forms.Padding(5)
        Me.lblStarForLastName.Name = "lblStarForLastName"
        Me.lblStarForLastName.Size = New System.Drawing.Size(16, 17)
        Me.lblStarForLastName.TabIndex = 9
        Me.lblStarForLastName.Text = "*"
        Me.lblStarForLastName.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(462, 94)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "*"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(274, 12)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "*"
        Me.Label8.Visible = False
        '
        'gbCommunication
        '
        Me.gbCommunication.BackColor = System.Drawing.Color.Transparent
        Me.gbCommunication.Controls.Add(Me.btnRemove)
        Me.gbCommunication.Controls.Add(Me.btnAdd)
        Me.gbCommunication.Controls.Add(Me.dgvCommunication)
        Me.gbCommunication.Controls.Add(Me.Label5)
        Me.gbCommunication.Location = New System.Drawing.Point(12, 238)
        Me.gbCommunication.Name = "gbCommunication"
        Me.gbCommunication.Size = New System.Drawing.Size(484, 227)
        Me.gbCommunication.TabIndex = 1
        Me.gbCommunication.TabStop = False
        Me.gbCommunication.Text = "Communication"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.BackgroundImage = CType(resources.GetObject("btnRemove.BackgroundImage"), System.Drawing.Image)
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Image = CType(resources.GetObject("btnRemove.Image"), System.Drawing.Image)
        Me.btnRemove.Location = New System.Drawing.Point(102, 180)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(90, 38)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackgroundImage = CType(resources.GetObject("btnAdd.BackgroundImage"), System.Drawing.Image)
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(6, 180)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 38)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'dgvCommunication
        '
        Me.dgvCommunication.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCommunication.Location = New System.Drawing.Point(6, 33)
        Me.dgvCommunication.Name = "dgvCommunication"
        Me.dgvCommunication.Size = New System.Drawing.Size(472, 141)
        Me.dgvCommunication.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(209, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Specify communication Information"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.BackgroundImage = CType(resources.GetObject("btnUpdate.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.Location = New System.Drawing.Point(202, 1)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 38)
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
        Me.btnClose.Location = New System.Drawing.Point(394, 1)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 38)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(298, 1)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 38)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "Delete Contact"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnUpdate)
        Me.Panel1.Location = New System.Drawing.Point(12, 473)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 42)
        Me.Panel1.TabIndex = 0
        '
        'frmLeadNewContactCorporate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 525)
        Me.Controls.Add(Me.gbCommunication)
        Me.Controls.Add(Me.gbContact)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLeadNewContactCorporate"
        Me.Text = "new contact"
        Me.gbContact.ResumeLayout(False)
        Me.gbContact.PerformLayout()
        Me.gbCommunication.ResumeLayout(False)
        Me.gbCommunication.PerformLayout()
        CType(Me.dgvCommunication, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbContact As System.Windows.Forms.GroupBox
    Friend WithEvents txtDesignation As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents cmbTitle As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkMainContact As System.Windows.Forms.CheckBox
    Friend WithEvents gbCommunication As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents dgvCommunication As System.Windows.Forms.DataGridView
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblLas As System.Windows.Forms.Label
    Friend WithEvents lblStarForLastName As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkIsDecisionMaker As System.Windows.Forms.CheckBox
    Friend WithEvents lblBirthday As System.Windows.Forms.Label
    Friend WithEvents cboContactCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkAllowAccessToPortal As System.Windows.Forms.CheckBox
    Friend WithEvents btnSetCredentials As System.Windows.Forms.Button
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents dtpDateOfBirth As System.Windows.Forms.DateTimePicker
End Class
