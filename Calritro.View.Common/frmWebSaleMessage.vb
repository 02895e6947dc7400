''' <summary>
''' Shows the outcome of a check row by row (sText) under a one-line summary (sLable), with a
''' warning or an information sign (bIsWarning). Ok closes it.
''' </summary>
Public Class frmWebSaleMessage
    Inherits frmBase

    Public sText As String = ""
    Public sLable As String = ""
    Public bIsWarning As Boolean = False

    Private Sub frmWebSaleMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMessage.Text = sLable
        txtMessage.Text = sText
        picSign.Image = IIf(bIsWarning, SystemIcons.Warning, SystemIcons.Information).ToBitmap()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
