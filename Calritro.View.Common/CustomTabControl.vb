''' <summary>
''' Tab control of the screens, drawn in the application's tab style; frmBase translates its pages.
''' </summary>
Public Class CustomTabControl
    Inherits System.Windows.Forms.CustomTabControll
End Class
