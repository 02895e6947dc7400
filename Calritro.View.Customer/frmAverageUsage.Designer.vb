<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAverageUsage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAverageUsage))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlAvgUsage = New System.Windows.Forms.Panel()
        Me.lblIntnational = New System.Windows.Forms.Label()
        Me.lblRoaming = New System.Windows.Forms.Label()
        Me.lblData = New System.Windows.Forms.Label()
        Me.lblTexts = New System.Windows.Forms.Label()
        Me.lblLocalMins = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pnlAvgUsage.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.Label1.Location = New System.Drawing.Point(17, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total Local Minutes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.Label2.Location = New System.Drawing.Point(17, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Total Texts"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.Label3.Location = New System.Drawing.Point(17, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total Data"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.Label4.Location = New System.Drawing.Point(17, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Total Roaming Minutes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.Label5.Location = New System.Drawing.Point(17, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Total International Minutes"
        '
        'pnlAvgUsage
        '
        Me.pnlAvgUsage.BackColor = System.Drawing.Color.Transparent
        Me.pnlAvgUsage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAvgUsage.Controls.Add(Me.lblIntnational)
        Me.pnlAvgUsage.Controls.Add(Me.lblRoaming)
        Me.pnlAvgUsage.Controls.Add(Me.lblData)
        Me.pnlAvgUsage.Controls.Add(Me.lblTexts)
        Me.pnlAvgUsage.Controls.Add(Me.lblLocalMins)
        Me.pnlAvgUsage.Controls.Add(Me.Label10)
        Me.pnlAvgUsage.Controls.Add(Me.Label9)
        Me.pnlAvgUsage.Controls.Add(Me.Label8)
        Me.pnlAvgUsage.Controls.Add(Me.Label7)
        Me.pnlAvgUsage.Controls.Add(Me.Label6)
        Me.pnlAvgUsage.Controls.Add(Me.Label1)
        Me.pnlAvgUsage.Controls.Add(Me.Label5)
        Me.pnlAvgUsage.Controls.Add(Me.Label2)
        Me.pnlAvgUsage.Controls.Add(Me.Label4)
        Me.pnlAvgUsage.Controls.Add(Me.Label3)
        Me.pnlAvgUsage.Location = New System.Drawing.Point(16, 40)
        Me.pnlAvgUsage.Name = "pnlAvgUsage"
        Me.pnlAvgUsage.Size = New System.Drawing.Size(296, 169)
        Me.pnlAvgUsage.TabIndex = 5
        '
        'lblIntnational
        '
        Me.lblIntnational.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.lblIntnational.Location = New System.Drawing.Point(202, 136)
        Me.lblIntnational.Name = "lblIntnational"
        Me.lblIntnational.Size = New System.Drawing.Size(74, 16)
        Me.lblIntnational.TabIndex = 14
        Me.lblIntnational.Text = "000"
        Me.lblIntnational.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRoaming
        '
        Me.lblRoaming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.lblRoaming.Location = New System.Drawing.Point(202, 106)
        Me.lblRoaming.Name = "lblRoaming"
        Me.lblRoaming.Size = New System.Drawing.Size(74, 16)
        Me.lblRoaming.TabIndex = 13
        Me.lblRoaming.Text = "000"
        Me.lblRoaming.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblData
        '
        Me.lblData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.lblData.Location = New System.Drawing.Point(199, 77)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(77, 16)
        Me.lblData.TabIndex = 12
        Me.lblData.Text = "000"
        Me.lblData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTexts
        '
        Me.lblTexts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.lblTexts.Location = New System.Drawing.Point(202, 47)
        Me.lblTexts.Name = "lblTexts"
        Me.lblTexts.Size = New System.Drawing.Size(74, 16)
        Me.lblTexts.TabIndex = 11
        Me.lblTexts.Text = "000"
        Me.lblTexts.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLocalMins
        '
        Me.lblLocalMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!)
        Me.lblLocalMins.Location = New System.Drawing.Point(202, 15)
        Me.lblLocalMins.Name = "lblLocalMins"
        Me.lblLocalMins.Size = New System.Drawing.Size(74, 16)
        Me.lblLocalMins.TabIndex = 10
        Me.lblLocalMins.Text = "000"
        Me.lblLocalMins.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(183, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = " : "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(183, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = " : "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(183, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = " : "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(183, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = " : "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(183, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = " : "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(11, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Average Usage Details"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(177, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "(Avg over 3 months)"
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(242, 259)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 38)
        Me.btnClose.TabIndex = 237
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.Visible = False
        '
        'frmAverageUsage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(331, 222)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.pnlAvgUsage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmAverageUsage"
        Me.pnlAvgUsage.ResumeLayout(False)
        Me.pnlAvgUsage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlAvgUsage As System.Windows.Forms.Panel
    Friend WithEvents lblIntnational As System.Windows.Forms.Label
    Friend WithEvents lblRoaming As System.Windows.Forms.Label
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents lblTexts As System.Windows.Forms.Label
    Friend WithEvents lblLocalMins As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
