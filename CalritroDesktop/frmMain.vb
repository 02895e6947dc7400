''' <summary>
''' The start form, which frmMainTabbed shows as its first tab. frmBase and frmMainTabbed know it by
''' its name: its tab cannot be closed, and a screen it owns opens as a tab.
''' </summary>
Public Class frmMain
    Inherits Calritro.View.Common.frmBase

    Public Sub New()
        Me.Name = "frmMain"
    End Sub

End Class
