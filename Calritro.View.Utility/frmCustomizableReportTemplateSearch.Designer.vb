<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomizableReportTemplateSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomizableReportTemplateSearch))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearchString = New System.Windows.Forms.TextBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.dgvResults = New System.Windows.Forms.DataGridView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.tsNewTemplate = New System.Windows.Forms.ToolStrip()
        Me.tsSplitbtnNew = New System.Windows.Forms.ToolStripSplitButton()
        Me.tsmiMSWord = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiOpenOffice = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlBasicSearch = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.tsNewTemplate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlBasicSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Document Name :"
        '
        'txtSearchString
        '
        Me.txtSearchString.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtSearchString.Location = New System.Drawing.Point(100, 20)
        Me.txtSearchString.Name = "txtSearchString"
        Me.txtSearchString.Size = New System.Drawing.Size(200, 21)
        Me.txtSearchString.TabIndex = 3
        '
        'btnCopy
        '
        Me.btnCopy.BackgroundImage = CType(resources.GetObject("btnCopy.BackgroundImage"), System.Drawing.Image)
        Me.btnCopy.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCopy.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnCopy.Image = CType(resources.GetObject("btnCopy.Image"), System.Drawing.Image)
        Me.btnCopy.Location = New System.Drawing.Point(100, 14)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(88, 38)
        Me.btnCopy.TabIndex = 15
        Me.btnCopy.Text = "New Copy"
        Me.btnCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackgroundImage = CType(resources.GetObject("btnEdit.BackgroundImage"), System.Drawing.Image)
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnEdit.Image = Global.Calritro.View.Common.WinResourceFile.ss_sub_ok
        Me.btnEdit.Location = New System.Drawing.Point(391, 14)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(90, 38)
        Me.btnEdit.TabIndex = 0
        Me.btnEdit.Text = "Select"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnCancel.Image = Global.Calritro.View.Common.WinResourceFile.exit1
        Me.btnCancel.Location = New System.Drawing.Point(579, 14)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Close"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'dgvResults
        '
        Me.dgvResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvResults.Location = New System.Drawing.Point(8, 81)
        Me.dgvResults.Name = "dgvResults"
        Me.dgvResults.RowHeadersWidth = 22
        Me.dgvResults.Size = New System.Drawing.Size(673, 385)
        Me.dgvResults.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(671, 10)
        Me.Panel9.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(0, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(671, 1)
        Me.GroupBox1.TabIndex = 233
        Me.GroupBox1.TabStop = False
        '
        'pnlFooter
        '
        Me.pnlFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFooter.BackColor = System.Drawing.Color.Transparent
        Me.pnlFooter.Controls.Add(Me.btnDelete)
        Me.pnlFooter.Controls.Add(Me.tsNewTemplate)
        Me.pnlFooter.Controls.Add(Me.btnCopy)
        Me.pnlFooter.Controls.Add(Me.Panel9)
        Me.pnlFooter.Controls.Add(Me.btnEdit)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlFooter.Location = New System.Drawing.Point(10, 471)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(671, 62)
        Me.pnlFooter.TabIndex = 2
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnDelete.Image = Global.Calritro.View.Common.WinResourceFile.ss_sub_cancel
        Me.btnDelete.Location = New System.Drawing.Point(485, 14)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 38)
        Me.btnDelete.TabIndex = 243
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'tsNewTemplate
        '
        Me.tsNewTemplate.Dock = System.Windows.Forms.DockStyle.None
        Me.tsNewTemplate.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsNewTemplate.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsSplitbtnNew})
        Me.tsNewTemplate.Location = New System.Drawing.Point(3, 13)
        Me.tsNewTemplate.Margin = New System.Windows.Forms.Padding(3)
        Me.tsNewTemplate.Name = "tsNewTemplate"
        Me.tsNewTemplate.Size = New System.Drawing.Size(93, 41)
        Me.tsNewTemplate.TabIndex = 242
        Me.tsNewTemplate.Text = "ToolStrip2"
        '
        'tsSplitbtnNew
        '
        Me.tsSplitbtnNew.AutoSize = False
        Me.tsSplitbtnNew.AutoToolTip = False
        Me.tsSplitbtnNew.BackgroundImage = CType(resources.GetObject("tsSplitbtnNew.BackgroundImage"), System.Drawing.Image)
        Me.tsSplitbtnNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiMSWord, Me.tsmiOpenOffice})
        Me.tsSplitbtnNew.Image = CType(resources.GetObject("tsSplitbtnNew.Image"), System.Drawing.Image)
        Me.tsSplitbtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsSplitbtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSplitbtnNew.Name = "tsSplitbtnNew"
        Me.tsSplitbtnNew.Size = New System.Drawing.Size(90, 38)
        Me.tsSplitbtnNew.Text = "New"
        '
        'tsmiMSWord
        '
        Me.tsmiMSWord.Image = CType(resources.GetObject("tsmiMSWord.Image"), System.Drawing.Image)
        Me.tsmiMSWord.Name = "tsmiMSWord"
        Me.tsmiMSWord.Size = New System.Drawing.Size(138, 22)
        Me.tsmiMSWord.Text = "MS Word"
        '
        'tsmiOpenOffice
        '
        Me.tsmiOpenOffice.Image = CType(resources.GetObject("tsmiOpenOffice.Image"), System.Drawing.Image)
        Me.tsmiOpenOffice.Name = "tsmiOpenOffice"
        Me.tsmiOpenOffice.Size = New System.Drawing.Size(138, 22)
        Me.tsmiOpenOffice.Text = "Open Office"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(0, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(671, 10)
        Me.Panel1.TabIndex = 14
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(671, 1)
        Me.GroupBox2.TabIndex = 233
        Me.GroupBox2.TabStop = False
        '
        'pnlBasicSearch
        '
        Me.pnlBasicSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBasicSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlBasicSearch.Controls.Add(Me.Label2)
        Me.pnlBasicSearch.Controls.Add(Me.Panel1)
        Me.pnlBasicSearch.Controls.Add(Me.txtSearchString)
        Me.pnlBasicSearch.Controls.Add(Me.btnSearch)
        Me.pnlBasicSearch.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlBasicSearch.Location = New System.Drawing.Point(10, 10)
        Me.pnlBasicSearch.Name = "pnlBasicSearch"
        Me.pnlBasicSearch.Size = New System.Drawing.Size(671, 68)
        Me.pnlBasicSearch.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.BackgroundImage = CType(resources.GetObject("btnSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(306, 10)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(90, 38)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Search"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmCustomizableReportTemplateSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 539)
        Me.Controls.Add(Me.dgvResults)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.pnlBasicSearch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(710, 518)
        Me.Name = "frmCustomizableReportTemplateSearch"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = "document template search"
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlFooter.PerformLayout()
        Me.tsNewTemplate.ResumeLayout(False)
        Me.tsNewTemplate.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlBasicSearch.ResumeLayout(False)
        Me.pnlBasicSearch.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtSearchString As System.Windows.Forms.TextBox
    Friend WithEvents dgvResults As System.Windows.Forms.DataGridView
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlBasicSearch As System.Windows.Forms.Panel
    Friend WithEvents tsNewTemplate As System.Windows.Forms.ToolStrip
    Friend WithEvents tsSplitbtnNew As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmiMSWord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiOpenOffice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
End Class
