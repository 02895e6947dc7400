<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContactCategory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContactCategory))
        Me.pnlContactCategoryList = New System.Windows.Forms.Panel
        Me.dgvContactCategories = New System.Windows.Forms.DataGridView
        Me.Process1 = New System.Diagnostics.Process
        Me.pnlFotter = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.pnlContactCategoryList.SuspendLayout()
        CType(Me.dgvContactCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFotter.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlContactCategoryList
        '
        Me.pnlContactCategoryList.BackColor = System.Drawing.Color.Transparent
        Me.pnlContactCategoryList.Controls.Add(Me.dgvContactCategories)
        Me.pnlContactCategoryList.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlContactCategoryList.Location = New System.Drawing.Point(0, 0)
        Me.pnlContactCategoryList.Name = "pnlContactCategoryList"
        Me.pnlContactCategoryList.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlContactCategoryList.Size = New System.Drawing.Size(597, 202)
        Me.pnlContactCategoryList.TabIndex = 0
        '
        'dgvContactCategories
        '
        Me.dgvContactCategories.AllowUserToDeleteRows = False
        Me.dgvContactCategories.AllowUserToResizeRows = False
        Me.dgvContactCategories.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvContactCategories.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvContactCategories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvContactCategories.Location = New System.Drawing.Point(5, 5)
        Me.dgvContactCategories.Name = "dgvContactCategories"
        Me.dgvContactCategories.Size = New System.Drawing.Size(587, 192)
        Me.dgvContactCategories.TabIndex = 0
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'pnlFotter
        '
        Me.pnlFotter.BackColor = System.Drawing.Color.Transparent
        Me.pnlFotter.Controls.Add(Me.btnClose)
        Me.pnlFotter.Controls.Add(Me.btnSave)
        Me.pnlFotter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFotter.Location = New System.Drawing.Point(0, 207)
        Me.pnlFotter.Name = "pnlFotter"
        Me.pnlFotter.Size = New System.Drawing.Size(597, 50)
        Me.pnlFotter.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = Global.Calritro.View.Customer.My.Resources.Resources.ss_sub_close
        Me.btnClose.Location = New System.Drawing.Point(502, 3)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 43)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = Global.Calritro.View.Customer.My.Resources.Resources.ss_sub_save
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(410, 3)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(90, 43)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmContactCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 257)
        Me.Controls.Add(Me.pnlFotter)
        Me.Controls.Add(Me.pnlContactCategoryList)
        Me.Name = "frmContactCategory"
        Me.Text = "Contact Category"
        Me.pnlContactCategoryList.ResumeLayout(False)
        CType(Me.dgvContactCategories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFotter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlContactCategoryList As System.Windows.Forms.Panel
    Friend WithEvents dgvContactCategories As System.Windows.Forms.DataGridView
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents pnlFotter As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button

End Class
