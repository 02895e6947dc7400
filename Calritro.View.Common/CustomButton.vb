''' <summary>
''' Button of the screens whose caption frmBase translates with the rest of the form.
''' </summary>
Public Class CustomButton
    Inherits Button
End Class
