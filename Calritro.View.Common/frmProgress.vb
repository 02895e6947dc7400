''' <summary>
''' Shows a fixed progress message. The text given to the constructor is kept in a field and copied
''' into the label when the form loads, and this class offers no way to change it afterward.
''' </summary>
Public Class frmProgress
#Region "------------------- Global Declarations -----------------------"

    Private strProgressMsg As String = ""

#End Region
#Region "----------------------- Constructor ----------------------------"

    Public Sub New(ByVal ProgressMsg As String)
        MyBase.New()
        InitializeComponent()
        Me.strProgressMsg = ProgressMsg
    End Sub

#End Region
#Region "----------------------- Event Procedures ----------------------"
    ''' <summary>
    ''' Form Load event 
    ''' </summary>
    Private Sub frmProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProgressMsg.Text = Me.strProgressMsg
    End Sub
#End Region

End Class
