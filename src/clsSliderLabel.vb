' Draws a Label as a slider bar: a two-color gradient fills the control, and a small click button
' marked with a triangle arrow sits centered along the bar's length. OnPaintBackground passes the
' current hover, mouse-down and Pressed state to DrawSlider. DrawSlider paints the bar and then
' picks a routine for the current Dock; that routine lays out the button, stores its bounds in
' MouseRectangle and fills it according to the state. The mouse handlers keep that state current
' and repaint: MouseMove tests the pointer against the MouseRectangle stored by the last paint,
' MouseDown and MouseUp toggle bMouseDown, and Leave and MouseLeave clear hover. Pressed changes
' only through its property and turns the arrow around. Each public setter repaints when it
' accepts a value, and each of the four triangle colors has a cached SolidBrush that its setter
' replaces.
Option Strict On                                       'Implizite Konvertierungen sind nicht zulässig, das Datentyp-Schlüsselwort ist erforderlich
Option Explicit On                                     'Deklarationen erforderlich
Option Compare Binary                                  'Textvergleich basiert auf der Sortierfolge der internen Zeichenassoziationen (1, 2,...Z, a, b, c...z, Ä, ä, Ü, ü, Ö, ö)
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Windows.Forms.DockStyle
Imports System.IO.Path
Imports System.Drawing


