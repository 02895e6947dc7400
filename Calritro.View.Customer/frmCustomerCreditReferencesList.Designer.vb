<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerCreditReferencesList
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
        Me.dgvCustomerCreditReferencesList = New System.Windows.Forms.DataGridView()
        CType(Me.dgvCustomerCreditReferencesList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvCustomerCreditReferencesList
        '
        Me.dgvCustomerCreditReferencesList.AllowUserToAddRows = False
        Me.dgvCustomerCreditReferencesList.AllowUserToDeleteRows = False
        Me.dgvCustomerCreditReferencesList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCustomerCreditReferencesList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCustomerCreditReferencesList.Location = New System.Drawing.Point(12, 8)
        Me.dgvCustomerCreditReferencesList.Name = "dgvCustomerCreditReferencesList"
        Me.dgvCustomerCreditReferencesList.ReadOnly = True
        Me.dgvCustomerCreditReferencesList.RowHeadersWidth = 21
        Me.dgvCustomerCreditReferencesList.Size = New System.Drawing.Size(548, 194)
        Me.dgvCustomerCreditReferencesList.TabIndex = 1
        '
        'frmCustomerCreditReferencesList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 214)
        Me.Controls.Add(Me.dgvCustomerCreditReferencesList)
        Me.Name = "frmCustomerCreditReferencesList"
        Me.Text = "credit check history"
        CType(Me.dgvCustomerCreditReferencesList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvCustomerCreditReferencesList As System.Windows.Forms.DataGridView
End Class
