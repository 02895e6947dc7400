<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFetchOffer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFetchOffer))
        Me.pnlTarrifAndService = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTarrifSearch = New System.Windows.Forms.TextBox()
        Me.dgvOffers = New System.Windows.Forms.DataGridView()
        Me.pnlFunction = New System.Windows.Forms.Panel()
        Me.btnChkUsage = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlTarrifAndService.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvOffers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFunction.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTarrifAndService
        '
        Me.pnlTarrifAndService.BackColor = System.Drawing.Color.Transparent
        Me.pnlTarrifAndService.Controls.Add(Me.GroupBox2)
        Me.pnlTarrifAndService.Controls.Add(Me.dgvOffers)
        Me.pnlTarrifAndService.Controls.Add(Me.pnlFunction)
        Me.pnlTarrifAndService.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTarrifAndService.Location = New System.Drawing.Point(0, 0)
        Me.pnlTarrifAndService.Name = "pnlTarrifAndService"
        Me.pnlTarrifAndService.Size = New System.Drawing.Size(987, 458)
        Me.pnlTarrifAndService.TabIndex = 26
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtTarrifSearch)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(962, 38)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Search (code/description)"
        '
        'txtTarrifSearch
        '
        Me.txtTarrifSearch.Location = New System.Drawing.Point(148, 11)
        Me.txtTarrifSearch.Name = "txtTarrifSearch"
        Me.txtTarrifSearch.Size = New System.Drawing.Size(377, 21)
        Me.txtTarrifSearch.TabIndex = 0
        '
        'dgvOffers
        '
        Me.dgvOffers.AllowUserToAddRows = False
        Me.dgvOffers.AllowUserToDeleteRows = False
        Me.dgvOffers.AllowUserToResizeColumns = False
        Me.dgvOffers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvOffers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOffers.Location = New System.Drawing.Point(12, 48)
        Me.dgvOffers.MultiSelect = False
        Me.dgvOffers.Name = "dgvOffers"
        Me.dgvOffers.RowHeadersWidth = 22
        Me.dgvOffers.Size = New System.Drawing.Size(963, 343)
        Me.dgvOffers.TabIndex = 3
        '
        'pnlFunction
        '
        Me.pnlFunction.Controls.Add(Me.btnChkUsage)
        Me.pnlFunction.Controls.Add(Me.btnSelect)
        Me.pnlFunction.Controls.Add(Me.btnClose)
        Me.pnlFunction.Controls.Add(Me.GroupBox1)
        Me.pnlFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFunction.Location = New System.Drawing.Point(0, 397)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.Size = New System.Drawing.Size(987, 61)
        Me.pnlFunction.TabIndex = 2
        '
        'btnChkUsage
        '
        Me.btnChkUsage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChkUsage.BackgroundImage = CType(resources.GetObject("btnChkUsage.BackgroundImage"), System.Drawing.Image)
        Me.btnChkUsage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChkUsage.Image = CType(resources.GetObject("btnChkUsage.Image"), System.Drawing.Image)
        Me.btnChkUsage.Location = New System.Drawing.Point(12, 11)
        Me.btnChkUsage.Name = "btnChkUsage"
        Me.btnChkUsage.Size = New System.Drawing.Size(110, 38)
        Me.btnChkUsage.TabIndex = 240
        Me.btnChkUsage.Text = " &Check Usage"
        Me.btnChkUsage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnChkUsage.UseVisualStyleBackColor = True
        Me.btnChkUsage.Visible = False
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.BackgroundImage = CType(resources.GetObject("btnSelect.BackgroundImage"), System.Drawing.Image)
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.Location = New System.Drawing.Point(791, 11)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 38)
        Me.btnSelect.TabIndex = 239
        Me.btnSelect.Text = "Select"
        Me.btnSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(887, 11)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 38)
        Me.btnClose.TabIndex = 236
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(15, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(959, 1)
        Me.GroupBox1.TabIndex = 233
        Me.GroupBox1.TabStop = False
        '
        'frmFetchOffer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 458)
        Me.Controls.Add(Me.pnlTarrifAndService)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFetchOffer"
        Me.Text = "upgrade offer list"
        Me.pnlTarrifAndService.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvOffers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFunction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTarrifAndService As System.Windows.Forms.Panel
    Friend WithEvents pnlFunction As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvOffers As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTarrifSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnChkUsage As System.Windows.Forms.Button
End Class
