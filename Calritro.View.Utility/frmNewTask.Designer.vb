<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewTask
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewTask))
        Me.gbJobType = New System.Windows.Forms.GroupBox()
        Me.btnSchedule = New System.Windows.Forms.Button()
        Me.lblSummary = New System.Windows.Forms.Label()
        Me.rdAdHoc = New System.Windows.Forms.RadioButton()
        Me.rbRecurring = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dgvSiteUser = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gbSendRequestTo = New System.Windows.Forms.GroupBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnGenerate = New System.Windows.Forms.Button()
        Me.gbJobType.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvSiteUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.gbSendRequestTo.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbJobType
        '
        Me.gbJobType.BackColor = System.Drawing.Color.Transparent
        Me.gbJobType.Controls.Add(Me.btnSchedule)
        Me.gbJobType.Controls.Add(Me.lblSummary)
        Me.gbJobType.Controls.Add(Me.rdAdHoc)
        Me.gbJobType.Controls.Add(Me.rbRecurring)
        Me.gbJobType.Location = New System.Drawing.Point(12, 12)
        Me.gbJobType.Name = "gbJobType"
        Me.gbJobType.Size = New System.Drawing.Size(428, 101)
        Me.gbJobType.TabIndex = 0
        Me.gbJobType.TabStop = False
        Me.gbJobType.Text = "Task Type"
        '
        'btnSchedule
        '
        Me.btnSchedule.BackgroundImage = CType(resources.GetObject("btnSchedule.BackgroundImage"), System.Drawing.Image)
        Me.btnSchedule.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchedule.Location = New System.Drawing.Point(83, 38)
        Me.btnSchedule.Name = "btnSchedule"
        Me.btnSchedule.Size = New System.Drawing.Size(30, 21)
        Me.btnSchedule.TabIndex = 8
        Me.btnSchedule.Text = "..."
        Me.btnSchedule.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'lblSummary
        '
        Me.lblSummary.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSummary.Location = New System.Drawing.Point(9, 66)
        Me.lblSummary.Name = "lblSummary"
        Me.lblSummary.Size = New System.Drawing.Size(412, 30)
        Me.lblSummary.TabIndex = 3
        Me.lblSummary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdAdHoc
        '
        Me.rdAdHoc.AutoSize = True
        Me.rdAdHoc.Location = New System.Drawing.Point(6, 19)
        Me.rdAdHoc.Name = "rdAdHoc"
        Me.rdAdHoc.Size = New System.Drawing.Size(59, 17)
        Me.rdAdHoc.TabIndex = 1
        Me.rdAdHoc.TabStop = True
        Me.rdAdHoc.Text = "Ad-hoc"
        Me.rdAdHoc.UseVisualStyleBackColor = True
        '
        'rbRecurring
        '
        Me.rbRecurring.AutoSize = True
        Me.rbRecurring.Location = New System.Drawing.Point(6, 42)
        Me.rbRecurring.Name = "rbRecurring"
        Me.rbRecurring.Size = New System.Drawing.Size(71, 17)
        Me.rbRecurring.TabIndex = 0
        Me.rbRecurring.TabStop = True
        Me.rbRecurring.Text = "Recurring"
        Me.rbRecurring.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.gbJobType)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(451, 120)
        Me.Panel1.TabIndex = 0
        '
        'dgvSiteUser
        '
        Me.dgvSiteUser.AllowUserToAddRows = False
        Me.dgvSiteUser.AllowUserToDeleteRows = False
        Me.dgvSiteUser.AllowUserToResizeColumns = False
        Me.dgvSiteUser.AllowUserToResizeRows = False
        Me.dgvSiteUser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSiteUser.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSiteUser.Location = New System.Drawing.Point(6, 20)
        Me.dgvSiteUser.Name = "dgvSiteUser"
        Me.dgvSiteUser.RowHeadersWidth = 22
        Me.dgvSiteUser.Size = New System.Drawing.Size(416, 147)
        Me.dgvSiteUser.StandardTab = True
        Me.dgvSiteUser.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.gbSendRequestTo)
        Me.Panel2.Location = New System.Drawing.Point(0, 126)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(451, 179)
        Me.Panel2.TabIndex = 0
        '
        'gbSendRequestTo
        '
        Me.gbSendRequestTo.Controls.Add(Me.dgvSiteUser)
        Me.gbSendRequestTo.Location = New System.Drawing.Point(12, 0)
        Me.gbSendRequestTo.Name = "gbSendRequestTo"
        Me.gbSendRequestTo.Size = New System.Drawing.Size(428, 176)
        Me.gbSendRequestTo.TabIndex = 2
        Me.gbSendRequestTo.TabStop = False
        Me.gbSendRequestTo.Text = "Send Request To"
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.BackgroundImage = Global.Calritro.View.Common.WinResourceFile.ss_inner_button_active
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Image = Global.Calritro.View.Common.WinResourceFile.ss_sub_close
        Me.btnClose.Location = New System.Drawing.Point(347, 6)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 38)
        Me.btnClose.TabIndex = 101
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.btnGenerate)
        Me.Panel4.Controls.Add(Me.btnClose)
        Me.Panel4.Location = New System.Drawing.Point(0, 306)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(451, 50)
        Me.Panel4.TabIndex = 138
        '
        'btnGenerate
        '
        Me.btnGenerate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnGenerate.BackgroundImage = Global.Calritro.View.Common.WinResourceFile.ss_inner_button_active
        Me.btnGenerate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGenerate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGenerate.Image = Global.Calritro.View.Common.WinResourceFile.Generate
        Me.btnGenerate.Location = New System.Drawing.Point(251, 6)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(90, 38)
        Me.btnGenerate.TabIndex = 100
        Me.btnGenerate.Text = "Generate"
        Me.btnGenerate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'frmNewTask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 356)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmNewTask"
        Me.Text = "network change password request"
        Me.gbJobType.ResumeLayout(False)
        Me.gbJobType.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgvSiteUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.gbSendRequestTo.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbJobType As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdAdHoc As System.Windows.Forms.RadioButton
    Friend WithEvents rbRecurring As System.Windows.Forms.RadioButton
    Friend WithEvents dgvSiteUser As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblSummary As System.Windows.Forms.Label
    Friend WithEvents gbSendRequestTo As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnSchedule As System.Windows.Forms.Button
    Friend WithEvents btnGenerate As System.Windows.Forms.Button

End Class
