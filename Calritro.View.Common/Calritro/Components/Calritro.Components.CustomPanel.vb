Namespace Global.Calritro.Components
''' <summary>
''' Control class which inhertits from System.Windows.Forms.Panel
''' </summary>
Public Class CustomPannel
    Inherits Panel

    Sub New()
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ' Double buffering only takes effect together with UserPaint and AllPaintingInWmPaint, and
        ' UpdateStyles applies the new styles.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        Me.UpdateStyles()
    End Sub

    'corner diameter
    Private iDiameter As Integer

    'as border is moved inside according to panel
    Private iPadding As Integer = 5

    ''' <summary>
    ''' Property used to set the border corners's diameter of the panel
    ''' </summary>
    ''' <value>integer value for the corner's diameter</value>
    Public Property Diameter() As Integer
        Get
            Return iDiameter
        End Get
        Set(ByVal Value As Integer)
            iDiameter = Value
        End Set
    End Property

    ''' <summary>
    ''' overriden method used to check for diameter value and call respective function for drawing the border for the panel
    ''' </summary>
    ''' <param name="e">PaintEventArgs - used to draw graphics on windows form</param>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' A diameter of zero or less draws no border.
        If Diameter > 0 Then
            DrawRoundedRectangle(e)
        End If
    End Sub

    ''' <summary>
    ''' draws borders for the panel control with rounded rectangle
    ''' </summary>
    ''' <param name="e">PaintEventArgs - used to draw graphics on windows form</param>
    Private Sub DrawRoundedRectangle(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics

        ' The border follows the whole client area, whatever part of it is being repainted.
        Dim bounds As New Rectangle(Me.ClientRectangle.X, Me.ClientRectangle.Y, Me.ClientRectangle.Width, Me.ClientRectangle.Height)

        Dim p As New Pen(Me.ForeColor)

        'variables
        Dim X As Integer = bounds.X
        Dim Y As Integer = bounds.Y
        ' Right and bottom edges are pulled in by iPadding so the pen stays inside. A 200 x 100
        ' area gives a 195 x 95 border.
        Dim Width As Integer = bounds.Width - iPadding
        Dim Height As Integer = bounds.Height - iPadding
        Dim Diameter As Integer = Me.Diameter

        '2. Draw the borders with lines and Arc
        Dim borderRect As New RectangleF(X, Y, Width, Height)
        Dim arcRect As RectangleF = New RectangleF(borderRect.Location, New SizeF(Diameter, Diameter))

        'top left
        g.DrawArc(p, arcRect, 180, 90)
        ' Straight edges start half a diameter in, so a Diameter of 20 leaves 10 px at each corner
        ' for the arc.
        g.DrawLine(p, X + CInt(Diameter / 2), Y, X + Width - CInt(Diameter / 2), Y)

        'top right
        arcRect.X = (borderRect.Right - Diameter)
        ' arcRect moves corner by corner, so each step relies on the X or Y set before it.
        g.DrawArc(p, arcRect, 270, 90)
        g.DrawLine(p, X + Width, Y + CInt(Diameter / 2), X + Width, Y + Height - CInt(Diameter / 2))

        'bottom right
        arcRect.Y = (borderRect.Bottom - Diameter)
        g.DrawArc(p, arcRect, 0, 90)
        g.DrawLine(p, X + CInt(Diameter / 2), Y + Height, X + Width - CInt(Diameter / 2), Y + Height)

        'bottom left
        arcRect.X = borderRect.Left
        g.DrawArc(p, arcRect, 90, 90)
        g.DrawLine(p, X, Y + CInt(Diameter / 2), X, Y + Height - CInt(Diameter / 2))
        p.Dispose()
    End Sub
End Class
End Namespace
