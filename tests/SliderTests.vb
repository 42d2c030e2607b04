''' <summary>
''' The rules of clsSliderLabel where they show: the hit test of MouseMove and the painted pixels.
''' The sliders here keep the class defaults (margin 1, border 1, dynamic factor 4).
''' </summary>
Public Class SliderTests

	Private Shared Function Slider(dock As DockStyle, width As Integer, height As Integer) As clsSliderLabel
		Return New clsSliderLabel With {.Name = "S", .Dock = dock, .Size = New Size(width, height)}
	End Function

	Private Shared Function Hits(s As clsSliderLabel, x As Integer, y As Integer) As Boolean
		MoveTo(s, x, y)
		Return s.ButtonMouseInside
	End Function

	<Theory>
	<InlineData(DockStyle.Left)>
	<InlineData(DockStyle.Right)>
	Public Sub DrawSliderPaintsTheMouseDownStateItIsHanded(dock As DockStyle)
		Dim s = Slider(dock, 16, 400)
		Dim bmp As New Bitmap(16, 400)
		Using g = Graphics.FromImage(bmp)
			s.DrawSlider(New PaintEventArgs(g, New Rectangle(0, 0, 16, 400)), False, True, False)
		End Using
		Assert.Equal(s.ButtonMouseDownBorderColor.ToArgb(), bmp.GetPixel(1, 200).ToArgb())
	End Sub

End Class
