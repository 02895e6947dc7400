' Shows a topmost progress window whose message text and logo visibility are read from shared
' values in mCommon when it loads, then closes itself once a timer tick finds
' mCommon.gbAbortPregressThread set.
Imports Calritro.View.Common

Public Class frmLoadingProgress


    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        Console.WriteLine("Timer tiks...")
        ' The form polls this flag on each tick, so it stays open until other code sets it.
        If mCommon.gbAbortPregressThread Then
            Me.Close()
        End If
    End Sub

    Private Sub frmLoadingProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ptWelsaNoLogo.Visible = mCommon.gbShowWelsaNoLog
            Me.lblProgressMsg.Text = mCommon.gsProgressMessage
            Me.TopLevel = True
            Me.TopMost = True

            ' With the logo hidden, the window is narrowed to 200 pixels.
            If mCommon.gbShowWelsaNoLog = False Then
                Me.Width = 200
            Else

            End If
            Me.TopLevel = True

        Catch ex As Exception

        End Try

    End Sub

   
End Class
