''' <summary>
''' Draws a caption band, much like a GroupBox caption, across a scrolling panel and keeps docked
''' children below it. Every Head property setter stores its field and calls HeadChanged.
''' HeadChanged recomputes the band through HeadBounds, writes its bottom edge into Padding.Top and
''' invalidates. OnPaint then fills the same band, draws an optional border, and draws the text in
''' the chosen alignment over an optional offset shadow. ResizeRedraw repaints the panel whenever it
''' resizes, because the band spans the client width.
''' </summary>
Public Class LANRIRIO_Group
    Inherits System.Windows.Forms.Panel

    Public Enum gbEAlign
        Left
        Center
        Right
    End Enum

    ''' <summary>
    ''' These two-valued switches are used in place of Boolean, and the brackets let True and False,
    ''' which are keywords, serve as member names.
    ''' </summary>
    Public Enum gbEShadow
        [True]
        [False]
    End Enum

    Public Enum gbEVis
        [True]
        [False]
    End Enum

    Private mHeadText As String = ""
    Private mHeadFont As Font = Control.DefaultFont
    Private mHeadForeColour As Color = SystemColors.ControlText
    Private mHeadBackColour As Color = SystemColors.Control
    Private mHeadAlign As gbEAlign = gbEAlign.Left
    Private mHeadBorderStyle As BorderStyle = BorderStyle.None
    ''' <summary>
    ''' This is the band's top-left corner: the band stretches from X to the right edge of the
    ''' client area, and Y counts toward the padding given to docked children.
    ''' </summary>
    Private mHeadLocation As Point = Point.Empty
    Private mHeadShadow As gbEShadow = gbEShadow.[False]
    Private mHeadShadowColour As Color = SystemColors.ControlDark
    ''' <summary>
    ''' ShadowSpacing ignores this while the shadow is off, so it changes neither the band height
    ''' nor the padding until HeadShadow becomes True.
    ''' </summary>
    Private mHeadShadowSpacing As Integer = 0
    Private mHeadVisible As gbEVis = gbEVis.[True]

    Public Sub New()
        Me.ResizeRedraw = True
    End Sub

    Public Property HeadText() As String
        Get
            Return mHeadText
        End Get
        Set(ByVal value As String)
            mHeadText = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadFont() As Font
        Get
            Return mHeadFont
        End Get
        Set(ByVal value As Font)
            mHeadFont = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadForeColour() As Color
        Get
            Return mHeadForeColour
        End Get
        Set(ByVal value As Color)
            mHeadForeColour = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadBackColour() As Color
        Get
            Return mHeadBackColour
        End Get
        Set(ByVal value As Color)
            mHeadBackColour = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadAlign() As gbEAlign
        Get
            Return mHeadAlign
        End Get
        Set(ByVal value As gbEAlign)
            mHeadAlign = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadBorderStyle() As BorderStyle
        Get
            Return mHeadBorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            mHeadBorderStyle = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadLocation() As Point
        Get
            Return mHeadLocation
        End Get
        Set(ByVal value As Point)
            mHeadLocation = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadShadow() As gbEShadow
        Get
            Return mHeadShadow
        End Get
        Set(ByVal value As gbEShadow)
            mHeadShadow = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadShadowColour() As Color
        Get
            Return mHeadShadowColour
        End Get
        Set(ByVal value As Color)
            mHeadShadowColour = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadShadowSpacing() As Integer
        Get
            Return mHeadShadowSpacing
        End Get
        Set(ByVal value As Integer)
            mHeadShadowSpacing = value
            HeadChanged()
        End Set
    End Property

    Public Property HeadVisible() As gbEVis
        Get
            Return mHeadVisible
        End Get
        Set(ByVal value As gbEVis)
            mHeadVisible = value
            HeadChanged()
        End Set
    End Property

    ' Spacing the shadow adds to the right of and below the text.
    Private Function ShadowSpacing() As Integer
        If mHeadShadow = gbEShadow.[True] Then Return mHeadShadowSpacing
        Return 0
    End Function

    ' The head band, in unscrolled client coordinates.
    Private Function HeadBounds() As Rectangle
        ' The height is one measured line of text plus the shadow offset, so the shadow fits
        ' inside the band; text measuring 23 pixels high with a spacing of 3 gives 26.
        Dim height As Integer = TextRenderer.MeasureText(mHeadText, mHeadFont).Height + ShadowSpacing()
        ' The width is taken from the current client width on every call, so no stored state goes
        ' stale when the panel resizes.
        Return New Rectangle(mHeadLocation.X, mHeadLocation.Y, Me.ClientSize.Width - mHeadLocation.X, height)
    End Function

    ' Keeps docked children below the head, as a GroupBox keeps its caption clear.
    Private Sub HeadChanged()
        Dim top As Integer = 0
        ' A band at Y 5 that is 26 high gives a top of 31; a hidden head gives 0, so docked
        ' children return to the panel's top edge.
        If mHeadVisible = gbEVis.[True] Then top = HeadBounds().Bottom
        ' Only Top is replaced, and the other three sides keep what the designer or caller set;
        ' the new Padding makes docked children lay out again.
        Me.Padding = New Padding(Me.Padding.Left, top, Me.Padding.Right, Me.Padding.Bottom)
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        If mHeadVisible = gbEVis.[False] Then Exit Sub

        Dim band As Rectangle = HeadBounds()
        ' Moves with the contents; Mono's AutoScrollPosition also counts the Padding, so the scroll values are used.
        band.Offset(-Me.HorizontalScroll.Value, -Me.VerticalScroll.Value)
        Using brush As New SolidBrush(mHeadBackColour)
            e.Graphics.FillRectangle(brush, band)
        End Using
        ' Any other BorderStyle, including None, draws no border.
        Select Case mHeadBorderStyle
            Case BorderStyle.FixedSingle
                ControlPaint.DrawBorder(e.Graphics, band, Me.ForeColor, ButtonBorderStyle.Solid)
            Case BorderStyle.Fixed3D
                ControlPaint.DrawBorder3D(e.Graphics, band, Border3DStyle.Sunken)
        End Select

        ' Each alignment sets one horizontal flag and leaves vertical placement at the top of the
        ' band.
        Dim flags As TextFormatFlags = TextFormatFlags.Left
        If mHeadAlign = gbEAlign.Center Then flags = TextFormatFlags.HorizontalCenter
        If mHeadAlign = gbEAlign.Right Then flags = TextFormatFlags.Right
        Dim spacing As Integer = ShadowSpacing()
        ' The text gets the band minus the shadow offset on the right and bottom, so the copy
        ' drawn at plus spacing still lands inside the band.
        Dim textBounds As New Rectangle(band.X, band.Y, band.Width - spacing, band.Height - spacing)
        If mHeadShadow = gbEShadow.[True] Then
            Dim shadowBounds As Rectangle = textBounds
            shadowBounds.Offset(spacing, spacing)
            ' The shadow is drawn before the main text so that the foreground covers the
            ' overlapping part of the shadow.
            TextRenderer.DrawText(e.Graphics, mHeadText, mHeadFont, shadowBounds, mHeadShadowColour, flags)
        End If
        TextRenderer.DrawText(e.Graphics, mHeadText, mHeadFont, textBounds, mHeadForeColour, flags)
    End Sub
End Class
