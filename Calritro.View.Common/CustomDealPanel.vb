' Draws a deal card on a panel: a title, a description, a GP line, a price and a handset image,
' each at a fixed pixel spot over the panel's own background, all repainted from OnPaint. The text
' and style properties only store values and draw on the next paint. Selected swaps
' BackgroundImage with BackgroundImageSelected and keeps the replaced image so it can be put back.
' A click on any card clears Selected on every card under the same parent, then selects the
' clicked one, so a group of sibling cards acts like a single choice.
Partial Public Class CustomDealPanel
    Inherits System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New(Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so styles, designer setup
        ' and default fonts are in place before the container takes the panel.
        MyClass.New()
        ' Adding to the container puts the panel in the designer's component list, which disposes
        ' it along with the container.
        Container.Add(Me)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New()
        ' These styles allow a BackColor with alpha, draw through a back buffer to cut flicker,
        ' and repaint the whole panel on resize.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.ResizeRedraw, True)
        Me.ResizeRedraw = True

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DealTitleFont = Me.Font
        ' Each font holds the panel's Font as it is right now; a later change to Font does not
        ' reach these four properties.
        DealDescriptionFont = Me.Font
        DealPriceFont = Me.Font
        DealGPFont = Me.Font

    End Sub

    Private _DealTitle As String
    Public Property DealTitle() As String
        Get
            Return _DealTitle
        End Get
        Set(value As String)
            _DealTitle = value
        End Set
    End Property

    Private _DealDescription As String
    Public Property DealDescription() As String
        Get
            Return _DealDescription
        End Get
        Set(value As String)
            _DealDescription = value
        End Set
    End Property

    Private _DealPrice As String
    Public Property DealPrice() As String
        Get
            Return _DealPrice
        End Get
        Set(value As String)
            _DealPrice = value
        End Set
    End Property

    Private _DealGP As String
    Public Property DealGP() As String
        Get
            Return _DealGP
        End Get
        Set(value As String)
            _DealGP = value
        End Set
    End Property

    Private _HandsetImage As Image
    Public Property HandsetImage() As Image
        Get
            Return _HandsetImage
        End Get
        Set(value As Image)
            _HandsetImage = value
        End Set
    End Property

    Private _DealTitleFont As Font
    Public Property DealTitleFont() As Font
        Get
            Return _DealTitleFont
        End Get
        Set(value As Font)
            _DealTitleFont = value
        End Set
    End Property

    Private _DealDescriptionFont As Font
    Public Property DealDescriptionFont() As Font
        Get
            Return _DealDescriptionFont
        End Get
        Set(value As Font)
            _DealDescriptionFont = value
        End Set
    End Property

    Private _DealPriceFont As Font
    Public Property DealPriceFont() As Font
        Get
            Return _DealPriceFont
        End Get
        Set(value As Font)
            _DealPriceFont = value
        End Set
    End Property

    Private _DealGPFont As Font
    Public Property DealGPFont() As Font
        Get
            Return _DealGPFont
        End Get
        Set(value As Font)
            _DealGPFont = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the background that Selected replaced, so that clearing Selected can restore it; it
    ''' stays Nothing until the first swap.
    ''' </summary>
    Private _BackgroundImageOriginal As Image
    Private _BackgroundImageSelected As Image
    Private _Selected As Boolean
    Public Property Selected() As Boolean
        Get
            Return _Selected
        End Get
        Set(value As Boolean)
            _Selected = value
            ' The swap happens only if BackgroundImageSelected was set before Selected becomes
            ' True; otherwise the background stays as it is.
            If _Selected Then
                If _BackgroundImageSelected IsNot Nothing Then
                    _BackgroundImageOriginal = BackgroundImage
                    BackgroundImage = BackgroundImageSelected
                End If
            Else
                ' If no swap ever happened, the saved image is Nothing and clearing Selected
                ' leaves the background alone.
                If _BackgroundImageOriginal IsNot Nothing Then
                    BackgroundImage = _BackgroundImageOriginal
                End If
            End If
        End Set
    End Property
    Public Property BackgroundImageSelected() As Image
        Get
            Return _BackgroundImageSelected
        End Get
        Set(value As Image)
            _BackgroundImageSelected = value
        End Set
    End Property

    ''' <summary>
    ''' Until set, each colour is Color.Empty, whose ARGB value is zero, so its text is drawn fully
    ''' transparent.
    ''' </summary>
    Private _DealTitleColor As Color
    Public Property DealTitleColor() As Color
        Get
            Return _DealTitleColor
        End Get
        Set(value As Color)
            _DealTitleColor = value
        End Set
    End Property

    Private _DealDescriptionColor As Color
    Public Property DealDescriptionColor() As Color
        Get
            Return _DealDescriptionColor
        End Get
        Set(value As Color)
            _DealDescriptionColor = value
        End Set
    End Property

    Private _DealPriceColor As Color
    Public Property DealPriceColor() As Color
        Get
            Return _DealPriceColor
        End Get
        Set(value As Color)
            _DealPriceColor = value
        End Set
    End Property

    Private _DealGPColor As Color
    Public Property DealGPColor() As Color
        Get
            Return _DealGPColor
        End Get
        Set(value As Color)
            _DealGPColor = value
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        PaintTitle(e)
        PaintDescription(e)
        PaintPrice(e)
        PaintGP(e)
        ' The image is drawn last, so it covers any text beneath it; an image 100 px wide spans x
        ' 10 to 110 and overlaps the description box, which starts at x 80.
        PaintHandsetImage(e)
    End Sub

    Private Sub PaintTitle(e As System.Windows.Forms.PaintEventArgs)
        ' Each text box has a fixed origin and size; text is centred vertically in the box and cut
        ' with an ellipsis when it runs past the width, here 200 px.
        Dim Rect As New Rectangle(New Point(15, 10), New Size(200, 10))
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Near
        stringFormat.LineAlignment = StringAlignment.Center
        stringFormat.Trimming = StringTrimming.EllipsisCharacter
        Dim DrawBrush As Brush = New SolidBrush(_DealTitleColor)
        e.Graphics.DrawString(DealTitle, DealTitleFont, DrawBrush, Rect, stringFormat)
        DrawBrush.Dispose()
        stringFormat.Dispose()
    End Sub

    Private Sub PaintDescription(e As System.Windows.Forms.PaintEventArgs)
        ' At 100 px tall, the description box is the only one that can hold several lines.
        Dim Rect As New Rectangle(New Point(80, 20), New Size(150, 100))
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Near
        stringFormat.LineAlignment = StringAlignment.Center
        stringFormat.Trimming = StringTrimming.EllipsisCharacter
        Dim DrawBrush As Brush = New SolidBrush(_DealDescriptionColor)
        e.Graphics.DrawString(DealDescription, DealDescriptionFont, DrawBrush, Rect, stringFormat)
        DrawBrush.Dispose()
        stringFormat.Dispose()
    End Sub

    Private Sub PaintPrice(e As System.Windows.Forms.PaintEventArgs)
        Dim Rect As New Rectangle(New Point(65, 130), New Size(150, 10))
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Near
        stringFormat.LineAlignment = StringAlignment.Center
        stringFormat.Trimming = StringTrimming.EllipsisCharacter
        Dim DrawBrush As Brush = New SolidBrush(_DealPriceColor)
        e.Graphics.DrawString(DealPrice, DealPriceFont, DrawBrush, Rect, stringFormat)
        DrawBrush.Dispose()
        stringFormat.Dispose()
    End Sub

    Private Sub PaintGP(e As System.Windows.Forms.PaintEventArgs)
        ' GP sits at y 115, just above the price at y 130, and both share x 65.
        Dim Rect As New Rectangle(New Point(65, 115), New Size(100, 10))
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Near
        stringFormat.LineAlignment = StringAlignment.Center
        stringFormat.Trimming = StringTrimming.EllipsisCharacter
        Dim DrawBrush As Brush = New SolidBrush(_DealGPColor)
        e.Graphics.DrawString(DealGP, DealGPFont, DrawBrush, Rect, stringFormat)
        DrawBrush.Dispose()
        stringFormat.Dispose()
    End Sub
    Private Sub PaintHandsetImage(e As System.Windows.Forms.PaintEventArgs)
        If HandsetImage IsNot Nothing Then
            ' The image is drawn at its natural size from (10, 30), with no scaling to the panel.
            Dim Rect As New Rectangle(New Point(10, 30), HandsetImage.Size)
            e.Graphics.DrawImage(HandsetImage, Rect)
        End If
    End Sub

    Private Sub CustomPanel_Click(sender As Object, e As System.EventArgs) Handles Me.Click
        ' Every control under the parent is cast to CustomDealPanel, so the parent must hold only
        ' such panels. Any other control type throws InvalidCastException.
        For Each ctrl As Control In DirectCast(sender, CustomDealPanel).Parent.Controls
            If DirectCast(ctrl, CustomDealPanel).Selected Then
                DirectCast(ctrl, CustomDealPanel).Selected = False
            End If
        Next
        ' The clicked panel is also in the loop, so it is cleared first. Setting it to True again
        ' then saves its real original background, not the selected image.
        DirectCast(sender, CustomDealPanel).Selected = True
    End Sub
End Class
