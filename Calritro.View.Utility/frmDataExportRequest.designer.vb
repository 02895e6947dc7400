<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataExportRequest
    Inherits Calritro.View.Common.frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataExportRequest))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlData = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgvDetails = New System.Windows.Forms.DataGridView()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.grbCustomerInfoInclude = New System.Windows.Forms.GroupBox()
        Me.rbContainPersonalDataNo = New System.Windows.Forms.RadioButton()
        Me.rbContainPersonalDataYes = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlBasicSearch = New System.Windows.Forms.Panel()
        Me.txtSPName = New System.Windows.Forms.TextBox()
        Me.lblDateFrom = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnlData.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgvDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFooter.SuspendLayout()
        Me.grbCustomerInfoInclude.SuspendLayout()
        Me.pnlBasicSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.pnlData)
        Me.Panel1.Controls.Add(Me.pnlFooter)
        Me.Panel1.Controls.Add(Me.pnlBasicSearch)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(663, 434)
        Me.Panel1.TabIndex = 0
        '
        'pnlData
        '
        Me.pnlData.BackColor = System.Drawing.Color.Transparent
        Me.pnlData.Controls.Add(Me.GroupBox2)
        Me.pnlData.Controls.Add(Me.Label1)
        Me.pnlData.Controls.Add(Me.Panel3)
        Me.pnlData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlData.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlData.Location = New System.Drawing.Point(0, 57)
        Me.pnlData.Name = "pnlData"
        Me.pnlData.Size = New System.Drawing.Size(663, 247)
        Me.pnlData.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(668, 1)
        Me.GroupBox2.TabIndex = 232
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Parameters:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.dgvDetails)
        Me.Panel3.Location = New System.Drawing.Point(84, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(579, 208)
        Me.Panel3.TabIndex = 3
        '
        'dgvDetails
        '
        Me.dgvDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDetails.Location = New System.Drawing.Point(0, 0)
        Me.dgvDetails.Name = "dgvDetails"
        Me.dgvDetails.RowHeadersWidth = 22
        Me.dgvDetails.Size = New System.Drawing.Size(579, 208)
        Me.dgvDetails.StandardTab = True
        Me.dgvDetails.TabIndex = 3
        '
        'pnlFooter
        '
        Me.pnlFooter.BackColor = System.Drawing.Color.Transparent
        Me.pnlFooter.Controls.Add(Me.grbCustomerInfoInclude)
        Me.pnlFooter.Controls.Add(Me.txtComment)
        Me.pnlFooter.Controls.Add(Me.Label2)
        Me.pnlFooter.Controls.Add(Me.GroupBox1)
        Me.pnlFooter.Controls.Add(Me.btnSave)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlFooter.Location = New System.Drawing.Point(0, 304)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(663, 130)
        Me.pnlFooter.TabIndex = 4
        '
        'grbCustomerInfoInclude
        '
        Me.grbCustomerInfoInclude.Controls.Add(Me.rbContainPersonalDataNo)
        Me.grbCustomerInfoInclude.Controls.Add(Me.rbContainPersonalDataYes)
        Me.grbCustomerInfoInclude.Controls.Add(Me.Label3)
        Me.grbCustomerInfoInclude.Location = New System.Drawing.Point(84, 70)
        Me.grbCustomerInfoInclude.Name = "grbCustomerInfoInclude"
        Me.grbCustomerInfoInclude.Size = New System.Drawing.Size(313, 55)
        Me.grbCustomerInfoInclude.TabIndex = 22
        Me.grbCustomerInfoInclude.TabStop = False
        '
        'rbContainPersonalDataNo
        '
        Me.rbContainPersonalDataNo.AutoSize = True
        Me.rbContainPersonalDataNo.Location = New System.Drawing.Point(104, 32)
        Me.rbContainPersonalDataNo.Name = "rbContainPersonalDataNo"
        Me.rbContainPersonalDataNo.Size = New System.Drawing.Size(38, 17)
        Me.rbContainPersonalDataNo.TabIndex = 24
        Me.rbContainPersonalDataNo.TabStop = True
        Me.rbContainPersonalDataNo.Text = "No"
        Me.rbContainPersonalDataNo.UseVisualStyleBackColor = True
        '
        'rbContainPersonalDataYes
        '
        Me.rbContainPersonalDataYes.AutoSize = True
        Me.rbContainPersonalDataYes.Location = New System.Drawing.Point(8, 32)
        Me.rbContainPersonalDataYes.Name = "rbContainPersonalDataYes"
        Me.rbContainPersonalDataYes.Size = New System.Drawing.Size(42, 17)
        Me.rbContainPersonalDataYes.TabIndex = 23
        Me.rbContainPersonalDataYes.TabStop = True
        Me.rbContainPersonalDataYes.Text = "Yes"
        Me.rbContainPersonalDataYes.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(5, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(306, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Does the report contain personal information of the customer?"
        '
        'txtComment
        '
        Me.txtComment.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtComment.Location = New System.Drawing.Point(84, 10)
        Me.txtComment.MaxLength = 500
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(576, 55)
        Me.txtComment.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(5, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Comments:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(0, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(668, 1)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(474, 79)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 38)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(570, 79)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Close"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnlBasicSearch
        '
        Me.pnlBasicSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlBasicSearch.Controls.Add(Me.txtSPName)
        Me.pnlBasicSearch.Controls.Add(Me.lblDateFrom)
        Me.pnlBasicSearch.Controls.Add(Me.txtName)
        Me.pnlBasicSearch.Controls.Add(Me.lblName)
        Me.pnlBasicSearch.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBasicSearch.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlBasicSearch.Location = New System.Drawing.Point(0, 0)
        Me.pnlBasicSearch.Name = "pnlBasicSearch"
        Me.pnlBasicSearch.Size = New System.Drawing.Size(663, 57)
        Me.pnlBasicSearch.TabIndex = 0
        '
        'txtSPName
        '
        Me.txtSPName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtSPName.Location = New System.Drawing.Point(84, 31)
        Me.txtSPName.MaxLength = 50
        Me.txtSPName.Name = "txtSPName"
        Me.txtSPName.Size = New System.Drawing.Size(446, 21)
        Me.txtSPName.TabIndex = 1
        '
        'lblDateFrom
        '
        Me.lblDateFrom.AutoSize = True
        Me.lblDateFrom.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDateFrom.Location = New System.Drawing.Point(5, 31)
        Me.lblDateFrom.Name = "lblDateFrom"
        Me.lblDateFrom.Size = New System.Drawing.Size(53, 13)
        Me.lblDateFrom.TabIndex = 19
        Me.lblDateFrom.Text = "SP Name:"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtName.Location = New System.Drawing.Point(84, 5)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(446, 21)
        Me.txtName.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblName.Location = New System.Drawing.Point(5, 5)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 18
        Me.lblName.Text = "Name:"
        '
        'frmDataExportRequest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(683, 454)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.Name = "frmDataExportRequest"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = "data export request"
        Me.Panel1.ResumeLayout(False)
        Me.pnlData.ResumeLayout(False)
        Me.pnlData.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.dgvDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlFooter.PerformLayout()
        Me.grbCustomerInfoInclude.ResumeLayout(False)
        Me.grbCustomerInfoInclude.PerformLayout()
        Me.pnlBasicSearch.ResumeLayout(False)
        Me.pnlBasicSearch.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlData As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgvDetails As System.Windows.Forms.DataGridView
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlBasicSearch As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDateFrom As System.Windows.Forms.Label
    Friend WithEvents txtSPName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grbCustomerInfoInclude As System.Windows.Forms.GroupBox
    Friend WithEvents rbContainPersonalDataNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbContainPersonalDataYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
