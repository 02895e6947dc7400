''' <summary>
''' Displays a PDF file in an embedded viewer control. The caller must set FilePath before the form
''' loads, because the Load handler hands that path to the control's LoadFile only once. A path that
''' is never set reaches the control as an empty string. Any load error is rethrown to the code that
''' opened the form.
''' </summary>
Public Class frmPDFViewer
    Inherits frmBase

#Region "------------------- Global Declarations -----------------------"

    Private strFilePath As String = ""

#End Region
    Public Sub New()
        MyBase.New()
        Me.IsDoubleBufferEnabled = False
        Me.IsDoubleBufferEnabled = False
        InitializeComponent()
    End Sub

#Region "----------------------- Properties ----------------------------"

    Public Property FilePath() As String
        Get
            Return strFilePath
        End Get
        Set(ByVal Value As String)
            strFilePath = Value
        End Set
    End Property

#End Region
#Region "----------------------- Event Procedures ----------------------"
    Private Sub frmPDFViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.axAcroPDF1.LoadFile(strFilePath)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

End Class
