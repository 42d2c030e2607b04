<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises a control's mouse events through its protected On… methods, in the order the mouse
''' raises them, and paints a control into a bitmap.
''' </summary>
Module Mouse

	Sub Raise(c As Control, name As String, e As EventArgs)
		GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
	End Sub

	Sub MoveTo(c As Control, x As Integer, y As Integer)
		Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
	End Sub

	''' <summary>Moves onto (x, y), presses, releases and clicks there.</summary>
	Sub ClickAt(c As Control, x As Integer, y As Integer)
		MoveTo(c, x, y)
		Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
		Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
		Raise(c, "OnClick", EventArgs.Empty)
	End Sub

	''' <summary>Every layout centres its button on the control.</summary>
	Sub ClickCentre(c As Control)
		ClickAt(c, c.Width \ 2, c.Height \ 2)
	End Sub

	Function Painted(c As Control) As Bitmap
		Dim bmp As New Bitmap(c.Width, c.Height)
		c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
		Return bmp
	End Function

End Module
