<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportExportTemplates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportExportTemplates))
        Me.pnlFotter = New System.Windows.Forms.Panel()
        Me.flpFotter = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.pnlGrid = New System.Windows.Forms.Panel()
        Me.dgvTemplates = New System.Windows.Forms.DataGridView()
        Me.pnlFotter.SuspendLayout()
        Me.flpFotter.SuspendLayout()
        Me.pnlGrid.SuspendLayout()
        CType(Me.dgvTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlFotter
        '
        Me.pnlFotter.BackColor = System.Drawing.Color.Transparent
        Me.pnlFotter.Controls.Add(Me.flpFotter)
        Me.pnlFotter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFotter.Location = New System.Drawing.Point(0, 296)
        Me.pnlFotter.Name = "pnlFotter"
        Me.pnlFotter.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.pnlFotter.Size = New System.Drawing.Size(519, 47)
        Me.pnlFotter.TabIndex = 10
        '
        'flpFotter
        '
        Me.flpFotter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpFotter.Controls.Add(Me.btnClose)
        Me.flpFotter.Controls.Add(Me.btnSave)
        Me.flpFotter.Dock = System.Windows.Forms.DockStyle.Right
        Me.flpFotter.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.flpFotter.Location = New System.Drawing.Point(328, 0)
        Me.flpFotter.Name = "flpFotter"
        Me.flpFotter.Size = New System.Drawing.Size(188, 44)
        Me.flpFotter.TabIndex = 8
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = Global.Calritro.View.Common.WinResourceFile.ss_sub_close
        Me.btnClose.Location = New System.Drawing.Point(98, 2)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(3)
        Me.btnClose.Size = New System.Drawing.Size(90, 43)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = Global.Calritro.View.Common.WinResourceFile.ss_sub_save
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(6, 2)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3)
        Me.btnSave.Size = New System.Drawing.Size(90, 43)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnlGrid
        '
        Me.pnlGrid.AutoScroll = True
        Me.pnlGrid.BackColor = System.Drawing.Color.Transparent
        Me.pnlGrid.Controls.Add(Me.dgvTemplates)
        Me.pnlGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGrid.Location = New System.Drawing.Point(0, 0)
        Me.pnlGrid.Name = "pnlGrid"
        Me.pnlGrid.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlGrid.Size = New System.Drawing.Size(519, 296)
        Me.pnlGrid.TabIndex = 11
        '
        'dgvTemplates
        '
        Me.dgvTemplates.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTemplates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTemplates.Location = New System.Drawing.Point(5, 5)
        Me.dgvTemplates.Name = "dgvTemplates"
        Me.dgvTemplates.Size = New System.Drawing.Size(509, 286)
        Me.dgvTemplates.TabIndex = 0
        '
        'frmImportExportTemplates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 343)
        Me.Controls.Add(Me.pnlGrid)
        Me.Controls.Add(Me.pnlFotter)
        Me.Name = "frmImportExportTemplates"
        Me.Text = "template setup"
        Me.pnlFotter.ResumeLayout(False)
        Me.flpFotter.ResumeLayout(False)
        Me.pnlGrid.ResumeLayout(False)
        CType(Me.dgvTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlFotter As System.Windows.Forms.Panel
    Friend WithEvents flpFotter As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents pnlGrid As System.Windows.Forms.Panel
    Friend WithEvents dgvTemplates As System.Windows.Forms.DataGridView
End Class
