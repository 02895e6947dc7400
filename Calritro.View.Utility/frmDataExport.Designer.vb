<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataExport))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnlOTPConfirmation = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.lnkResendOTP = New System.Windows.Forms.LinkLabel
        Me.btnOTPCancel = New System.Windows.Forms.Button
        Me.btnOTPOK = New System.Windows.Forms.Button
        Me.txtOneTimePassCode = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkSaveToExistingFile = New System.Windows.Forms.CheckBox
        Me.dgvDetails = New System.Windows.Forms.DataGridView
        Me.Label3 = New System.Windows.Forms.Label
        Me.pnlBasicSearch = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbExportTypes = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstExportType = New System.Windows.Forms.ListBox
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlFooter = New System.Windows.Forms.Panel
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlExistingFile = New System.Windows.Forms.Panel
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.cbWorksheet = New System.Windows.Forms.ComboBox
        Me.lblHFileName = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnFile = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlOTPConfirmation.SuspendLayout()
        CType(Me.dgvDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBasicSearch.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.pnlExistingFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlBasicSearch)
        Me.Panel1.Location = New System.Drawing.Point(14, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1067, 417)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.pnlOTPConfirmation)
        Me.Panel2.Controls.Add(Me.chkSaveToExistingFile)
        Me.Panel2.Controls.Add(Me.dgvDetails)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(468, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(599, 417)
        Me.Panel2.TabIndex = 2
        '
        'pnlOTPConfirmation
        '
        Me.pnlOTPConfirmation.BackColor = System.Drawing.Color.Silver
        Me.pnlOTPConfirmation.BackgroundImage = Global.Calritro.View.Common.WinResourceFile.ss_inner_bg
        Me.pnlOTPConfirmation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOTPConfirmation.Controls.Add(Me.Label5)
        Me.pnlOTPConfirmation.Controls.Add(Me.lnkResendOTP)
        Me.pnlOTPConfirmation.Controls.Add(Me.btnOTPCancel)
        Me.pnlOTPConfirmation.Controls.Add(Me.btnOTPOK)
        Me.pnlOTPConfirmation.Controls.Add(Me.txtOneTimePassCode)
        Me.pnlOTPConfirmation.Controls.Add(Me.Label4)
        Me.pnlOTPConfirmation.Location = New System.Drawing.Point(95, 234)
        Me.pnlOTPConfirmation.Name = "pnlOTPConfirmation"
        Me.pnlOTPConfirmation.Size = New System.Drawing.Size(493, 162)
        Me.pnlOTPConfirmation.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(24, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(406, 17)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "An email with the 6 digit OTP has been sent to your email address"
        '
        'lnkResendOTP
        '
        Me.lnkResendOTP.AutoSize = True
        Me.lnkResendOTP.Location = New System.Drawing.Point(350, 45)
        Me.lnkResendOTP.Name = "lnkResendOTP"
        Me.lnkResendOTP.Size = New System.Drawing.Size(91, 17)
        Me.lnkResendOTP.TabIndex = 25
        Me.lnkResendOTP.TabStop = True
        Me.lnkResendOTP.Text = "Re send  OTP"
        '
        'btnOTPCancel
        '
        Me.btnOTPCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOTPCancel.BackgroundImage = CType(resources.GetObject("btnOTPCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnOTPCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOTPCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOTPCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOTPCancel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnOTPCancel.Location = New System.Drawing.Point(200, 112)
        Me.btnOTPCancel.Name = "btnOTPCancel"
        Me.btnOTPCancel.Size = New System.Drawing.Size(126, 28)
        Me.btnOTPCancel.TabIndex = 24
        Me.btnOTPCancel.Text = "Cancel"
        Me.btnOTPCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnOTPOK
        '
        Me.btnOTPOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOTPOK.BackgroundImage = CType(resources.GetObject("btnOTPOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOTPOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOTPOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOTPOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOTPOK.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnOTPOK.Location = New System.Drawing.Point(337, 112)
        Me.btnOTPOK.Name = "btnOTPOK"
        Me.btnOTPOK.Size = New System.Drawing.Size(126, 28)
        Me.btnOTPOK.TabIndex = 23
        Me.btnOTPOK.Text = "OK"
        Me.btnOTPOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtOneTimePassCode
        '
        Me.txtOneTimePassCode.Location = New System.Drawing.Point(24, 41)
        Me.txtOneTimePassCode.Name = "txtOneTimePassCode"
        Me.txtOneTimePassCode.Size = New System.Drawing.Size(302, 24)
        Me.txtOneTimePassCode.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(24, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 17)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Enter OTP "
        '
        'chkSaveToExistingFile
        '
        Me.chkSaveToExistingFile.AutoSize = True
        Me.chkSaveToExistingFile.Location = New System.Drawing.Point(8, 392)
        Me.chkSaveToExistingFile.Name = "chkSaveToExistingFile"
        Me.chkSaveToExistingFile.Size = New System.Drawing.Size(146, 21)
        Me.chkSaveToExistingFile.TabIndex = 20
        Me.chkSaveToExistingFile.Text = "Save to existing file"
        Me.chkSaveToExistingFile.UseVisualStyleBackColor = True
        '
        'dgvDetails
        '
        Me.dgvDetails.AllowUserToDeleteRows = False
        Me.dgvDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDetails.Location = New System.Drawing.Point(11, 28)
        Me.dgvDetails.Name = "dgvDetails"
        Me.dgvDetails.RowHeadersWidth = 22
        Me.dgvDetails.Size = New System.Drawing.Size(584, 352)
        Me.dgvDetails.StandardTab = True
        Me.dgvDetails.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(7, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 17)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Enter Parameter Values:"
        '
        'pnlBasicSearch
        '
        Me.pnlBasicSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlBasicSearch.Controls.Add(Me.Label2)
        Me.pnlBasicSearch.Controls.Add(Me.cmbExportTypes)
        Me.pnlBasicSearch.Controls.Add(Me.Label1)
        Me.pnlBasicSearch.Controls.Add(Me.lstExportType)
        Me.pnlBasicSearch.Controls.Add(Me.lblName)
        Me.pnlBasicSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlBasicSearch.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlBasicSearch.Location = New System.Drawing.Point(0, 0)
        Me.pnlBasicSearch.Name = "pnlBasicSearch"
        Me.pnlBasicSearch.Size = New System.Drawing.Size(468, 417)
        Me.pnlBasicSearch.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(417, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = ">>>"
        '
        'cmbExportTypes
        '
        Me.cmbExportTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExportTypes.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbExportTypes.Location = New System.Drawing.Point(150, 387)
        Me.cmbExportTypes.MaxDropDownItems = 100
        Me.cmbExportTypes.Name = "cmbExportTypes"
        Me.cmbExportTypes.Size = New System.Drawing.Size(259, 25)
        Me.cmbExportTypes.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(7, 391)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 17)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Select File Format:"
        '
        'lstExportType
        '
        Me.lstExportType.FormattingEnabled = True
        Me.lstExportType.ItemHeight = 17
        Me.lstExportType.Location = New System.Drawing.Point(7, 28)
        Me.lstExportType.Name = "lstExportType"
        Me.lstExportType.Size = New System.Drawing.Size(402, 293)
        Me.lstExportType.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblName.Location = New System.Drawing.Point(7, 6)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(130, 17)
        Me.lblName.TabIndex = 18
        Me.lblName.Text = "Select Export Type:"
        '
        'pnlFooter
        '
        Me.pnlFooter.BackColor = System.Drawing.Color.Transparent
        Me.pnlFooter.Controls.Add(Me.btnExport)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Controls.Add(Me.pnlExistingFile)
        Me.pnlFooter.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.pnlFooter.Location = New System.Drawing.Point(14, 427)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(1067, 66)
        Me.pnlFooter.TabIndex = 5
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackgroundImage = CType(resources.GetObject("btnExport.BackgroundImage"), System.Drawing.Image)
        Me.btnExport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExport.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
        Me.btnExport.Location = New System.Drawing.Point(802, 2)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(126, 47)
        Me.btnExport.TabIndex = 3
        Me.btnExport.Text = "Export"
        Me.btnExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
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
        Me.btnCancel.Location = New System.Drawing.Point(937, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(126, 47)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Close"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'pnlExistingFile
        '
        Me.pnlExistingFile.Controls.Add(Me.txtFileName)
        Me.pnlExistingFile.Controls.Add(Me.cbWorksheet)
        Me.pnlExistingFile.Controls.Add(Me.lblHFileName)
        Me.pnlExistingFile.Controls.Add(Me.Label6)
        Me.pnlExistingFile.Controls.Add(Me.btnFile)
        Me.pnlExistingFile.Location = New System.Drawing.Point(4, 1)
        Me.pnlExistingFile.Name = "pnlExistingFile"
        Me.pnlExistingFile.Size = New System.Drawing.Size(790, 62)
        Me.pnlExistingFile.TabIndex = 208
        Me.pnlExistingFile.Visible = False
        '
        'txtFileName
        '
        Me.txtFileName.BackColor = System.Drawing.Color.White
        Me.txtFileName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileName.Location = New System.Drawing.Point(146, 2)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(569, 24)
        Me.txtFileName.TabIndex = 0
        '
        'cbWorksheet
        '
        Me.cbWorksheet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWorksheet.FormattingEnabled = True
        Me.cbWorksheet.Location = New System.Drawing.Point(146, 34)
        Me.cbWorksheet.Name = "cbWorksheet"
        Me.cbWorksheet.Size = New System.Drawing.Size(259, 25)
        Me.cbWorksheet.TabIndex = 207
        '
        'lblHFileName
        '
        Me.lblHFileName.AutoSize = True
        Me.lblHFileName.Location = New System.Drawing.Point(6, 7)
        Me.lblHFileName.Name = "lblHFileName"
        Me.lblHFileName.Size = New System.Drawing.Size(70, 17)
        Me.lblHFileName.TabIndex = 204
        Me.lblHFileName.Text = "File Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 17)
        Me.Label6.TabIndex = 206
        Me.Label6.Text = "Worksheet:"
        '
        'btnFile
        '
        Me.btnFile.BackgroundImage = CType(resources.GetObject("btnFile.BackgroundImage"), System.Drawing.Image)
        Me.btnFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFile.Image = CType(resources.GetObject("btnFile.Image"), System.Drawing.Image)
        Me.btnFile.Location = New System.Drawing.Point(724, 1)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(43, 28)
        Me.btnFile.TabIndex = 203
        Me.btnFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'frmDataExport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(1120, 514)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.Name = "frmDataExport"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.Text = "Data Export"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlOTPConfirmation.ResumeLayout(False)
        Me.pnlOTPConfirmation.PerformLayout()
        CType(Me.dgvDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBasicSearch.ResumeLayout(False)
        Me.pnlBasicSearch.PerformLayout()
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlExistingFile.ResumeLayout(False)
        Me.pnlExistingFile.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlBasicSearch As System.Windows.Forms.Panel
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lstExportType As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbExportTypes As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvDetails As System.Windows.Forms.DataGridView
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents cbWorksheet As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnFile As System.Windows.Forms.Button
    Friend WithEvents lblHFileName As System.Windows.Forms.Label
    Friend WithEvents chkSaveToExistingFile As System.Windows.Forms.CheckBox
    Friend WithEvents pnlExistingFile As System.Windows.Forms.Panel
    Friend WithEvents pnlOTPConfirmation As System.Windows.Forms.Panel
    Friend WithEvents btnOTPCancel As System.Windows.Forms.Button
    Friend WithEvents btnOTPOK As System.Windows.Forms.Button
    Friend WithEvents txtOneTimePassCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lnkResendOTP As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
