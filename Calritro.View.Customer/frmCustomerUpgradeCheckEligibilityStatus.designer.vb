<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerUpgradeCheckEligibilityStatus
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerUpgradeCheckEligibilityStatus))
        Me.dgvUpgradeEligibilityStatus = New System.Windows.Forms.DataGridView
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnComplete = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.btnCheck = New System.Windows.Forms.Button
        Me.btnAddNewRow = New System.Windows.Forms.Button
        Me.btnDeleteRow = New System.Windows.Forms.Button
        Me.btnProof = New System.Windows.Forms.Button
        Me.tp = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlCustomer = New System.Windows.Forms.Panel
        Me.btnCustomerSearch = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCustomerName = New System.Windows.Forms.TextBox
        Me.pnlOthers = New System.Windows.Forms.Panel
        CType(Me.dgvUpgradeEligibilityStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.pnlCustomer.SuspendLayout()
        Me.pnlOthers.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvUpgradeEligibilityStatus
        '
        Me.dgvUpgradeEligibilityStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvUpgradeEligibilityStatus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUpgradeEligibilityStatus.Location = New System.Drawing.Point(12, 14)
        Me.dgvUpgradeEligibilityStatus.Name = "dgvUpgradeEligibilityStatus"
        Me.dgvUpgradeEligibilityStatus.Size = New System.Drawing.Size(646, 235)
        Me.dgvUpgradeEligibilityStatus.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(611, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnComplete
        '
        Me.btnComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnComplete.BackgroundImage = CType(resources.GetObject("btnComplete.BackgroundImage"), System.Drawing.Image)
        Me.btnComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnComplete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComplete.Image = CType(resources.GetObject("btnComplete.Image"), System.Drawing.Image)
        Me.btnComplete.Location = New System.Drawing.Point(99, 3)
        Me.btnComplete.Name = "btnComplete"
        Me.btnComplete.Size = New System.Drawing.Size(90, 38)
        Me.btnComplete.TabIndex = 3
        Me.btnComplete.Text = "Upgrade"
        Me.btnComplete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(689, 1)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Controls.Add(Me.btnAddNewRow)
        Me.Panel1.Controls.Add(Me.btnDeleteRow)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(10, 307)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(713, 62)
        Me.Panel1.TabIndex = 14
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnComplete)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnCheck)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(417, 9)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(192, 44)
        Me.FlowLayoutPanel1.TabIndex = 14
        '
        'btnCheck
        '
        Me.btnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheck.BackgroundImage = CType(resources.GetObject("btnCheck.BackgroundImage"), System.Drawing.Image)
        Me.btnCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.Location = New System.Drawing.Point(3, 3)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(90, 38)
        Me.btnCheck.TabIndex = 3
        Me.btnCheck.Text = "Check"
        Me.btnCheck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnAddNewRow
        '
        Me.btnAddNewRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddNewRow.BackgroundImage = CType(resources.GetObject("btnAddNewRow.BackgroundImage"), System.Drawing.Image)
        Me.btnAddNewRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNewRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNewRow.Image = CType(resources.GetObject("btnAddNewRow.Image"), System.Drawing.Image)
        Me.btnAddNewRow.Location = New System.Drawing.Point(12, 12)
        Me.btnAddNewRow.Name = "btnAddNewRow"
        Me.btnAddNewRow.Size = New System.Drawing.Size(98, 38)
        Me.btnAddNewRow.TabIndex = 3
        Me.btnAddNewRow.Text = "Add PCN"
        Me.btnAddNewRow.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnDeleteRow
        '
        Me.btnDeleteRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteRow.BackgroundImage = CType(resources.GetObject("btnDeleteRow.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteRow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteRow.Image = CType(resources.GetObject("btnDeleteRow.Image"), System.Drawing.Image)
        Me.btnDeleteRow.Location = New System.Drawing.Point(116, 12)
        Me.btnDeleteRow.Name = "btnDeleteRow"
        Me.btnDeleteRow.Size = New System.Drawing.Size(97, 38)
        Me.btnDeleteRow.TabIndex = 3
        Me.btnDeleteRow.Text = "Delete PCN"
        Me.btnDeleteRow.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnProof
        '
        Me.btnProof.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProof.BackgroundImage = CType(resources.GetObject("btnProof.BackgroundImage"), System.Drawing.Image)
        Me.btnProof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProof.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProof.Image = CType(resources.GetObject("btnProof.Image"), System.Drawing.Image)
        Me.btnProof.Location = New System.Drawing.Point(664, 14)
        Me.btnProof.Name = "btnProof"
        Me.btnProof.Size = New System.Drawing.Size(37, 38)
        Me.btnProof.TabIndex = 15
        Me.btnProof.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.tp.SetToolTip(Me.btnProof, "Customer Proofs")
        '
        'pnlCustomer
        '
        Me.pnlCustomer.BackColor = System.Drawing.Color.Transparent
        Me.pnlCustomer.Controls.Add(Me.btnCustomerSearch)
        Me.pnlCustomer.Controls.Add(Me.Label2)
        Me.pnlCustomer.Controls.Add(Me.txtCustomerName)
        Me.pnlCustomer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCustomer.Location = New System.Drawing.Point(10, 10)
        Me.pnlCustomer.Name = "pnlCustomer"
        Me.pnlCustomer.Size = New System.Drawing.Size(713, 48)
        Me.pnlCustomer.TabIndex = 1
        '
        'btnCustomerSearch
        '
        Me.btnCustomerSearch.BackgroundImage = CType(resources.GetObject("btnCustomerSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnCustomerSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCustomerSearch.Image = CType(resources.GetObject("btnCustomerSearch.Image"), System.Drawing.Image)
        Me.btnCustomerSearch.Location = New System.Drawing.Point(270, 12)
        Me.btnCustomerSearch.Name = "btnCustomerSearch"
        Me.btnCustomerSearch.Size = New System.Drawing.Size(87, 35)
        Me.btnCustomerSearch.TabIndex = 108
        Me.btnCustomerSearch.Text = "Select Customer"
        Me.btnCustomerSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 18)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "Customer:"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Location = New System.Drawing.Point(74, 19)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.ReadOnly = True
        Me.txtCustomerName.Size = New System.Drawing.Size(190, 21)
        Me.txtCustomerName.TabIndex = 107
        '
        'pnlOthers
        '
        Me.pnlOthers.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlOthers.BackColor = System.Drawing.Color.Transparent
        Me.pnlOthers.Controls.Add(Me.btnProof)
        Me.pnlOthers.Controls.Add(Me.dgvUpgradeEligibilityStatus)
        Me.pnlOthers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOthers.Location = New System.Drawing.Point(10, 58)
        Me.pnlOthers.Name = "pnlOthers"
        Me.pnlOthers.Size = New System.Drawing.Size(713, 249)
        Me.pnlOthers.TabIndex = 0
        '
        'frmCustomerUpgradeCheckEligibilityStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 379)
        Me.Controls.Add(Me.pnlOthers)
        Me.Controls.Add(Me.pnlCustomer)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmCustomerUpgradeCheckEligibilityStatus"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "upgrade eligibility status"
        CType(Me.dgvUpgradeEligibilityStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.pnlCustomer.ResumeLayout(False)
        Me.pnlCustomer.PerformLayout()
        Me.pnlOthers.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvUpgradeEligibilityStatus As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnComplete As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnAddNewRow As System.Windows.Forms.Button
    Friend WithEvents btnDeleteRow As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnProof As System.Windows.Forms.Button
    Friend WithEvents tp As System.Windows.Forms.ToolTip
    Friend WithEvents pnlOthers As System.Windows.Forms.Panel
    Friend WithEvents pnlCustomer As System.Windows.Forms.Panel
    Friend WithEvents btnCustomerSearch As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
End Class
