<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankDetailsEE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBankDetailsEE))
        Me.flpBankDetails = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlSortCode = New System.Windows.Forms.Panel()
        Me.lblValSortCode = New System.Windows.Forms.Label()
        Me.btnBank = New System.Windows.Forms.Button()
        Me.txtbankSortCode = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.btnBankEdit = New System.Windows.Forms.Button()
        Me.pnlAccountNo = New System.Windows.Forms.Panel()
        Me.lblValAccountNumber = New System.Windows.Forms.Label()
        Me.txtBankAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.pnlBankName = New System.Windows.Forms.Panel()
        Me.lblValBankName = New System.Windows.Forms.Label()
        Me.txtBankName = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.pnlBranchName = New System.Windows.Forms.Panel()
        Me.txtBranchName = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.pnlHoldersName = New System.Windows.Forms.Panel()
        Me.lblValHoldersName = New System.Windows.Forms.Label()
        Me.txtAccountHolderName = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.pnlDurationBank = New System.Windows.Forms.Panel()
        Me.lblDurationWithBank = New System.Windows.Forms.Label()
        Me.txtMonthsBank = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtYearsBank = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.flpBankDetails.SuspendLayout()
        Me.pnlSortCode.SuspendLayout()
        Me.pnlAccountNo.SuspendLayout()
        Me.pnlBankName.SuspendLayout()
        Me.pnlBranchName.SuspendLayout()
        Me.pnlHoldersName.SuspendLayout()
        Me.pnlDurationBank.SuspendLayout()
        Me.SuspendLayout()
        '
        'flpBankDetails
        '
        Me.flpBankDetails.BackColor = System.Drawing.Color.Transparent
        Me.flpBankDetails.Controls.Add(Me.pnlSortCode)
        Me.flpBankDetails.Controls.Add(Me.pnlAccountNo)
        Me.flpBankDetails.Controls.Add(Me.pnlBankName)
        Me.flpBankDetails.Controls.Add(Me.pnlBranchName)
        Me.flpBankDetails.Controls.Add(Me.pnlHoldersName)
        Me.flpBankDetails.Controls.Add(Me.pnlDurationBank)
        Me.flpBankDetails.Controls.Add(Me.Panel10)
        Me.flpBankDetails.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flpBankDetails.Location = New System.Drawing.Point(12, 44)
        Me.flpBankDetails.Margin = New System.Windows.Forms.Padding(1)
        Me.flpBankDetails.Name = "flpBankDetails"
        Me.flpBankDetails.Size = New System.Drawing.Size(336, 143)
        Me.flpBankDetails.TabIndex = 1
        '
        'pnlSortCode
        '
        Me.pnlSortCode.Controls.Add(Me.lblValSortCode)
        Me.pnlSortCode.Controls.Add(Me.btnBank)
        Me.pnlSortCode.Controls.Add(Me.txtbankSortCode)
        Me.pnlSortCode.Controls.Add(Me.Label51)
        Me.pnlSortCode.Controls.Add(Me.btnBankEdit)
        Me.pnlSortCode.Location = New System.Drawing.Point(3, 1)
        Me.pnlSortCode.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.pnlSortCode.Name = "pnlSortCode"
        Me.pnlSortCode.Size = New System.Drawing.Size(332, 23)
        Me.pnlSortCode.TabIndex = 0
        '
        'lblValSortCode
        '
        Me.lblValSortCode.BackColor = System.Drawing.Color.Transparent
        Me.lblValSortCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValSortCode.ForeColor = System.Drawing.Color.Red
        Me.lblValSortCode.Location = New System.Drawing.Point(294, 2)
        Me.lblValSortCode.Name = "lblValSortCode"
        Me.lblValSortCode.Size = New System.Drawing.Size(16, 17)
        Me.lblValSortCode.TabIndex = 5
        Me.lblValSortCode.Text = "*"
        '
        'btnBank
        '
        Me.btnBank.BackgroundImage = CType(resources.GetObject("btnBank.BackgroundImage"), System.Drawing.Image)
        Me.btnBank.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBank.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBank.Image = CType(resources.GetObject("btnBank.Image"), System.Drawing.Image)
        Me.btnBank.Location = New System.Drawing.Point(232, 1)
        Me.btnBank.Name = "btnBank"
        Me.btnBank.Size = New System.Drawing.Size(25, 22)
        Me.btnBank.TabIndex = 2
        '
        'txtbankSortCode
        '
        Me.txtbankSortCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbankSortCode.Location = New System.Drawing.Point(114, 2)
        Me.txtbankSortCode.Name = "txtbankSortCode"
        Me.txtbankSortCode.Size = New System.Drawing.Size(112, 20)
        Me.txtbankSortCode.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(3, 6)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(57, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Sort Code:"
        '
        'btnBankEdit
        '
        Me.btnBankEdit.BackgroundImage = CType(resources.GetObject("btnBankEdit.BackgroundImage"), System.Drawing.Image)
        Me.btnBankEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBankEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBankEdit.Image = CType(resources.GetObject("btnBankEdit.Image"), System.Drawing.Image)
        Me.btnBankEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBankEdit.Location = New System.Drawing.Point(262, 1)
        Me.btnBankEdit.Name = "btnBankEdit"
        Me.btnBankEdit.Size = New System.Drawing.Size(25, 22)
        Me.btnBankEdit.TabIndex = 3
        Me.btnBankEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBankEdit.UseVisualStyleBackColor = True
        '
        'pnlAccountNo
        '
        Me.pnlAccountNo.Controls.Add(Me.lblValAccountNumber)
        Me.pnlAccountNo.Controls.Add(Me.txtBankAccountNumber)
        Me.pnlAccountNo.Controls.Add(Me.Label50)
        Me.pnlAccountNo.Location = New System.Drawing.Point(3, 26)
        Me.pnlAccountNo.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.pnlAccountNo.Name = "pnlAccountNo"
        Me.pnlAccountNo.Size = New System.Drawing.Size(332, 23)
        Me.pnlAccountNo.TabIndex = 1
        '
        'lblValAccountNumber
        '
        Me.lblValAccountNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblValAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValAccountNumber.ForeColor = System.Drawing.Color.Red
        Me.lblValAccountNumber.Location = New System.Drawing.Point(313, 2)
        Me.lblValAccountNumber.Name = "lblValAccountNumber"
        Me.lblValAccountNumber.Size = New System.Drawing.Size(16, 17)
        Me.lblValAccountNumber.TabIndex = 5
        Me.lblValAccountNumber.Text = "*"
        '
        'txtBankAccountNumber
        '
        Me.txtBankAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankAccountNumber.Location = New System.Drawing.Point(114, 2)
        Me.txtBankAccountNumber.Name = "txtBankAccountNumber"
        Me.txtBankAccountNumber.Size = New System.Drawing.Size(196, 20)
        Me.txtBankAccountNumber.TabIndex = 1
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Account Number:"
        '
        'pnlBankName
        '
        Me.pnlBankName.Controls.Add(Me.lblValBankName)
        Me.pnlBankName.Controls.Add(Me.txtBankName)
        Me.pnlBankName.Controls.Add(Me.Label88)
        Me.pnlBankName.Location = New System.Drawing.Point(3, 51)
        Me.pnlBankName.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.pnlBankName.Name = "pnlBankName"
        Me.pnlBankName.Size = New System.Drawing.Size(332, 23)
        Me.pnlBankName.TabIndex = 2
        '
        'lblValBankName
        '
        Me.lblValBankName.BackColor = System.Drawing.Color.Transparent
        Me.lblValBankName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValBankName.ForeColor = System.Drawing.Color.Red
        Me.lblValBankName.Location = New System.Drawing.Point(313, 2)
        Me.lblValBankName.Name = "lblValBankName"
        Me.lblValBankName.Size = New System.Drawing.Size(16, 17)
        Me.lblValBankName.TabIndex = 5
        Me.lblValBankName.Text = "*"
        '
        'txtBankName
        '
        Me.txtBankName.AcceptsReturn = True
        Me.txtBankName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankName.Location = New System.Drawing.Point(114, 2)
        Me.txtBankName.MaxLength = 50
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(196, 20)
        Me.txtBankName.TabIndex = 1
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(3, 6)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(66, 13)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Bank Name:"
        '
        'pnlBranchName
        '
        Me.pnlBranchName.Controls.Add(Me.txtBranchName)
        Me.pnlBranchName.Controls.Add(Me.Label89)
        Me.pnlBranchName.Location = New System.Drawing.Point(3, 76)
        Me.pnlBranchName.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.pnlBranchName.Name = "pnlBranchName"
        Me.pnlBranchName.Size = New System.Drawing.Size(332, 23)
        Me.pnlBranchName.TabIndex = 3
        '
        'txtBranchName
        '
        Me.txtBranchName.BackColor = System.Drawing.Color.White
        Me.txtBranchName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranchName.ForeColor = System.Drawing.Color.Black
        Me.txtBranchName.Location = New System.Drawing.Point(114, 2)
        Me.txtBranchName.MaxLength = 50
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Size = New System.Drawing.Size(196, 20)
        Me.txtBranchName.TabIndex = 1
        Me.txtBranchName.TabStop = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(3, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(91, 16)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "Branch Name:"
        '
        'pnlHoldersName
        '
        Me.pnlHoldersName.Controls.Add(Me.lblValHoldersName)
        Me.pnlHoldersName.Controls.Add(Me.txtAccountHolderName)
        Me.pnlHoldersName.Controls.Add(Me.Label48)
        Me.pnlHoldersName.Location = New System.Drawing.Point(3, 101)
        Me.pnlHoldersName.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.pnlHoldersName.Name = "pnlHoldersName"
        Me.pnlHoldersName.Size = New System.Drawing.Size(332, 23)
        Me.pnlHoldersName.TabIndex = 4
        '
        'lblValHoldersName
        '
        Me.lblValHoldersName.BackColor = System.Drawing.Color.Transparent
        Me.lblValHoldersName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValHoldersName.ForeColor = System.Drawing.Color.Red
        Me.lblValHoldersName.Location = New System.Drawing.Point(313, 2)
        Me.lblValHoldersName.Name = "lblValHoldersName"
        Me.lblValHoldersName.Size = New System.Drawing.Size(16, 17)
        Me.lblValHoldersName.TabIndex = 5
        Me.lblValHoldersName.Text = "*"
        '
        'txtAccountHolderName
        '
        Me.txtAccountHolderName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountHolderName.Location = New System.Drawing.Point(114, 2)
        Me.txtAccountHolderName.Name = "txtAccountHolderName"
        Me.txtAccountHolderName.Size = New System.Drawing.Size(196, 20)
        Me.txtAccountHolderName.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(3, 6)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Holders Name:"
        '
        'pnlDurationBank
        '
        Me.pnlDurationBank.Controls.Add(Me.lblDurationWithBank)
        Me.pnlDurationBank.Controls.Add(Me.txtMonthsBank)
        Me.pnlDurationBank.Controls.Add(Me.Label49)
        Me.pnlDurationBank.Controls.Add(Me.txtYearsBank)
        Me.pnlDurationBank.Controls.Add(Me.Label94)
        Me.pnlDurationBank.Controls.Add(Me.Label93)
        Me.pnlDurationBank.Location = New System.Drawing.Point(341, 1)
        Me.pnlDurationBank.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.pnlDurationBank.Name = "pnlDurationBank"
        Me.pnlDurationBank.Size = New System.Drawing.Size(332, 23)
        Me.pnlDurationBank.TabIndex = 5
        Me.pnlDurationBank.Visible = False
        '
        'lblDurationWithBank
        '
        Me.lblDurationWithBank.BackColor = System.Drawing.Color.Transparent
        Me.lblDurationWithBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDurationWithBank.ForeColor = System.Drawing.Color.Red
        Me.lblDurationWithBank.Location = New System.Drawing.Point(283, 4)
        Me.lblDurationWithBank.Name = "lblDurationWithBank"
        Me.lblDurationWithBank.Size = New System.Drawing.Size(16, 17)
        Me.lblDurationWithBank.TabIndex = 5
        Me.lblDurationWithBank.Text = "*"
        '
        'txtMonthsBank
        '
        Me.txtMonthsBank.Location = New System.Drawing.Point(244, 2)
        Me.txtMonthsBank.MaxLength = 2
        Me.txtMonthsBank.Name = "txtMonthsBank"
        Me.txtMonthsBank.Size = New System.Drawing.Size(33, 21)
        Me.txtMonthsBank.TabIndex = 4
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(2, 5)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(103, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Duration With Bank:"
        '
        'txtYearsBank
        '
        Me.txtYearsBank.Location = New System.Drawing.Point(159, 1)
        Me.txtYearsBank.MaxLength = 2
        Me.txtYearsBank.Name = "txtYearsBank"
        Me.txtYearsBank.Size = New System.Drawing.Size(33, 21)
        Me.txtYearsBank.TabIndex = 2
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(194, 5)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(50, 13)
        Me.Label94.TabIndex = 3
        Me.Label94.Text = "(Months)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(111, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(42, 13)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "(Years)"
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(341, 26)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(332, 23)
        Me.Panel10.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(162, 191)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(258, 191)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Please enter the bank details to proceed."
        '
        'frmBankDetailsEE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 236)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.flpBankDetails)
        Me.Name = "frmBankDetailsEE"
        Me.Text = "Bank Details"
        Me.flpBankDetails.ResumeLayout(False)
        Me.pnlSortCode.ResumeLayout(False)
        Me.pnlSortCode.PerformLayout()
        Me.pnlAccountNo.ResumeLayout(False)
        Me.pnlAccountNo.PerformLayout()
        Me.pnlBankName.ResumeLayout(False)
        Me.pnlBankName.PerformLayout()
        Me.pnlBranchName.ResumeLayout(False)
        Me.pnlBranchName.PerformLayout()
        Me.pnlHoldersName.ResumeLayout(False)
        Me.pnlHoldersName.PerformLayout()
        Me.pnlDurationBank.ResumeLayout(False)
        Me.pnlDurationBank.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents flpBankDetails As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlSortCode As System.Windows.Forms.Panel
    Friend WithEvents lblValSortCode As System.Windows.Forms.Label
    Friend WithEvents btnBank As System.Windows.Forms.Button
    Public WithEvents txtbankSortCode As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents btnBankEdit As System.Windows.Forms.Button
    Friend WithEvents pnlAccountNo As System.Windows.Forms.Panel
    Friend WithEvents lblValAccountNumber As System.Windows.Forms.Label
    Public WithEvents txtBankAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents pnlBankName As System.Windows.Forms.Panel
    Friend WithEvents lblValBankName As System.Windows.Forms.Label
    Public WithEvents txtBankName As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents pnlBranchName As System.Windows.Forms.Panel
    Public WithEvents txtBranchName As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents pnlHoldersName As System.Windows.Forms.Panel
    Friend WithEvents lblValHoldersName As System.Windows.Forms.Label
    Public WithEvents txtAccountHolderName As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents pnlDurationBank As System.Windows.Forms.Panel
    Friend WithEvents lblDurationWithBank As System.Windows.Forms.Label
    Public WithEvents txtMonthsBank As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents txtYearsBank As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
