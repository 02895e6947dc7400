Public Class frmNoteViewer
    Inherits frmBase

#Region "---------------------------Constructors----------------------------"
    ''' <summary>
    ''' To show the Note string
    ''' </summary>
    Public WriteOnly Property Note() As String
        Set(ByVal value As String)
            ' The box is read-only, so the note can only be set from code.
            txtNote.Text = value
        End Set
    End Property
    ''' <summary>
    ''' To show the title of form
    ''' </summary>
    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            ' A null or empty title keeps the designer title "notes". Any other title is shown in
            ' lower case, so "Order Notes" becomes "order notes".
            If Not String.IsNullOrEmpty(value) Then
                Me.Text = value.ToLower
            End If
        End Set
    End Property
#End Region
#Region "----------------------- Event Procedures ----------------------"
    ''' <summary>
    ''' To close the form
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "calritro connect")
        End Try
    End Sub
#End Region
End Class
