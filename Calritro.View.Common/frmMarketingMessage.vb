''' <summary>
''' Shows a marketing message and reports the user's answer through DialogResult. OK sets Yes, Close
''' sets No, and a form with no message also ends with No. The constructor only stores the text. The
''' Load handler then either copies it into the rich text box or closes the form at once, so a
''' caller reading DialogResult can tell a skipped message from an acknowledged one. Each handler
''' shows any exception in a critical message box and does not pass it on.
''' </summary>
Public Class frmMarketingMessage
    Inherits frmBase

#Region "------------------- Global Declarations -----------------------"
    Private sMessage As String
#End Region
#Region "---------------------- Constructors ---------------------------"
    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByVal sMarketingMessage As String)
        InitializeComponent()
        Me.sMessage = sMarketingMessage
    End Sub
#End Region
#Region "----------------------- Event Procedures ----------------------"
    ''' <summary>
    ''' Form Load Event
    ''' </summary>
    Private Sub frmMarketingMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A Nothing message still reaches the second comparison, since Or does not
            ' short-circuit. Visual Basic treats Nothing as equal to "", so both cases take the No
            ' branch.
            If sMessage Is Nothing Or sMessage = "" Then
                DialogResult = DialogResult.No
                Me.Close()
            Else
                rtbMessage.Text = sMessage
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub
    ''' <summary>
    ''' Ok Button Click Event
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            DialogResult = DialogResult.Yes
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub
    ''' <summary>
    ''' Close Button Click Event
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            DialogResult = DialogResult.No
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub
#End Region
End Class