''' <summary>
''' Only OnPaintBackground is overridden, so the Label's own OnPaint still runs after the background
''' and draws Text over the gradient and the button. Whatever Text the host sets appears on top of
''' the slider, and so does the message the Fill case writes.
''' </summary>
Public Class clsSliderLabel
    Inherits System.Windows.Forms.Label

    ''' <summary>
    ''' True from MouseDown to MouseUp wherever the press lands on the control, not only over the
    ''' button. The paint routines combine it with hover: a press anywhere gives the mouse-down
    ''' outline, and a press over the button also gives the mouse-down triangle color.
    ''' </summary>
    Private bMouseDown As Boolean = False
    Private mDrawGradient As Boolean = True
    ''' <summary>
    ''' Backs VertikalOrientation. It sets the direction of the whole-bar fill only; the button's
    ''' own gradient direction follows Dock and ignores this flag.
    ''' </summary>
    Private mOrientation As Boolean = True
    Private mGradientColor1 As Color = Color.Khaki
    Private mGradientColor2 As Color = Color.DarkKhaki
    ''' <summary>
    ''' Backs Pressed, a checked-like flag that nothing in this class changes. It changes only
    ''' through the property, and its value decides which way the triangle points.
    ''' </summary>
    Private bPressed As Boolean = False
    ''' <summary>
    ''' Button bounds in client coordinates, written by the layout routines before they draw and
    ''' read by MouseMove for hit-testing. Until a layout writes it, it is an empty rectangle, whose
    ''' Contains is false for every point, so no hover is reported.
    ''' </summary>
    Private mMouseRectangle As Rectangle
    ''' <summary>
    ''' Outline pen width. The setter accepts 0 and up. The width also moves the triangle points
    ''' inward from the bar edge.
    ''' </summary>
    Private mButtonBorderWidth As Integer = 1
    Private mButtonDefaultBorderColor As Color = Color.Silver
    ''' <summary>
    ''' True sizes the button from the bar's length and mButtonFaktorDynamicWidth; False uses
    ''' mButtonWidth regardless of size.
    ''' </summary>
    Private mButtonDynamicWidth As Boolean = True
    ''' <summary>
    ''' Divisor for the dynamic button length. The button spans length/(2·factor) of the bar, so the
    ''' default 4 gives an eighth: 25 px on a 200 px wide bar. The setter rejects 0 and negatives,
    ''' so the divisions in the layouts always have a nonzero divisor.
    ''' </summary>
    Private mButtonFaktorDynamicWidth As Integer = 4
    ''' <summary>
    ''' Half of the fixed button length. Layouts start the button this far before the bar's midpoint
    ''' and make it twice this long, so the default 50 gives a 100 px button. If the value is larger
    ''' than half the bar, the button starts at a negative coordinate.
    ''' </summary>
    Private mButtonWidth As Integer = 50
    Private mButtonMouseDownBorderColor As Color = Color.LightGray
    ''' <summary>
    ''' Inset of the button from the bar's edges across its thickness, applied on both sides. It
    ''' also shifts the triangle points.
    ''' </summary>
    Private mButtonMargin As Integer = 1
    ''' <summary>
    ''' Hover flag. It is true while the pointer was last seen inside MouseRectangle.
    ''' </summary>
    Private mButtonMouseInside As Boolean = False
    Private mButtonMouseInsideGradientColor1 As Color = Color.Khaki
    Private mButtonMouseInsideGradientColor2 As Color = Color.DarkKhaki
    ''' <summary>
    ''' On: hovering reverses the button ramp to color 2 then color 1, and holding the mouse over
    ''' the button turns it back. Off: hovering keeps the idle order, and only holding reverses it.
    ''' </summary>
    Private mHighlightButton As Boolean = True
    Private mDrawButtonTriangle As Boolean = True
    Private mButtonTriangleDefaultColor As Color = Color.Blue
    ''' <summary>
    ''' Reads the color through its property, which returns the field initialized on the line above.
    ''' Field initializers run in declaration order, so this pair must stay in this order. Each
    ''' cached brush is created once here and replaced only by its color's setter, so paints reuse
    ''' the brushes instead of building new ones.
    ''' </summary>
    Dim mSolidBrushTriangleDefaultColor As New SolidBrush(ButtonTriangleDefaultColor)
    Private mButtonTriangleDisabledColor As Color = Color.Gray
    Dim mSolidBrushButtonTriangleDisabledColor As New SolidBrush(mButtonTriangleDisabledColor)
    Private mButtonTriangleMouseMoveColor As Color = Color.Green
    Dim mSolidBrushButtonTriangleMouseMoveColor As New SolidBrush(mButtonTriangleMouseMoveColor)
    Private mButtonTriangleMouseDownColor As Color = Color.Red
    Dim mSolidBrushTriangleMouseDownColor As New SolidBrush(mButtonTriangleMouseDownColor)

    ''' <summary>
    ''' Leave is a focus event and MouseLeave the pointer leaving the bounds. Apart from here, hover
    ''' clears only when MouseMove finds the pointer outside MouseRectangle.
    ''' </summary>
    Private Sub clsSliderLabel_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave, Me.MouseLeave
        ButtonMouseInside = False
        Refresh()
    End Sub

    'Property Set- und Get-Deklarationen
    <Category("Farbverlauf"), Description("legt fest ob ein Farb-Verlauf angezeigt werden soll")> _
    Public Property DrawGradient() As Boolean
        Get
            Return mDrawGradient
        End Get
        Set(ByVal value As Boolean)
            ' When this is False the bar keeps the plain BackColor painted by the base class. The
            ' button and arrow are drawn either way.
            mDrawGradient = value
            ' Refresh repaints at once instead of queuing, so the change shows immediately at
            ' design time and at run time.
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' The axis is chosen independently of Dock, so a bar docked at the left can still get a
    ''' top-to-bottom ramp.
    ''' </summary>
    <Category("Farbverlauf"), Description("legt den Farb-Verlauf fest, True = vertikaler Farbverlauf, False = horizontaler Farbverlauf")> _
    Public Property VertikalOrientation() As Boolean
        Get
            Return mOrientation
        End Get
        Set(ByVal value As Boolean)
            mOrientation = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Start color of the whole-bar gradient only. The button is filled from the
    ''' ButtonMouseInsideGradientColor pair.
    ''' </summary>
    <Category("Farbverlauf"), Description("1. Farbe des Farb-Verlaufs")> _
   Public Property GradientColor1() As System.Drawing.Color
        Get
            Return mGradientColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            mGradientColor1 = value
            Refresh()
        End Set
    End Property

    <Category("Farbverlauf"), Description("2. Farbe des Farb-Verlaufs")> _
   Public Property GradientColor2() As System.Drawing.Color
        Get
            Return mGradientColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            mGradientColor2 = value
            Refresh()
        End Set
    End Property


    ''' <summary>
    ''' Any mouse button pressed anywhere on the control sets the flag, and the repaint shows the
    ''' mouse-down outline at once. Pressed is not toggled here or on release; the host has to set
    ''' it.
    ''' </summary>
    Private Sub clsSliderLabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        bMouseDown = True
        Refresh()
    End Sub


    ''' <summary>
    ''' Hover depends only on the MouseRectangle from the most recent paint, so after a resize the
    ''' test uses the old bounds until the next paint stores new ones. The ButtonMouseInside setter
    ''' repaints and so does the call below, so each move redraws the control.
    ''' </summary>
    Private Sub clsSliderLabel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            With Me
                ' Contains includes the left and top edges and excludes the right and bottom ones.
                ' For the button (88,1,25,15), the point (100,8) is inside and gets the hand
                ' cursor, while (113,8) is outside and restores the default cursor.
                If .MouseRectangle.Contains(New Point(e.X, e.Y)) Then
                    .Cursor = Cursors.Hand
                    ButtonMouseInside = True
                Else
                    .Cursor = Cursors.Default
                    ButtonMouseInside = False
                End If
                .Refresh()
            End With
        Catch ex As Exception
            ' Resets the cursor so a failed hit test never leaves the hand showing, then reports
            ' the error in a modal box.
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in clsSliderLabel_MouseMove")
        End Try
    End Sub


    ''' <summary>
    ''' The press ends wherever the mouse is released. Hover is left alone, so a release over the
    ''' button returns to the hover look, and a release elsewhere returns to the idle look.
    ''' </summary>
    Private Sub clsSliderLabel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        bMouseDown = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Switching this reverses the arrow in every layout: at the bottom the arrow points up while
    ''' False and down while True, and the top layout does the opposite. For a given hover and mouse
    ''' state, the fill, arrow color and outline are the same either way.
    ''' </summary>
    <Category("Click-Button"), Description("legt fest bzw. gibt, vergleichbar mit einer Checked-Eigenschaft, den Pressed-Wert zurück")> _
   Public Property Pressed() As Boolean
        Get
            Return bPressed
        End Get
        Set(ByVal value As Boolean)
            bPressed = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Private, so only the layout routines write it and MouseMove reads it. Its setter does not
    ''' repaint; a repaint there would run inside the paint routines that assign it.
    ''' </summary>
    <Category("Click-Button"), Description("legt den Bereich des Click-Buttons fest")> _
   Private Property MouseRectangle() As Rectangle
        Get
            Return mMouseRectangle
        End Get
        Set(ByVal value As Rectangle)
            mMouseRectangle = value
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt die Rahmenstärke des Click-Buttons an")> _
   Public Property ButtonBorderWidth() As Integer
        Get
            Return mButtonBorderWidth
        End Get
        Set(ByVal value As Integer)
            ' A negative width is ignored without error: the old value stays and no repaint
            ' happens.
            If value > -1 Then
                mButtonBorderWidth = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt die Rahmenfarbe des Click-Buttons an")> _
   Public Property ButtonDefaultBorderColor() As System.Drawing.Color
        Get
            Return mButtonDefaultBorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonDefaultBorderColor = value
            Refresh()
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest ob sich die Breite bzw. Höhe des Click-Buttons dynamisch, entsprechend dem gewählten Faktor, ändert")> _
   Public Property ButtonDynamicWidth() As Boolean
        Get
            Return mButtonDynamicWidth
        End Get
        Set(ByVal value As Boolean)
            mButtonDynamicWidth = value
            Refresh()
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt den Faktor des Click-Buttons für seine dynamische Breite bzw. Höhe an")> _
   Public Property ButtonFaktorDynamicWidth() As Integer
        Get
            Return mButtonFaktorDynamicWidth
        End Get
        Set(ByVal value As Integer)
            ' Zero is refused because the layouts divide the half length by this factor. With 0
            ' that Double division gives infinity, and CInt would throw on it.
            If value > 0 Then
                mButtonFaktorDynamicWidth = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt die feste Breite bzw. Höhe, bei ButtonDynamicWidth = False, des Click-Buttons an")> _
   Public Property ButtonWidth() As Integer
        Get
            Return mButtonWidth
        End Get
        Set(ByVal value As Integer)
            ' Values below 5 are ignored, so a fixed-size button is always at least 10 px long.
            If value >= 5 Then
                mButtonWidth = value
                Refresh()
            End If
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt die Rahmenfarbe bei gedrückter Maustaste des Click-Buttons an")> _
   Public Property ButtonMouseDownBorderColor() As System.Drawing.Color
        Get
            Return mButtonMouseDownBorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonMouseDownBorderColor = value
            Refresh()
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt den Innenabstand zum Rand des Click-Buttons an")> _
   Public Property ButtonMargin() As Integer
        Get
            Return mButtonMargin
        End Get
        Set(ByVal value As Integer)
            ' Negative margins are ignored. A margin of 0 lets the button start at the bar's edge.
            If value > -1 Then
                mButtonMargin = value
                Refresh()
            End If
        End Set
    End Property

    ''' <summary>
    ''' MouseMove and the Leave handlers normally set this. If a host sets it, the hover look stays
    ''' until the next mouse move recomputes it.
    ''' </summary>
    <Category("Click-Button"), Description("legt fest bzw. zeigt an ob sich die Maus über dem Click-Button befindet")> _
   Public Property ButtonMouseInside() As Boolean
        Get
            Return mButtonMouseInside
        End Get
        Set(ByVal value As Boolean)
            mButtonMouseInside = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Despite the name, both colors of this pair fill the button in every state. Hover and press
    ''' only change which color comes first.
    ''' </summary>
    <Category("Click-Button"), Description("1. Farbe des Gradient-Verlaufs")> _
   Public Property ButtonMouseInsideGradientColor1() As System.Drawing.Color
        Get
            Return mButtonMouseInsideGradientColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonMouseInsideGradientColor1 = value
            Refresh()
        End Set
    End Property

    <Category("Click-Button"), Description("2. Farbe des Gradient-Verlaufs")> _
   Public Property ButtonMouseInsideGradientColor2() As System.Drawing.Color
        Get
            Return mButtonMouseInsideGradientColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonMouseInsideGradientColor2 = value
            Refresh()
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest ob der Click-Button wenn sich die Maus über ihm befindet hervorgehoben angezeigt werden soll")> _
   Public Property HighlightButton() As Boolean
        Get
            Return mHighlightButton
        End Get
        Set(ByVal value As Boolean)
            mHighlightButton = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' When False, no arrow is drawn in any state; only the button fill and outline remain.
    ''' </summary>
    <Category("Click-Button"), Description("legt fest oder zeigt an ob ein Dreieck im Click-Button angezeigt werden soll")> _
   Public Property DrawButtonTriangle() As Boolean
        Get
            Return mDrawButtonTriangle
        End Get
        Set(ByVal value As Boolean)
            mDrawButtonTriangle = value
            Refresh()
        End Set
    End Property

    <Category("Click-Button"), Description("legt fest bzw. zeigt die Standard-Farbe des Dreiecks im Click-Button an")> _
   Public Property ButtonTriangleDefaultColor() As System.Drawing.Color
        Get
            Return mButtonTriangleDefaultColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Besides storing the color, the setter disposes the cached brush and builds a new one
            ' from the new color. The other three triangle colors are handled the same way.
            mButtonTriangleDefaultColor = value
            mSolidBrushTriangleDefaultColor.Dispose()
            mSolidBrushTriangleDefaultColor = New SolidBrush(ButtonTriangleDefaultColor)
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Used for the arrow only in the states without hover, and only while Enabled is False. The
    ''' hover and held states use their own colors whatever Enabled is.
    ''' </summary>
    <Category("Click-Button"), Description("legt fest bzw. zeigt die Farbe des Dreiecks bei deaktiviertem Click-Button an")> _
   Public Property ButtonTriangleDisabledColor() As System.Drawing.Color
        Get
            Return mButtonTriangleDisabledColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonTriangleDisabledColor = value
            mSolidBrushButtonTriangleDisabledColor.Dispose()
            mSolidBrushButtonTriangleDisabledColor = New SolidBrush(mButtonTriangleDisabledColor)
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Arrow color while the pointer is over the button and no mouse button is held, in both
    ''' Pressed states.
    ''' </summary>
    <Category("Click-Button"), Description("legt fest bzw. zeigt die Farbe des Dreiecks im Click-Button beim überfahren mit der Maus an")> _
   Public Property ButtonTriangleMouseMoveColor() As System.Drawing.Color
        Get
            Return mButtonTriangleMouseMoveColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonTriangleMouseMoveColor = value
            mSolidBrushButtonTriangleMouseMoveColor.Dispose()
            mSolidBrushButtonTriangleMouseMoveColor = New SolidBrush(mButtonTriangleMouseMoveColor)
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Arrow color while a mouse button is held and the pointer is over the button, in both Pressed
    ''' states.
    ''' </summary>
    <Category("Click-Button"), Description("legt fest bzw. zeigt die Farbe des Dreiecks im Click-Button bei gedrückter Maustaste an")> _
   Public Property ButtonTriangleMouseDownColor() As System.Drawing.Color
        Get
            Return mButtonTriangleMouseDownColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            mButtonTriangleMouseDownColor = value
            mSolidBrushTriangleMouseDownColor.Dispose()
            mSolidBrushTriangleMouseDownColor = New SolidBrush(mButtonTriangleMouseDownColor)
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Runs on every paint, including the ones the setters and mouse handlers force with Refresh.
    ''' The base call paints BackColor first, so any area the gradient leaves out keeps that color:
    ''' column 0, row 0, or the whole bar when DrawGradient is off. The field values passed in make
    ''' every paint show the latest mouse state.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal pevent As PaintEventArgs)
        MyBase.OnPaintBackground(pevent)
        DrawSlider(pevent, ButtonMouseInside, bMouseDown, Pressed)
    End Sub

    ''' <summary>
    ''' Public, so it can also be called with other PaintEventArgs and state flags. It computes the
    ''' sizes once and passes each layout only what it needs: Top and Bottom get the half width and
    ''' last row, Left and Right the half height and last column. The flags choose colors only; each
    ''' layout reads the triangle direction from the Pressed property itself.
    ''' </summary>
    Public Sub DrawSlider(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal ButtonMouseInside As Boolean, ByVal bMausDown As Boolean, ByVal bPressed As Boolean)
        'Malt den Slider

        Try
            With Me
                ' iWidth and iHeight are last pixel indices (size minus 1), while the halves come
                ' from the full size. CInt rounds a .5 quotient to the even integer, so a 101 px
                ' control gives 50 and a 103 px control gives 52.
                Dim iWidth = .Width - 1
                Dim iHalfWidth = CInt(.Width / 2)
                Dim iHeight = .Height - 1
                Dim iHalfHeight = CInt(.Height / 2)
                ' The rectangle starts at (1,1) and is Width-1 by Height-1, so the fill reaches
                ' the right and bottom edges and leaves column 0 and row 0 to the base background.
                ' For a 200 × 20 bar the rectangle is (1,1,199,19).
                Dim rectDraw As Rectangle = New Rectangle(1, 1, iWidth, iHeight)

                'Farbverlauf ausfüllen
                If DrawGradient And iWidth > 0 And iHeight > 0 Then
                    ' Vertical puts GradientColor1 at the top and GradientColor2 at the bottom;
                    ' Horizontal runs left to right. The brush uses rectDraw as its bounds, so the
                    ' ramp spans the whole bar. A control 1 px wide or high is left out: its
                    ' zero-size rectangle would make the brush constructor throw.
                    If VertikalOrientation Then
                        Dim lbr As New Drawing2D.LinearGradientBrush(rectDraw, .GradientColor1, .GradientColor2, Drawing2D.LinearGradientMode.Vertical)
                        e.Graphics.FillRectangle(lbr, rectDraw)
                    Else
                        Dim lbr As New Drawing2D.LinearGradientBrush(rectDraw, .GradientColor1, .GradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                        e.Graphics.FillRectangle(lbr, rectDraw)
                    End If
                Else
                End If


                ' Each of the six DockStyle values has its own case, so every Dock setting is
                ' handled. The layouts come in mirrored pairs: Top and Bottom share the button
                ' rectangle but point their arrows opposite ways, and so do Left and Right.
                Select Case .Dock
                    Case DockStyle.Bottom
                        DrawSliderDockStyleBottom(e, ButtonMouseInside, bMausDown, bPressed, iHalfWidth, iHeight)
                    Case DockStyle.None
                        DrawSliderDockStyleNone(e, ButtonMouseInside, bMausDown, bPressed, iHalfWidth, iWidth, iHalfHeight, iHeight)
                    Case DockStyle.Fill
                        ' Fill gets no button. Text is replaced by a request to dock the named
                        ' control at the bottom, top, right or left, and the Label draws it over
                        ' the gradient. MouseRectangle is not written in this case, so hover keeps
                        ' testing the bounds stored by an earlier layout, or the empty default.
                        Text = "Bitte " & Name & " unten, oben, rechts oder links andocken!"
                    Case DockStyle.Left
                        DrawSliderDockStyleLeft(e, ButtonMouseInside, bMausDown, bPressed, iHalfHeight, iWidth)
                    Case DockStyle.Right
                        DrawSliderDockStyleRight(e, ButtonMouseInside, bMausDown, bPressed, iHalfHeight, iWidth)
                    Case DockStyle.Top
                        DrawSliderDockStyleTop(e, ButtonMouseInside, bMausDown, bPressed, iHalfWidth, iHeight)
                End Select
            End With

        Catch ex As Exception
            ' Reports errors from the bar fill and the dispatch. The Bottom, Right and None
            ' layouts catch their own errors silently, so those never reach this box.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in DrewSlider")
        End Try
    End Sub

    ''' <summary>
    ''' Layout for a bar at the bottom edge: the button is centered horizontally and spans the bar's
    ''' height minus the margins; the arrow points up while Pressed is False. All layouts follow the
    ''' same order: compute the triangle, build the button rectangle and store it in MouseRectangle,
    ''' then fill, draw the arrow and draw the outline last so it stays on top. The parameters
    ''' ButtonMouseInside and bPressed hide the property and field with the same names, so every
    ''' test here reads what DrawSlider passed.
    ''' </summary>
    Private Sub DrawSliderDockStyleBottom(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal ButtonMouseInside As Boolean, ByVal bMausDown As Boolean, ByVal bPressed As Boolean, ByVal iHalfWidth As Integer, ByVal iHeight As Integer)
        Try
            Dim ptPoints() As Point 'hauptp1, p2, p3, p4
            Dim A As Point ' Zeichnet das Dreieck, Punkt p1: Links
            Dim B As Point 'Zeichnet das Dreieck, Punkt p2: Oben
            Dim C As Point 'Zeichnet das Dreieck, Punkt p3: Rechts
            With Me
                ' The direction comes from the Pressed property, not from the bPressed argument;
                ' when called from OnPaintBackground both hold the same value. With margin 1 and
                ' border 1 on a 200 × 20 bar (half width 100, last row 19), the unpressed arrow is
                ' A=(100,1), B=(109,17), C=(91,17), pointing up, and the pressed one is A=(91,1),
                ' B=(100,16), C=(109,1), pointing down.
                If Not .Pressed Then
                    A = New Point(iHalfWidth, ButtonMargin + ButtonBorderWidth - 1)
                    B = New Point(iHalfWidth + 9, iHeight - ButtonMargin - ButtonBorderWidth)
                    C = New Point(iHalfWidth - 9, iHeight - ButtonMargin - ButtonBorderWidth)
                Else
                    A = New Point(iHalfWidth - 9, ButtonMargin - ButtonBorderWidth + 1)
                    B = New Point(iHalfWidth, iHeight - ButtonMargin - ButtonBorderWidth - 1)
                    C = New Point(iHalfWidth + 9, ButtonMargin - ButtonBorderWidth + 1)
                End If


                ' Three points, indices 0 to 2. FillPolygon closes the shape from the last point
                ' back to the first.
                ReDim ptPoints(2)
                ptPoints(0) = A
                ptPoints(1) = B
                ptPoints(2) = C
                Dim iLR As Integer
                Dim iBO As Integer
                Dim yPosition As Integer = ButtonMargin
                ' Dynamic mode centers a button of half-width/factor on the midpoint. With half
                ' width 100 and factor 4, the left edge is CInt(100 - 12.5) = 88 (87.5 rounds to
                ' even) and the length is 25. Fixed mode uses the midpoint minus ButtonWidth and
                ' twice ButtonWidth, which gives 50 and 100 with the defaults.
                If ButtonDynamicWidth Then
                    iLR = CInt(iHalfWidth - (iHalfWidth / (ButtonFaktorDynamicWidth * 2)))
                    iBO = CInt(iHalfWidth / ButtonFaktorDynamicWidth)
                Else
                    iLR = iHalfWidth - ButtonWidth
                    iBO = ButtonWidth * 2
                End If
                ' The button height is last row - 2 - 2·margin, starting at y = margin. For a 20
                ' px bar with margin 1 that is 19 - 2 - 2 = 15, so the button is (88,1,25,15).
                Dim iUO As Integer = iHeight - 2 - ButtonMargin
                Dim rectUnter As Rectangle = New Rectangle(iLR, yPosition, iBO, iUO - ButtonMargin)
                ' Stored before any drawing, so the hit test follows this layout even if the
                ' drawing fails. Nothing checks the size here: a 5 px bar with margin 1 gives a
                ' zero height, the first gradient brush throws, and the empty Catch ends the paint
                ' without a button.
                MouseRectangle = rectUnter 'Spendet den Bereich des Piktogramms an den Mauszeiger weiter

                'Dreieck nach oben
                If Not bPressed Then
                    ' Idle: no mouse button held and no hover. The button gets the color 1 to
                    ' color 2 ramp, and the arrow uses the default color, or the disabled color
                    ' while Enabled is False.
                    If Not bMausDown Then
                        If Not ButtonMouseInside Then 'Schriftzug "nach oben" schatten anzeigen keine Maus
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG, rectUnter)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Schriftzug "nach oben" schatten anzeigen Maus kommt
                            ' Hover without a held button. With HighlightButton the ramp is
                            ' reversed to color 2 to color 1; without it the idle ramp stays and
                            ' only the arrow changes to the mouse-move color, which is used even
                            ' on a disabled control.
                            If Not HighlightButton Then
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG1, rectUnter)
                            Else
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG1, rectUnter)
                            End If
                            If DrawButtonTriangle Then  'prüft ob ein Dreieck gezeichnet werden soll
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If

                        ' Idle and hover share the default outline color; only a held mouse button
                        ' switches to the mouse-down outline below.
                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    Else 'bMausdown = True
                        ' A button is held but the pointer is not over it, for example after
                        ' pressing elsewhere on the bar. Fill and arrow look idle, and only the
                        ' outline below shows the press.
                        If Not ButtonMouseInside Then 'Maus ist gedrückt, kommt auf Button
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG, rectUnter)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Maus ist gedrückt, Maus bleibt auf Button
                            ' Held over the button, the ramp is always the opposite of the hover
                            ' ramp for the same HighlightButton setting, so pressing always
                            ' changes the look. With HighlightButton on: idle 1-2, hover 2-1, held
                            ' 1-2. With it off: idle 1-2, hover 1-2, held 2-1.
                            If Not HighlightButton Then
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG, rectUnter)
                            Else
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG, rectUnter)
                            End If
                            If DrawButtonTriangle Then 'Dreieck ausfüllen, Button wurde gedrückt
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints)  'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        ' Both held cases share this outline, so the press stays visible even
                        ' after the pointer has moved off the button.
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    End If
                Else 'bPressed = True, Button ist gedrückt
                    ' With Pressed set, each of the four states is drawn exactly like its
                    ' unpressed counterpart above. The arrow's direction is the only visible
                    ' effect of Pressed.
                    If Not bMausDown Then 'Zurückspringen
                        If Not ButtonMouseInside Then 'Zurückspringen Maus kommt
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    Else 'Vorspringen
                        ' Held while Pressed is set: the same fills, arrow colors and outline as
                        ' the unpressed held case.
                        If Not ButtonMouseInside Then 'Vorspringen
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints) 'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    End If
                End If
            End With


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Layout for a bar at the top edge, using the same button rectangle as the bottom layout. The
    ''' arrow points down while Pressed is False and up while True. A zero-size button is skipped
    ''' before any brush is created, and errors are shown in a message box instead of being ignored.
    ''' The state branches pick fills, arrow brushes and outlines exactly as in the bottom layout.
    ''' </summary>
    Private Sub DrawSliderDockStyleTop(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal ButtonMouseInside As Boolean, ByVal bMausDown As Boolean, ByVal bPressed As Boolean, ByVal iHalfWidth As Integer, ByVal iHeight As Integer)
        Try
            Dim ptPoints() As Point 'hauptp1, p2, p3, p4
            Dim A As Point ' Zeichnet das Dreieck, Punkt p1: Links
            Dim B As Point 'Zeichnet das Dreieck, Punkt p2: Oben
            Dim C As Point 'Zeichnet das Dreieck, Punkt p3: Rechts
            With Me
                ' For a 200 × 20 bar with margin and border 1, the unpressed arrow is A=(91,1),
                ' B=(100,16), C=(109,1), pointing down, and the pressed arrow is A=(100,1),
                ' B=(109,17), C=(91,17), pointing up.
                If Not .Pressed Then
                    A = New Point(iHalfWidth - 9, ButtonMargin - ButtonBorderWidth + 1)
                    B = New Point(iHalfWidth, iHeight - ButtonMargin - ButtonBorderWidth - 1)
                    C = New Point(iHalfWidth + 9, ButtonMargin - ButtonBorderWidth + 1)
                Else
                    A = New Point(iHalfWidth, ButtonMargin + ButtonBorderWidth - 1)
                    B = New Point(iHalfWidth + 9, iHeight - ButtonMargin - ButtonBorderWidth)
                    C = New Point(iHalfWidth - 9, iHeight - ButtonMargin - ButtonBorderWidth)
                End If
                ReDim ptPoints(2)
                ptPoints(0) = A
                ptPoints(1) = B
                ptPoints(2) = C
                Dim iLR As Integer
                Dim iBO As Integer
                Dim yPosition As Integer = ButtonMargin
                ' Same centering as the bottom layout. On a 101 px wide bar the half width is 50,
                ' so with factor 4 the left edge is CInt(50 - 6.25) = 44 and the length is
                ' CInt(12.5) = 12, because the .5 rounds down to the even value.
                If ButtonDynamicWidth Then
                    iLR = CInt(iHalfWidth - iHalfWidth / (ButtonFaktorDynamicWidth * 2))
                    iBO = CInt(iHalfWidth / ButtonFaktorDynamicWidth)
                Else
                    iLR = iHalfWidth - ButtonWidth
                    iBO = ButtonWidth * 2
                End If
                ' The height is again last row - 2 - 2·margin. A 5 px bar with margin 1 gives 0,
                ' so the check below stops before drawing; MouseRectangle has already stored the
                ' zero-height bounds, which no point can be inside.
                Dim iUO As Integer = iHeight - 2 - ButtonMargin
                Dim rectUnter As Rectangle = New Rectangle(iLR, yPosition, iBO, iUO - ButtonMargin)
                MouseRectangle = rectUnter 'Spendet den Bereich des Piktogramms an den Mauszeiger weiter
                ' The gradient brush throws on a zero width or height, so such a button is not drawn.
                If rectUnter.Width = 0 Or rectUnter.Height = 0 Then Exit Sub

                'Dreieck nach unten
                If Not bPressed Then
                    ' Idle and hover states with no mouse button held, colored as in the bottom
                    ' layout.
                    If Not bMausDown Then
                        If Not ButtonMouseInside Then 'Schriftzug "nach oben" schatten anzeigen keine Maus
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG, rectUnter)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Schriftzug "nach oben" schatten anzeigen Maus kommt
                            If Not HighlightButton Then
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG1, rectUnter)
                            Else
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG1, rectUnter)
                            End If
                            If DrawButtonTriangle Then  'prüft ob ein Dreieck gezeichnet werden soll
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If

                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    Else 'bMausdown = True
                        ' Held outside the button: idle fill and arrow, with the mouse-down
                        ' outline below.
                        If Not ButtonMouseInside Then 'Maus ist gedrückt, kommt auf Button
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG, rectUnter)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Maus ist gedrückt, Maus bleibt auf Button
                            ' Held over the button: the ramp is the opposite of the hover ramp for
                            ' the current HighlightButton setting, and the arrow uses the
                            ' mouse-down color.
                            If Not HighlightButton Then
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG, rectUnter)
                            Else
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG, rectUnter)
                            End If
                            If DrawButtonTriangle Then 'Dreieck ausfüllen, Button wurde gedrückt
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints)  'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    End If
                Else 'bPressed = True, Button ist gedrückt
                    ' With Pressed set, the four states repeat the unpressed drawing; only the
                    ' triangle points differ.
                    If Not bMausDown Then 'Zurückspringen
                        If Not ButtonMouseInside Then 'Zurückspringen Maus kommt
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    Else 'Vorspringen
                        If Not ButtonMouseInside Then 'Vorspringen
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                            e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                e.Graphics.FillRectangle(lbrHG3, rectUnter)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints) 'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                    End If
                End If
            End With


        Catch ex As Exception
            ' Unlike the bottom and right layouts, a failure here is reported in a modal box
            ' titled with this routine's name.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in DrawSliderDockStyleTop")
        End Try
    End Sub

    ''' <summary>
    ''' Layout for a bar at the left edge: the button is centered vertically and spans the bar's
    ''' width minus the margins. Its gradient runs horizontally, across the thin side of the bar.
    ''' The arrow points right while Pressed is False and left while True. A zero-size button is
    ''' skipped before drawing, and failures are reported in a message box.
    ''' </summary>
    Private Sub DrawSliderDockStyleLeft(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal ButtonMouseInside As Boolean, ByVal bMausDown As Boolean, ByVal bPressed As Boolean, ByVal iHalfHeight As Integer, ByVal iWidth As Integer)
        Try
            Dim ptPoints() As Point 'hauptp1, p2, p3, p4
            Dim A As Point ' Zeichnet das Dreieck, Punkt p1: rechts oben
            Dim B As Point ' Zeichnet das Dreieck, Punkt p1: rechts unten
            Dim C As Point 'Zeichnet das Dreieck, Punkt p3: Links
            With Me
                ' For a 20 × 300 bar with margin and border 1 (last column 19, half height 150),
                ' the unpressed arrow is A=(2,141), B=(2,159), C=(16,150): 18 px tall, pointing
                ' right. The pressed arrow is A=(16,141), B=(16,159), C=(2,150), pointing left.
                If Not .Pressed Then
                    A = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight - 9)
                    B = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight + 9)
                    C = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight)
                Else
                    A = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight - 9)
                    B = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight + 9)
                    C = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight)
                End If

                ReDim ptPoints(2)
                ptPoints(0) = A
                ptPoints(1) = B
                ptPoints(2) = C

                Dim xPosition As Integer = ButtonMargin
                ' The width is last column - (2·margin + 1) - border, so the border width also
                ' narrows the button. For the 20 px example that is 19 - 3 - 1 = 15, starting at x
                ' = 1.
                Dim iLE As Integer = iWidth - (ButtonMargin * 2 + 1) - ButtonBorderWidth
                Dim iHO As Integer
                Dim iHU As Integer
                ' The vertical version of the horizontal centering. Half height 150 with factor 4
                ' gives a top of CInt(150 - 18.75) = 131 and a length of CInt(37.5) = 38, so the
                ' button is (1,131,15,38). Fixed mode gives a top of 100 and a length of 100 with
                ' the default ButtonWidth.
                If ButtonDynamicWidth Then
                    iHO = CInt(iHalfHeight - iHalfHeight / (ButtonFaktorDynamicWidth * 2))
                    iHU = CInt(iHalfHeight / ButtonFaktorDynamicWidth)
                Else
                    iHO = iHalfHeight - ButtonWidth
                    iHU = ButtonWidth * 2
                End If
                Dim rectLinks As Rectangle = New Rectangle(xPosition, iHO, iLE, iHU)
                MouseRectangle = rectLinks 'Spendet den Bereich des Piktogramms an den Mauszeiger weiter
                ' The gradient brush throws on a zero width or height, so such a button is not drawn.
                If rectLinks.Width = 0 Or rectLinks.Height = 0 Then Exit Sub


                'Dreieck nach rechts
                If Not bPressed Then
                    ' Idle and hover states. The Horizontal gradient mode runs the ramp across the
                    ' bar's thickness, just as the vertical mode does in the top and bottom
                    ' layouts.
                    If Not bMausDown Then
                        If Not ButtonMouseInside Then 'Schriftzug "nach links" schatten anzeigen keine Maus
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG, rectLinks)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Schriftzug "nach links" schatten anzeigen Maus kommt
                            If Not HighlightButton Then
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG1, rectLinks)
                            Else
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG1, rectLinks)
                            End If
                            If DrawButtonTriangle Then  'prüft ob ein Dreieck gezeichnet werden soll
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If

                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                    Else 'bMausdown = True
                        ' Held outside the button: the fill and arrow look idle, and only the
                        ' outline below changes.
                        If Not ButtonMouseInside Then 'Maus ist gedrückt, kommt auf Button
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG, rectLinks)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Maus ist gedrückt, Maus bleibt auf Button
                            ' Held over the button: the ramp order is the opposite of hover, and
                            ' the arrow takes the mouse-down color.
                            If Not HighlightButton Then
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG, rectLinks)
                            Else
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG, rectLinks)
                            End If
                            If DrawButtonTriangle Then 'Dreieck ausfüllen, Button wurde gedrückt
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints)  'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                    End If
                Else 'bPressed = True, Button ist gedrückt, nach links
                    ' With Pressed set, the drawing repeats the unpressed states, so only the
                    ' arrow's leftward direction shows the difference.
                    If Not bMausDown Then 'Zurückspringen
                        If Not ButtonMouseInside Then 'Zurückspringen Maus kommt
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG3, rectLinks)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectLinks)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectLinks)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                    Else 'Vorspringen
                        If Not ButtonMouseInside Then 'Vorspringen
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG3, rectLinks)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectLinks)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectLinks)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints) 'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                    End If
                End If
            End With


        Catch ex As Exception
            ' Failures in this layout are reported in a modal box instead of being swallowed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in DrawSliderDockStyleLeft")
        End Try
    End Sub

    ''' <summary>
    ''' Layout for a bar at the right edge, using the same rectangle and horizontal button gradient
    ''' as the left layout. The arrow points left while Pressed is False and right while True. No
    ''' size check comes before the brushes, so a zero-size button ends the paint in the empty Catch
    ''' after MouseRectangle has been set.
    ''' </summary>
    Private Sub DrawSliderDockStyleRight(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal ButtonMouseInside As Boolean, ByVal bMausDown As Boolean, ByVal bPressed As Boolean, ByVal iHalfHeight As Integer, ByVal iWidth As Integer)
        Try
            Dim ptPoints() As Point 'hauptp1, p2, p3, p4
            Dim A As Point ' Zeichnet das Dreieck, Punkt p1: rechts oben
            Dim B As Point ' Zeichnet das Dreieck, Punkt p1: rechts unten
            Dim C As Point 'Zeichnet das Dreieck, Punkt p3: Links
            With Me
                ' For a 20 × 300 bar with margin and border 1, the unpressed arrow is A=(16,141),
                ' B=(16,159), C=(2,150), pointing left, and the pressed arrow is A=(2,141),
                ' B=(2,159), C=(16,150), pointing right.
                If Not .Pressed Then
                    A = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight - 9)
                    B = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight + 9)
                    C = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight)
                Else
                    A = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight - 9)
                    B = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight + 9)
                    C = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight)
                End If
                ReDim ptPoints(2)
                ptPoints(0) = A
                ptPoints(1) = B
                ptPoints(2) = C

                Dim xPosition As Integer = ButtonMargin
                ' Same width rule as the left layout. A bar 5 px wide with margin 1 and border 1
                ' gives 4 - 3 - 1 = 0, and the first gradient brush then throws.
                Dim iLE As Integer = iWidth - (ButtonMargin * 2 + 1) - ButtonBorderWidth
                Dim iHO As Integer
                Dim iHU As Integer
                ' Dynamic mode makes the button Height/(2·factor) long, centered on the half
                ' height. Fixed mode makes it 2·ButtonWidth long, and its top stays at or below 0
                ' unless ButtonWidth is less than the half height.
                If ButtonDynamicWidth Then
                    iHO = CInt(iHalfHeight - iHalfHeight / (ButtonFaktorDynamicWidth * 2))
                    iHU = CInt(iHalfHeight / ButtonFaktorDynamicWidth)
                Else
                    iHO = iHalfHeight - ButtonWidth
                    iHU = ButtonWidth * 2
                End If
                Dim rectRechts As Rectangle = New Rectangle(xPosition, iHO, iLE, iHU)
                MouseRectangle = rectRechts 'Spendet den Bereich des Piktogramms an den Mauszeiger weiter
                'Dreieck nach links
                If Not bPressed Then
                    ' Idle and hover with no mouse button held, colored as in the other layouts.
                    If Not bMausDown Then
                        If Not ButtonMouseInside Then 'Schriftzug "nach rechts schatten anzeigen keine Maus
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG, rectRechts)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Schriftzug "nach rechts schatten anzeigen mit Maus
                            If Not HighlightButton Then
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG1, rectRechts)
                            Else
                                Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG1, rectRechts)
                            End If
                            If DrawButtonTriangle Then  'prüft ob ein Dreieck gezeichnet werden soll
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If

                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectRechts)
                    Else 'bMausdown = True
                        'Maus ist gedrückt ausblenden
                        If Not ButtonMouseInside Then 'Maus ist gedrückt und kommt auf Button
                            ' Held outside the button: idle fill and arrow, with the mouse-down
                            ' outline below.
                            Dim lbrHG As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG, rectRechts)
                            If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else 'Maus ist gedrückt, Maus bleibt auf Button
                            ' Held over the button: the ramp is reversed relative to hover, and
                            ' the arrow uses the mouse-down color.
                            If Not HighlightButton Then
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG, rectRechts)
                            Else
                                Dim lbrHG As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG, rectRechts)
                            End If
                            If DrawButtonTriangle Then 'Dreieck ausfüllen, Button wurde gedrückt
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints)  'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectRechts)
                    End If
                Else 'bPressed = True, Button ist gedrückt Buttonhintergrund seitlich ausblenden
                    ' With Pressed set, the states are drawn as in the unpressed branch; only the
                    ' arrow now points right.
                    If Not bMausDown Then 'Zurückspringen
                        If Not ButtonMouseInside Then 'Zurückspringen Maus kommt
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG3, rectRechts)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectRechts)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectRechts)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectRechts)
                    Else 'Vorspringen
                        If Not ButtonMouseInside Then 'Vorspringen
                            Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                            e.Graphics.FillRectangle(lbrHG3, rectRechts)
                            If DrawButtonTriangle Then
                                If Enabled Then
                                    e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                Else 'deaktiviert
                                    e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                End If
                            End If
                        Else
                            If Not HighlightButton Then
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectRechts)
                            Else
                                Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectRechts, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                e.Graphics.FillRectangle(lbrHG3, rectRechts)
                            End If
                            If DrawButtonTriangle Then
                                e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints) 'Button gedrückt, Dreieck  einfärben
                            End If
                        End If
                        Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                        e.Graphics.DrawRectangle(pnSchatten, rectRechts)
                    End If
                End If
            End With

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Used when the control is not docked: the layout is chosen from the control's shape and size
    ''' instead of an edge. A control wider than tall and at least 100 × 10 gets the bottom
    ''' geometry. Any other control at least 10 wide and 100 tall gets the left geometry. Smaller
    ''' controls get only the bar gradient, and MouseRectangle keeps its earlier value. Errors end
    ''' in the empty Catch.
    ''' </summary>
    Private Sub DrawSliderDockStyleNone(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal ButtonMouseInside As Boolean, ByVal bMausDown As Boolean, ByVal bPressed As Boolean, ByVal iHalfWidth As Integer, ByVal iWidth As Integer, ByVal iHalfHeight As Integer, ByVal iHeight As Integer)
        ' Hier wird der Slider gemalt
        'Slidervariablen werden von DrawSlider übergeben, da DrawSlider immer zuerst abgearbeitet wird
        Try
            With Me
                ' These are the control's real sizes, not the last-index values passed in. A
                ' square control, such as 120 × 120, is not wider than tall and goes to the
                ' vertical branch.
                If Width > Height Then
                    ' Below these limits no button is drawn. A 150 × 10 control with margin 1
                    ' passes and gets a button 9 - 2 - 2 = 5 px high.
                    If Width >= 100 And Height >= 10 Then
                        Dim A As Point ' Zeichnet das Dreieck, Punkt p1: Links
                        Dim B As Point 'Zeichnet das Dreieck, Punkt p2: Oben
                        Dim C As Point 'Zeichnet das Dreieck, Punkt p3: Rechts

                        ' Same points as the bottom layout, so the arrow points up while Pressed
                        ' is False. On a 200 × 20 control that arrow is A=(100,1), B=(109,17),
                        ' C=(91,17).
                        If Not .Pressed Then
                            A = New Point(iHalfWidth, ButtonMargin + ButtonBorderWidth - 1)
                            B = New Point(iHalfWidth + 9, iHeight - ButtonMargin - ButtonBorderWidth)
                            C = New Point(iHalfWidth - 9, iHeight - ButtonMargin - ButtonBorderWidth)
                        Else
                            A = New Point(iHalfWidth - 9, ButtonMargin - ButtonBorderWidth + 1)
                            B = New Point(iHalfWidth, iHeight - ButtonMargin - ButtonBorderWidth - 1)
                            C = New Point(iHalfWidth + 9, ButtonMargin - ButtonBorderWidth + 1)
                        End If

                        ' Declared with a fixed size here instead of ReDim; it holds the same
                        ' three vertices.
                        Dim ptPoints(2) As Point
                        ptPoints(0) = A
                        ptPoints(1) = B
                        ptPoints(2) = C
                        Dim iLinksRechts As Integer
                        Dim iBR As Integer
                        Dim yPosition As Integer = ButtonMargin
                        ' Centering as in the bottom layout: half width 100 and factor 4 give a
                        ' left edge of 88 and a length of 25, while fixed mode gives 50 and 100
                        ' with the defaults.
                        If ButtonDynamicWidth Then
                            iLinksRechts = CInt(iHalfWidth - iHalfWidth / (ButtonFaktorDynamicWidth * 2))
                            iBR = CInt(iHalfWidth / ButtonFaktorDynamicWidth)
                        Else
                            iLinksRechts = iHalfWidth - ButtonWidth
                            iBR = ButtonWidth * 2
                        End If
                        ' The button height is last row - 2 - 2·margin, the same as in the bottom
                        ' layout.
                        Dim iUntenOben As Integer = iHeight - 2 - ButtonMargin
                        Dim rectUnter As Rectangle = New Rectangle(iLinksRechts, yPosition, iBR, iUntenOben - ButtonMargin)
                        MouseRectangle = rectUnter 'Spendet den Bereich des Piktogramms an den Mauszeiger weiter

                        'Dreieck nach oben
                        If Not bPressed Then
                            ' Idle and hover with no mouse button held. The fill order and arrow
                            ' brush follow the same rules as the docked layouts.
                            If Not bMausDown Then
                                If Not ButtonMouseInside Then 'Schriftzug "nach oben" schatten anzeigen keine Maus
                                    Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                    e.Graphics.FillRectangle(lbrHG, rectUnter)
                                    If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else 'Schriftzug "nach oben" schatten anzeigen Maus kommt
                                    If Not HighlightButton Then
                                        Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG1, rectUnter)
                                    Else
                                        Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG1, rectUnter)
                                    End If
                                    If DrawButtonTriangle Then  'prüft ob ein Dreieck gezeichnet werden soll
                                        e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                                    End If
                                End If

                                Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                            Else 'bMausdown = True
                                ' Held outside the button: idle fill and arrow, with the
                                ' mouse-down outline below.
                                If Not ButtonMouseInside Then 'Maus ist gedrückt, kommt auf Button
                                    Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                    e.Graphics.FillRectangle(lbrHG, rectUnter)
                                    If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else 'Maus ist gedrückt, Maus bleibt auf Button
                                    ' Held over the button: the ramp is reversed relative to
                                    ' hover, and the arrow uses the mouse-down color.
                                    If Not HighlightButton Then
                                        Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG, rectUnter)
                                    Else
                                        Dim lbrHG As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG, rectUnter)
                                    End If
                                    If DrawButtonTriangle Then 'Dreieck ausfüllen, Button wurde gedrückt
                                        e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints)  'Button gedrückt, Dreieck  einfärben
                                    End If
                                End If
                                Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                            End If
                        Else 'bPressed = True, Button ist gedrückt
                            ' With Pressed set, the drawing repeats the unpressed states; only the
                            ' arrow direction changes.
                            If Not bMausDown Then 'Zurückspringen
                                If Not ButtonMouseInside Then 'Zurückspringen Maus kommt
                                    Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                    e.Graphics.FillRectangle(lbrHG3, rectUnter)
                                    If DrawButtonTriangle Then
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else
                                    If Not HighlightButton Then
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG3, rectUnter)
                                    Else
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG3, rectUnter)
                                    End If
                                    If DrawButtonTriangle Then
                                        e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                                    End If
                                End If
                                Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                            Else 'Vorspringen
                                If Not ButtonMouseInside Then 'Vorspringen
                                    Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                    e.Graphics.FillRectangle(lbrHG3, rectUnter)
                                    If DrawButtonTriangle Then
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else
                                    If Not HighlightButton Then
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG3, rectUnter)
                                    Else
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectUnter, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Vertical)
                                        e.Graphics.FillRectangle(lbrHG3, rectUnter)
                                    End If
                                    If DrawButtonTriangle Then
                                        e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints) 'Button gedrückt, Dreieck  einfärben
                                    End If
                                End If
                                Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectUnter)
                            End If
                        End If
                    End If
                Else 'wenn nicht Breite größer als Höhe
                    ' The vertical branch also takes square controls. Controls under 10 wide or
                    ' 100 tall get no button. A 10 px wide control with margin and border 1 gets a
                    ' button 9 - 3 - 1 = 5 px wide.
                    If Height >= 100 And Width >= 10 Then
                        Dim A As Point ' Zeichnet das Dreieck, Punkt p1: rechts oben
                        Dim B As Point ' Zeichnet das Dreieck, Punkt p1: rechts unten
                        Dim C As Point 'Zeichnet das Dreieck, Punkt p3: Links
                        ' Same points as the left layout, so the arrow points right while Pressed
                        ' is False. On a 20 × 300 control that arrow is A=(2,141), B=(2,159),
                        ' C=(16,150).
                        If Not .Pressed Then
                            A = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight - 9)
                            B = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight + 9)
                            C = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight)
                        Else
                            A = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight - 9)
                            B = New Point(iWidth - ButtonMargin - ButtonBorderWidth - 1, iHalfHeight + 9)
                            C = New Point(ButtonMargin + ButtonBorderWidth, iHalfHeight)
                        End If
                        Dim ptPoints(2) As Point
                        ptPoints(0) = A
                        ptPoints(1) = B
                        ptPoints(2) = C

                        Dim xPosition As Integer = ButtonMargin
                        ' Width rule as in the left layout: last column - 2·margin - 1 - border,
                        ' starting at x = margin.
                        Dim iLE As Integer = iWidth - (ButtonMargin * 2 + 1) - ButtonBorderWidth
                        Dim iHO As Integer
                        Dim iHU As Integer
                        ' Half height 150 with factor 4 gives a top of 131 and a length of 38.
                        ' Fixed mode gives a top of 100 and a length of 100 with the default
                        ' ButtonWidth.
                        If ButtonDynamicWidth Then
                            iHO = CInt(iHalfHeight - iHalfHeight / (ButtonFaktorDynamicWidth * 2))
                            iHU = CInt(iHalfHeight / ButtonFaktorDynamicWidth)
                        Else
                            iHO = iHalfHeight - ButtonWidth
                            iHU = ButtonWidth * 2
                        End If
                        Dim rectLinks As Rectangle = New Rectangle(xPosition, iHO, iLE, iHU)
                        MouseRectangle = rectLinks 'Spendet den Bereich des Piktogramms an den Mauszeiger weiter


                        'Dreieck nach rechts
                        If Not bPressed Then
                            ' Idle and hover states with the horizontal button gradient, as in the
                            ' left layout.
                            If Not bMausDown Then
                                If Not ButtonMouseInside Then 'Schriftzug "nach links" schatten anzeigen keine Maus
                                    Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                    e.Graphics.FillRectangle(lbrHG, rectLinks)
                                    If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else 'Schriftzug "nach links" schatten anzeigen Maus kommt
                                    If Not HighlightButton Then
                                        Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG1, rectLinks)
                                    Else
                                        Dim lbrHG1 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG1, rectLinks)
                                    End If
                                    If DrawButtonTriangle Then  'prüft ob ein Dreieck gezeichnet werden soll
                                        e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                                    End If
                                End If

                                Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                            Else 'bMausdown = True
                                ' Held outside the button: idle fill and arrow, with the
                                ' mouse-down outline below.
                                If Not ButtonMouseInside Then 'Maus ist gedrückt, kommt auf Button
                                    Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                    e.Graphics.FillRectangle(lbrHG, rectLinks)
                                    If DrawButtonTriangle Then 'prüft ob ein Dreieck angezeigt werden soll
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else 'Maus ist gedrückt, Maus bleibt auf Button
                                    ' Held over the button: the ramp order is the opposite of
                                    ' hover, and the arrow uses the mouse-down color.
                                    If Not HighlightButton Then
                                        Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG, rectLinks)
                                    Else
                                        Dim lbrHG As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG, rectLinks)
                                    End If
                                    If DrawButtonTriangle Then 'Dreieck ausfüllen, Button wurde gedrückt
                                        e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints)  'Button gedrückt, Dreieck  einfärben
                                    End If
                                End If
                                Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                            End If
                        Else 'bPressed = True, Button ist gedrückt, nach links
                            ' With Pressed set, the four states repeat the unpressed drawing with
                            ' the arrow pointing left.
                            If Not bMausDown Then 'Zurückspringen
                                If Not ButtonMouseInside Then 'Zurückspringen Maus kommt
                                    Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                    e.Graphics.FillRectangle(lbrHG3, rectLinks)
                                    If DrawButtonTriangle Then
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else
                                    If Not HighlightButton Then
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG3, rectLinks)
                                    Else
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG3, rectLinks)
                                    End If
                                    If DrawButtonTriangle Then
                                        e.Graphics.FillPolygon(mSolidBrushButtonTriangleMouseMoveColor, ptPoints) 'Dreieck beim überfahren mit Maus einfärben
                                    End If
                                End If
                                Dim pnSchatten As New Pen(ButtonDefaultBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                            Else 'Vorspringen
                                If Not ButtonMouseInside Then 'Vorspringen
                                    Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                    e.Graphics.FillRectangle(lbrHG3, rectLinks)
                                    If DrawButtonTriangle Then
                                        If Enabled Then
                                            e.Graphics.FillPolygon(mSolidBrushTriangleDefaultColor, ptPoints) 'Dreieck ausfllen
                                        Else 'deaktiviert
                                            e.Graphics.FillPolygon(mSolidBrushButtonTriangleDisabledColor, ptPoints) 'deaktivierter Button, stan dardmäßig grau
                                        End If
                                    End If
                                Else
                                    If Not HighlightButton Then
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor2, .ButtonMouseInsideGradientColor1, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG3, rectLinks)
                                    Else
                                        Dim lbrHG3 As New Drawing2D.LinearGradientBrush(rectLinks, .ButtonMouseInsideGradientColor1, .ButtonMouseInsideGradientColor2, Drawing2D.LinearGradientMode.Horizontal)
                                        e.Graphics.FillRectangle(lbrHG3, rectLinks)
                                    End If
                                    If DrawButtonTriangle Then
                                        e.Graphics.FillPolygon(mSolidBrushTriangleMouseDownColor, ptPoints) 'Button gedrückt, Dreieck  einfärben
                                    End If
                                End If
                                Dim pnSchatten As New Pen(ButtonMouseDownBorderColor, ButtonBorderWidth)
                                e.Graphics.DrawRectangle(pnSchatten, rectLinks)
                            End If
                        End If
                    End If
                End If
            End With

        Catch ex As Exception
        End Try
    End Sub

End Class
