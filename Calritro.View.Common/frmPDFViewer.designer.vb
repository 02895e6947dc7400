<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPDFViewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPDFViewer))
        Me.axAcroPDF1 = New AxAcroPDFLib.AxAcroPDF
        CType(Me.axAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'axAcroPDF1
        '
        Me.axAcroPDF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.axAcroPDF1.Enabled = True
        Me.axAcroPDF1.Location = New System.Drawing.Point(0, 0)
        Me.axAcroPDF1.Name = "axAcroPDF1"
        Me.axAcroPDF1.OcxState = CType(resources.GetObject("axAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.axAcroPDF1.Size = New System.Drawing.Size(763, 651)
        Me.axAcroPDF1.TabIndex = 1
        '
        'frmPDFViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 651)
        Me.Controls.Add(Me.axAcroPDF1)
        Me.MinimizeBox = False
        Me.Name = "frmPDFViewer"
        Me.Text = "report viewer"
        CType(Me.axAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents axAcroPDF1 As AxAcroPDFLib.AxAcroPDF
End Class
