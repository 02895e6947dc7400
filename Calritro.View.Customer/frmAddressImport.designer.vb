<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddressImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddressImport))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbConfiguration = New System.Windows.Forms.ComboBox()
        Me.cmbWorkSheet = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnFileSearch = New System.Windows.Forms.Button()
        Me.btnSaveComponent = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgvMapData = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnImpot = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbnCorporate = New System.Windows.Forms.RadioButton()
        Me.rbnIndividual = New System.Windows.Forms.RadioButton()
        Me.rbnDealer = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnIndCustomer = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.txtdelcus = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        CType(Me.dgvMapData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Configuration:"
        '
        'cmbConfiguration
        '
        Me.cmbConfiguration.FormattingEnabled = True
        Me.cmbConfiguration.Location = New System.Drawing.Point(111, 115)
        Me.cmbConfiguration.Name = "cmbConfiguration"
        Me.cmbConfiguration.Size = New System.Drawing.Size(285, 21)
        Me.cmbConfiguration.TabIndex = 9
        '
        'cmbWorkSheet
        '
        Me.cmbWorkSheet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWorkSheet.Enabled = False
        Me.cmbWorkSheet.FormattingEnabled = True
        Me.cmbWorkSheet.Location = New System.Drawing.Point(111, 88)
        Me.cmbWorkSheet.Name = "cmbWorkSheet"
        Me.cmbWorkSheet.Size = New System.Drawing.Size(285, 21)
        Me.cmbWorkSheet.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Worksheet:"
        '
        'btnFileSearch
        '
        Me.btnFileSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFileSearch.Image = CType(resources.GetObject("btnFileSearch.Image"), System.Drawing.Image)
        Me.btnFileSearch.Location = New System.Drawing.Point(402, 61)
        Me.btnFileSearch.Name = "btnFileSearch"
        Me.btnFileSearch.Size = New System.Drawing.Size(25, 21)
        Me.btnFileSearch.TabIndex = 7
        '
        'btnSaveComponent
        '
        Me.btnSaveComponent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveComponent.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveComponent.Image = CType(resources.GetObject("btnSaveComponent.Image"), System.Drawing.Image)
        Me.btnSaveComponent.Location = New System.Drawing.Point(238, 118)
        Me.btnSaveComponent.Name = "btnSaveComponent"
        Me.btnSaveComponent.Size = New System.Drawing.Size(21, 18)
        Me.btnSaveComponent.TabIndex = 19
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(3, 26)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(0, 13)
        Me.lblMsg.TabIndex = 130
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCancel.Enabled = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(527, 19)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.dgvMapData)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(10, 169)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(713, 305)
        Me.Panel3.TabIndex = 8
        '
        'dgvMapData
        '
        Me.dgvMapData.AllowUserToAddRows = False
        Me.dgvMapData.AllowUserToDeleteRows = False
        Me.dgvMapData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMapData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMapData.Location = New System.Drawing.Point(0, 0)
        Me.dgvMapData.Name = "dgvMapData"
        Me.dgvMapData.Size = New System.Drawing.Size(713, 305)
        Me.dgvMapData.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.lblMsg)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.btnImpot)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(10, 474)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(713, 57)
        Me.Panel2.TabIndex = 7
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(335, 19)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 38)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Import && Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(623, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 38)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Close"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(-26, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(765, 1)
        Me.GroupBox2.TabIndex = 127
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'btnImpot
        '
        Me.btnImpot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImpot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImpot.Enabled = False
        Me.btnImpot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnImpot.Image = CType(resources.GetObject("btnImpot.Image"), System.Drawing.Image)
        Me.btnImpot.Location = New System.Drawing.Point(431, 19)
        Me.btnImpot.Name = "btnImpot"
        Me.btnImpot.Size = New System.Drawing.Size(90, 38)
        Me.btnImpot.TabIndex = 12
        Me.btnImpot.Text = "Import"
        Me.btnImpot.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImpot.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "File:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(-53, 147)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(765, 1)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rbnCorporate)
        Me.Panel1.Controls.Add(Me.rbnIndividual)
        Me.Panel1.Controls.Add(Me.rbnDealer)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnIndCustomer)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmbConfiguration)
        Me.Panel1.Controls.Add(Me.cmbWorkSheet)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txtFileName)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnFileSearch)
        Me.Panel1.Controls.Add(Me.btnSaveComponent)
        Me.Panel1.Controls.Add(Me.txtdelcus)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(713, 159)
        Me.Panel1.TabIndex = 6
        '
        'rbnCorporate
        '
        Me.rbnCorporate.AutoSize = True
        Me.rbnCorporate.Location = New System.Drawing.Point(247, 9)
        Me.rbnCorporate.Name = "rbnCorporate"
        Me.rbnCorporate.Size = New System.Drawing.Size(74, 17)
        Me.rbnCorporate.TabIndex = 3
        Me.rbnCorporate.TabStop = True
        Me.rbnCorporate.Text = "Corporate"
        Me.rbnCorporate.UseVisualStyleBackColor = True
        '
        'rbnIndividual
        '
        Me.rbnIndividual.AutoSize = True
        Me.rbnIndividual.Location = New System.Drawing.Point(172, 9)
        Me.rbnIndividual.Name = "rbnIndividual"
        Me.rbnIndividual.Size = New System.Drawing.Size(71, 17)
        Me.rbnIndividual.TabIndex = 2
        Me.rbnIndividual.TabStop = True
        Me.rbnIndividual.Text = "Individual"
        Me.rbnIndividual.UseVisualStyleBackColor = True
        '
        'rbnDealer
        '
        Me.rbnDealer.AutoSize = True
        Me.rbnDealer.Checked = True
        Me.rbnDealer.Location = New System.Drawing.Point(111, 9)
        Me.rbnDealer.Name = "rbnDealer"
        Me.rbnDealer.Size = New System.Drawing.Size(56, 17)
        Me.rbnDealer.TabIndex = 1
        Me.rbnDealer.TabStop = True
        Me.rbnDealer.Text = "Dealer"
        Me.rbnDealer.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Customer Type:"
        '
        'btnIndCustomer
        '
        Me.btnIndCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIndCustomer.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnIndCustomer.Image = CType(resources.GetObject("btnIndCustomer.Image"), System.Drawing.Image)
        Me.btnIndCustomer.Location = New System.Drawing.Point(402, 34)
        Me.btnIndCustomer.Name = "btnIndCustomer"
        Me.btnIndCustomer.Size = New System.Drawing.Size(25, 21)
        Me.btnIndCustomer.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Dealer/Customer:"
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(111, 61)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(285, 21)
        Me.txtFileName.TabIndex = 6
        '
        'txtdelcus
        '
        Me.txtdelcus.Location = New System.Drawing.Point(111, 34)
        Me.txtdelcus.Name = "txtdelcus"
        Me.txtdelcus.ReadOnly = True
        Me.txtdelcus.Size = New System.Drawing.Size(285, 21)
        Me.txtdelcus.TabIndex = 4
        '
        'frmAddressImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(733, 541)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAddressImport"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = "address import"
        Me.Panel3.ResumeLayout(False)
        CType(Me.dgvMapData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbConfiguration As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWorkSheet As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFileSearch As System.Windows.Forms.Button
    Friend WithEvents btnSaveComponent As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgvMapData As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnImpot As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtdelcus As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnIndCustomer As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rbnIndividual As Windows.Forms.RadioButton
    Friend WithEvents rbnDealer As Windows.Forms.RadioButton
    Friend WithEvents rbnCorporate As Windows.Forms.RadioButton
End Class
