' Wraps the Windows Forms tooltip so that each caption set through it passes through TranslateText
' first.
Imports System.Windows.Forms

Public NotInheritable Class MySettings
End Class
Public Class ToolTip : Inherits System.Windows.Forms.ToolTip
    Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' This hides the base method, so calls made through a base-typed ToolTip reference skip
    ''' TranslateText.
    ''' </summary>
    Overloads Sub SetToolTip(ByVal control As System.Windows.Forms.Control, ByVal caption As String)
        MyBase.SetToolTip(control, TranslateText(caption, ""))
    End Sub

End Class
