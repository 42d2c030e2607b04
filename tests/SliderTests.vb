''' <summary>
''' The rules of clsSliderLabel where they show: the hit test of MouseMove and the painted pixels.
''' The sliders here keep the class defaults (margin 1, border 1, dynamic factor 4).
''' </summary>
Public Class SliderTests

	Private Shared Function Slider(dock As DockStyle, width As Integer, height As Integer) As clsSliderLabel
		Return New clsSliderLabel With {.Name = "S", .Dock = dock, .Size = New Size(width, height)}
	End Function

	''' <summary>
	''' ButtonMouseInside is set only by the MouseMove handler, so the hit test is read right after
	''' moving to the point.
	''' </summary>
	Private Shared Function Hits(s As clsSliderLabel, x As Integer, y As Integer) As Boolean
		MoveTo(s, x, y)
		Return s.ButtonMouseInside
	End Function

	''' <summary>
	''' Each row gives the control size, an optional fixed button width, and the expected button
	''' rectangle; for example, at 400 by 16 the button spans x 175 to 224 and y 1 to 11, centred on
	''' 200, and a fixed width of 30 gives 60 pixels from 170, again centred.
	''' </summary>
	<Theory>
	<InlineData(DockStyle.Top, 400, 16, 0, 175, 1, 50, 11)>
	<InlineData(DockStyle.Bottom, 400, 16, 0, 175, 1, 50, 11)>
	<InlineData(DockStyle.Bottom, 400, 16, 30, 170, 1, 60, 11)>
	<InlineData(DockStyle.None, 400, 16, 0, 175, 1, 50, 11)>
	<InlineData(DockStyle.Left, 16, 400, 0, 1, 175, 11, 50)>
	<InlineData(DockStyle.Right, 16, 400, 0, 1, 175, 11, 50)>
	<InlineData(DockStyle.None, 16, 400, 0, 1, 175, 11, 50)>
	Public Sub TheButtonSitsWhereItsLayoutPutsIt(dock As DockStyle, width As Integer, height As Integer, fixedWidth As Integer, x As Integer, y As Integer, w As Integer, h As Integer)
		Dim s = Slider(dock, width, height)
		If fixedWidth > 0 Then
			s.ButtonDynamicWidth = False
			s.ButtonWidth = fixedWidth
		End If
		' The tests always paint before probing the button rectangle.
		Painted(s)
		Assert.True(Hits(s, x, y) And Hits(s, x + w - 1, y + h - 1))
		' One pixel past the left, top, right and bottom edges must each fall outside.
		Assert.False(Hits(s, x - 1, y) Or Hits(s, x, y - 1) Or Hits(s, x + w, y + h - 1) Or Hits(s, x + w - 1, y + h))
	End Sub

	<Fact>
	Public Sub NoButtonBelowTheMinimumSizeNorWhenFilled()
		Dim small = Slider(DockStyle.None, 99, 20)
		Painted(small)
		' At 99 pixels wide even the centre point (49, 10) is no hit.
		Assert.False(Hits(small, 49, 10))
		Dim filled = Slider(DockStyle.Fill, 400, 16)
		Painted(filled)
		Assert.Equal("Bitte S unten, oben, rechts oder links andocken!", filled.Text)
	End Sub

	<Fact>
	Public Sub TheTriangleTurnsWhenPressedChanges()
		Dim s = Slider(DockStyle.Bottom, 400, 16)
		Dim blue = s.ButtonTriangleDefaultColor.ToArgb()
		For Each pressed In {False, True}
			s.Pressed = pressed
			Dim bmp = Painted(s)
			' Row 10 lies below the centre and row 3 above it, so the triangle covers the lower
			' pixel only when not pressed and the upper one only when pressed.
			Assert.Equal(Not pressed, bmp.GetPixel(195, 10).ToArgb() = blue)
			Assert.Equal(pressed, bmp.GetPixel(195, 3).ToArgb() = blue)
		Next
	End Sub

	<Fact>
	Public Sub MouseDownPaintsTheMouseDownBorderUntilMouseUp()
		Dim s = Slider(DockStyle.Bottom, 400, 16)
		' Pixel (175, 6) lies on the button's left border column, x 175 in the layout test.
		Assert.Equal(s.ButtonDefaultBorderColor.ToArgb(), Painted(s).GetPixel(175, 6).ToArgb())
		' The press at (10, 8) lies off the button, yet the border still turns to the mouse-down
		' colour.
		Raise(s, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 8, 0))
		Assert.Equal(s.ButtonMouseDownBorderColor.ToArgb(), Painted(s).GetPixel(175, 6).ToArgb())
		Raise(s, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10, 8, 0))
		Assert.Equal(s.ButtonDefaultBorderColor.ToArgb(), Painted(s).GetPixel(175, 6).ToArgb())
	End Sub

	<Theory>
	<InlineData(DockStyle.Left)>
	<InlineData(DockStyle.Right)>
	Public Sub DrawSliderPaintsTheMouseDownStateItIsHanded(dock As DockStyle)
		Dim s = Slider(dock, 16, 400)
		Dim bmp As New Bitmap(16, 400)
		Using g = Graphics.FromImage(bmp)
			' The second flag hands DrawSlider the mouse-down state directly, without any mouse
			' event.
			s.DrawSlider(New PaintEventArgs(g, New Rectangle(0, 0, 16, 400)), False, True, False)
		End Using
		' On a 16 by 400 slider, (1, 200) lies on the border of the button, which spans rows 175
		' to 224.
		Assert.Equal(s.ButtonMouseDownBorderColor.ToArgb(), bmp.GetPixel(1, 200).ToArgb())
	End Sub

	<Fact>
	Public Sub TheTriangleIsPaintedInTheDefaultColorAndInTheDisabledColorWhileDisabled()
		Dim s = Slider(DockStyle.Bottom, 400, 16)
		s.ButtonTriangleDefaultColor = Color.Magenta
		s.ButtonTriangleDisabledColor = Color.Lime
		' (200, 8) is the centre of the button on a 400 by 16 slider.
		Assert.Equal(Color.Magenta.ToArgb(), Painted(s).GetPixel(200, 8).ToArgb())
		s.Enabled = False
		Assert.Equal(Color.Lime.ToArgb(), Painted(s).GetPixel(200, 8).ToArgb())
	End Sub

	<Fact>
	Public Sub SettersRefuseValuesBelowTheirLimitsAndKeepTheOldOnes()
		' Each property starts at its lowest accepted value: width 5, factor 1, border 0, margin
		' 0.
		Dim s As New clsSliderLabel With {.ButtonWidth = 5, .ButtonFaktorDynamicWidth = 1, .ButtonBorderWidth = 0, .ButtonMargin = 0}
		s.ButtonWidth = 4
		s.ButtonFaktorDynamicWidth = 0
		s.ButtonBorderWidth = -1
		s.ButtonMargin = -1
		' Values one below each limit are ignored without an exception.
		Assert.Equal({5, 1, 0, 0}, {s.ButtonWidth, s.ButtonFaktorDynamicWidth, s.ButtonBorderWidth, s.ButtonMargin})
	End Sub

End Class
