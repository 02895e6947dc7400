<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTarrifAndServiceSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTarrifAndServiceSelection))
        Me.flpTariffAndService = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlLabel = New System.Windows.Forms.Panel()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.pnlTariffAndService = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbtAll = New System.Windows.Forms.RadioButton()
        Me.rbtFeatures = New System.Windows.Forms.RadioButton()
        Me.rbtServices = New System.Windows.Forms.RadioButton()
        Me.rbtFreeBoosters = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gbTariffs = New System.Windows.Forms.GroupBox()
        Me.dgvTarriffs = New System.Windows.Forms.DataGridView()
        Me.gbServices = New System.Windows.Forms.GroupBox()
        Me.dgvServices = New System.Windows.Forms.DataGridView()
        Me.flpSelectAndClose = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlClose = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pnlFunction = New System.Windows.Forms.Panel()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.flpTariffAndService.SuspendLayout()
        Me.pnlLabel.SuspendLayout()
        Me.pnlTariffAndService.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbTariffs.SuspendLayout()
        CType(Me.dgvTarriffs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbServices.SuspendLayout()
        CType(Me.dgvServices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpSelectAndClose.SuspendLayout()
        Me.pnlClose.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.SuspendLayout()
        '
        'flpTariffAndService
        '
        Me.flpTariffAndService.BackColor = System.Drawing.Color.Transparent
        Me.flpTariffAndService.Controls.Add(Me.pnlLabel)
        Me.flpTariffAndService.Controls.Add(Me.pnlTariffAndService)
        Me.flpTariffAndService.Location = New System.Drawing.Point(5, 4)
        Me.flpTariffAndService.Name = "flpTariffAndService"
        Me.flpTariffAndService.Size = New System.Drawing.Size(923, 524)
        Me.flpTariffAndService.TabIndex = 239
        '
        'pnlLabel
        '
        Me.pnlLabel.BackColor = System.Drawing.Color.Transparent
        Me.pnlLabel.Controls.Add(Me.lblMessage)
        Me.pnlLabel.Location = New System.Drawing.Point(3, 3)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(914, 18)
        Me.pnlLabel.TabIndex = 27
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(13, 1)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(38, 13)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "Label1"
        '
        'pnlTariffAndService
        '
        Me.pnlTariffAndService.BackColor = System.Drawing.Color.Transparent
        Me.pnlTariffAndService.Controls.Add(Me.GroupBox3)
        Me.pnlTariffAndService.Controls.Add(Me.GroupBox1)
        Me.pnlTariffAndService.Controls.Add(Me.gbTariffs)
        Me.pnlTariffAndService.Controls.Add(Me.gbServices)
        Me.pnlTariffAndService.Controls.Add(Me.flpSelectAndClose)
        Me.pnlTariffAndService.Location = New System.Drawing.Point(3, 27)
        Me.pnlTariffAndService.Name = "pnlTariffAndService"
        Me.pnlTariffAndService.Size = New System.Drawing.Size(914, 489)
        Me.pnlTariffAndService.TabIndex = 28
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.rbtAll)
        Me.GroupBox3.Controls.Add(Me.rbtFeatures)
        Me.GroupBox3.Controls.Add(Me.rbtServices)
        Me.GroupBox3.Controls.Add(Me.rbtFreeBoosters)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(12, 173)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(889, 39)
        Me.GroupBox3.TabIndex = 236
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filter"
        '
        'rbtAll
        '
        Me.rbtAll.Location = New System.Drawing.Point(706, 12)
        Me.rbtAll.Name = "rbtAll"
        Me.rbtAll.Size = New System.Drawing.Size(170, 24)
        Me.rbtAll.TabIndex = 3
        Me.rbtAll.TabStop = True
        Me.rbtAll.Text = "All"
        Me.rbtAll.UseVisualStyleBackColor = True
        '
        'rbtFeatures
        '
        Me.rbtFeatures.Location = New System.Drawing.Point(488, 12)
        Me.rbtFeatures.Name = "rbtFeatures"
        Me.rbtFeatures.Size = New System.Drawing.Size(170, 24)
        Me.rbtFeatures.TabIndex = 2
        Me.rbtFeatures.TabStop = True
        Me.rbtFeatures.Text = "Features"
        Me.rbtFeatures.UseVisualStyleBackColor = True
        '
        'rbtServices
        '
        Me.rbtServices.Location = New System.Drawing.Point(270, 12)
        Me.rbtServices.Name = "rbtServices"
        Me.rbtServices.Size = New System.Drawing.Size(170, 24)
        Me.rbtServices.TabIndex = 1
        Me.rbtServices.TabStop = True
        Me.rbtServices.Text = "Services"
        Me.rbtServices.UseVisualStyleBackColor = True
        '
        'rbtFreeBoosters
        '
        Me.rbtFreeBoosters.Checked = True
        Me.rbtFreeBoosters.Location = New System.Drawing.Point(52, 12)
        Me.rbtFreeBoosters.Name = "rbtFreeBoosters"
        Me.rbtFreeBoosters.Size = New System.Drawing.Size(170, 24)
        Me.rbtFreeBoosters.TabIndex = 0
        Me.rbtFreeBoosters.TabStop = True
        Me.rbtFreeBoosters.Text = "Free boosters"
        Me.rbtFreeBoosters.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 432)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(889, 1)
        Me.GroupBox1.TabIndex = 233
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'gbTariffs
        '
        Me.gbTariffs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbTariffs.BackColor = System.Drawing.Color.Transparent
        Me.gbTariffs.Controls.Add(Me.dgvTarriffs)
        Me.gbTariffs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbTariffs.Location = New System.Drawing.Point(12, 8)
        Me.gbTariffs.Name = "gbTariffs"
        Me.gbTariffs.Size = New System.Drawing.Size(889, 164)
        Me.gbTariffs.TabIndex = 235
        Me.gbTariffs.TabStop = False
        Me.gbTariffs.Text = "Tariffs"
        '
        'dgvTarriffs
        '
        Me.dgvTarriffs.AllowUserToAddRows = False
        Me.dgvTarriffs.AllowUserToDeleteRows = False
        Me.dgvTarriffs.AllowUserToResizeColumns = False
        Me.dgvTarriffs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTarriffs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTarriffs.Location = New System.Drawing.Point(11, 15)
        Me.dgvTarriffs.MultiSelect = False
        Me.dgvTarriffs.Name = "dgvTarriffs"
        Me.dgvTarriffs.RowHeadersWidth = 22
        Me.dgvTarriffs.Size = New System.Drawing.Size(869, 141)
        Me.dgvTarriffs.TabIndex = 3
        '
        'gbServices
        '
        Me.gbServices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbServices.BackColor = System.Drawing.Color.Transparent
        Me.gbServices.Controls.Add(Me.dgvServices)
        Me.gbServices.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbServices.Location = New System.Drawing.Point(12, 215)
        Me.gbServices.Name = "gbServices"
        Me.gbServices.Size = New System.Drawing.Size(890, 213)
        Me.gbServices.TabIndex = 234
        Me.gbServices.TabStop = False
        Me.gbServices.Text = "Services"
        '
        'dgvServices
        '
        Me.dgvServices.AllowUserToAddRows = False
        Me.dgvServices.AllowUserToDeleteRows = False
        Me.dgvServices.AllowUserToResizeColumns = False
        Me.dgvServices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvServices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvServices.Location = New System.Drawing.Point(11, 18)
        Me.dgvServices.MultiSelect = False
        Me.dgvServices.Name = "dgvServices"
        Me.dgvServices.RowHeadersWidth = 22
        Me.dgvServices.Size = New System.Drawing.Size(869, 188)
        Me.dgvServices.TabIndex = 3
        '
        'flpSelectAndClose
        '
        Me.flpSelectAndClose.BackColor = System.Drawing.Color.Transparent
        Me.flpSelectAndClose.Controls.Add(Me.pnlClose)
        Me.flpSelectAndClose.Controls.Add(Me.pnlFunction)
        Me.flpSelectAndClose.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.flpSelectAndClose.Location = New System.Drawing.Point(4, 436)
        Me.flpSelectAndClose.Name = "flpSelectAndClose"
        Me.flpSelectAndClose.Size = New System.Drawing.Size(907, 49)
        Me.flpSelectAndClose.TabIndex = 239
        '
        'pnlClose
        '
        Me.pnlClose.Controls.Add(Me.btnClose)
        Me.pnlClose.Location = New System.Drawing.Point(805, 3)
        Me.pnlClose.Name = "pnlClose"
        Me.pnlClose.Size = New System.Drawing.Size(99, 58)
        Me.pnlClose.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(2, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 38)
        Me.btnClose.TabIndex = 237
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnlFunction
        '
        Me.pnlFunction.Controls.Add(Me.btnSelect)
        Me.pnlFunction.Location = New System.Drawing.Point(695, 3)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.Size = New System.Drawing.Size(104, 58)
        Me.pnlFunction.TabIndex = 2
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.BackgroundImage = CType(resources.GetObject("btnSelect.BackgroundImage"), System.Drawing.Image)
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.Location = New System.Drawing.Point(11, 3)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 38)
        Me.btnSelect.TabIndex = 238
        Me.btnSelect.Text = "Select"
        Me.btnSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmTarrifAndServiceSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 516)
        Me.Controls.Add(Me.flpTariffAndService)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTarrifAndServiceSelection"
        Me.Text = "tariffs and services list"
        Me.flpTariffAndService.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlLabel.PerformLayout()
        Me.pnlTariffAndService.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.gbTariffs.ResumeLayout(False)
        CType(Me.dgvTarriffs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbServices.ResumeLayout(False)
        CType(Me.dgvServices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpSelectAndClose.ResumeLayout(False)
        Me.pnlClose.ResumeLayout(False)
        Me.pnlFunction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents flpTariffAndService As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents pnlLabel As System.Windows.Forms.Panel
    Friend WithEvents pnlTariffAndService As System.Windows.Forms.Panel
    Friend WithEvents pnlFunction As System.Windows.Forms.Panel
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbTariffs As System.Windows.Forms.GroupBox
    Friend WithEvents dgvTarriffs As System.Windows.Forms.DataGridView
    Friend WithEvents gbServices As System.Windows.Forms.GroupBox
    Friend WithEvents dgvServices As System.Windows.Forms.DataGridView
    Friend WithEvents flpSelectAndClose As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlClose As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbtFeatures As System.Windows.Forms.RadioButton
    Friend WithEvents rbtServices As System.Windows.Forms.RadioButton
    Friend WithEvents rbtFreeBoosters As System.Windows.Forms.RadioButton
End Class
