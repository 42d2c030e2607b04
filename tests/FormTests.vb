''' <summary>
''' The jobs of Form1, on a shown form, with the sliders' mouse events raised as the mouse raises them.
''' </summary>
Public Class FormTests
	Implements IDisposable

	''' <summary>
	''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
	''' test starts from a fresh Form1 in its start state.
	''' </summary>
	Private ReadOnly f As New Form1

	Public Sub New()
		f.Show()
		' Processes the messages queued by Show, so the form is shown and laid out before any
		' assertion reads its controls.
		Application.DoEvents()
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		f.Dispose()
	End Sub

	<Fact>
	Public Sub StartShowsTheTextTheTopTabsAndTheVerticalTexts()
		Assert.StartsWith("Dieses kleine Projekt soll ein kleines Beispiel" & vbCrLf, f.TextBox1.Text)
		Assert.EndsWith("nicht gehaftet!!!" & vbCrLf & vbCrLf & New String("*"c, 91), f.TextBox1.Text)
		Assert.True(f.TabControl3.Visible)
		Assert.False(f.TabControl1.Visible Or f.ListView1.Visible Or f.TabControl2.Visible Or f.ClsSliderLabel8.Visible)
		' The vertical texts hold one character per line, so "PressedFalse" is compared as the
		' twelve single characters P, r, e, … , e.
		Assert.Equal("PressedFalse".Select(Function(c) CStr(c)), Lines(f.ClsSliderLabel6.Text))
		Assert.Equal("PressedTrue".Select(Function(c) CStr(c)), Lines(f.ClsSliderLabel8.Text))
	End Sub

	Private Shared Function Lines(text As String) As IEnumerable(Of String)
		' Trimming each piece makes padding around a character irrelevant; an empty text yields
		' one empty line.
		Return text.Split({vbCrLf}, StringSplitOptions.None).Select(Function(l) l.Trim())
	End Function

	<Theory>
	<InlineData("ClsSliderLabel1", "TabControl1")>
	<InlineData("ClsSliderLabel2", "ListView1", "ClsSliderLabel8")>
	<InlineData("ClsSliderLabel3", "TabControl2")>
	<InlineData("ClsSliderLabel4", "TabControl3")>
	Public Sub ClickOnTheButtonTogglesTheSlidersPanels(slider As String, ParamArray panels As String())
		' The lookup goes by name in the form's own Controls collection, so the slider and every
		' panel must be direct children of the form.
		Dim s = CType(f.Controls(slider), clsSliderLabel)
		Dim start = s.Pressed
		' The first click must flip the state and the second restore it, so the test holds
		' whatever the start state is and leaves the form as it found it.
		For Each shown In {Not start, start}
			ClickCentre(s)
			Assert.Equal(shown, s.Pressed)
			For Each panel In panels
				Assert.Equal(shown, f.Controls(panel).Visible)
			Next
		Next
	End Sub

	<Fact>
	Public Sub ClickBesideTheButtonOrASecondClickWithoutAMoveChangesNothing()
		Dim s = f.ClsSliderLabel1
		' Row 5 at the horizontal centre lies off the button, so this click must leave both the
		' slider and its panel unchanged.
		ClickAt(s, s.Width \ 2, 5)
		Assert.False(s.Pressed Or f.TabControl1.Visible)
		ClickCentre(s)
		' A bare Click with no MouseMove or MouseDown before it must not toggle the slider back
		' from the pressed state set by the click above.
		Raise(s, "OnClick", EventArgs.Empty)
		Assert.True(s.Pressed And f.TabControl1.Visible)
	End Sub

	<Fact>
	Public Sub PointerOnTheButtonSetsHoverAndTheHandCursorAndAMoveOffClearsThem()
		Dim s = f.ClsSliderLabel3
		MoveTo(s, s.Width \ 2, s.Height \ 2)
		Assert.True(s.ButtonMouseInside)
		Assert.Equal(Cursors.Hand, s.Cursor)
		MoveTo(s, 5, s.Height \ 2)
		Assert.False(s.ButtonMouseInside)
		Assert.Equal(Cursors.Default, s.Cursor)
	End Sub

	<Fact>
	Public Sub MovingOntoTheTextClearsTheHoverOfAllFourEdgeSliders()
		Dim sliders = {f.ClsSliderLabel1, f.ClsSliderLabel2, f.ClsSliderLabel3, f.ClsSliderLabel4}
		For Each s In sliders
			MoveTo(s, s.Width \ 2, s.Height \ 2)
			Assert.True(s.ButtonMouseInside)
		Next
		' Only the text box receives this move, yet all four sliders must lose their hover.
		MoveTo(f.TextBox1, 10, 10)
		For Each s In sliders
			Assert.False(s.ButtonMouseInside, s.Name)
		Next
	End Sub

End Class
