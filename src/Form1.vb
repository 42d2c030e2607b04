''' <summary>
''' Shows an info text and lets slider labels toggle panels on the form: sliders 1 to 4 show or hide
''' TabControl1, ListView1, TabControl2 and TabControl3. Each click handler acts only while its
''' slider's ButtonMouseInside flag is true. It then flips Pressed, clears the flag and copies
''' Pressed into the panel's Visible property. Load gives the first three panels the visibility of
''' their sliders' Pressed values. Mouse movement over the form or TextBox1 clears the flags of
''' sliders 1 to 4.
''' </summary>
Public Class Form1

	Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

		With Me

			Dim strShowtext As String

			' Lines are joined with vbCrLf so that the multiline TextBox1 shows each sentence on
			' its own row.
			strShowtext = "Dieses kleine Projekt soll ein kleines Beispiel" & vbCrLf & _
						  "im Umgang mit mehereren ein- und ausblendbaren Steuerelementen" & vbCrLf & _
						  "mit festen Abständen an den jeweiligen Rändern" & vbCrLf & _
						  "in einer Form mit Hilfe von," & vbCrLf & _
						  "als Slider funktionierenden, Label-Controls sein!" & vbCrLf & vbCrLf & _
						  "*******************************************************************************************" & vbCrLf & _
						  "Dieser Source-Code wurde erstellt mit der Visual Basic 2010 Express Edition" & vbCrLf & _
						  "(getestet mit dem Betriebssystem: WinXP Sp3, teilweise unter Vista, Windows7 und Windows8)" & vbCrLf & _
						  "dieses Projekt darf frei verwendet und den eigenen Ansprüchen entsprechend geändert werden!" & vbCrLf & vbCrLf & _
						  "Für evtl. auftretende Schäden jeglicher Art wird nicht gehaftet!!!" & vbCrLf & vbCrLf & _
						  "*******************************************************************************************"
			.TextBox1.Text = strShowtext

			' With the caret at index 0, the box opens showing the top of the text.
			.TextBox1.SelectionStart = 0

			' init code

			.TabControl1.Visible = .ClsSliderLabel1.Pressed
			' Visibility comes from Pressed, so each panel matches its slider before the first
			' click.
			.ListView1.Visible = .ClsSliderLabel2.Pressed
			.TabControl2.Visible = .ClsSliderLabel3.Pressed

			Dim strFalse As String

			' A vbCrLf after every letter stacks the text one character per line, so the label
			' reads top to bottom.
			strFalse = "P" & vbCrLf & "r" & vbCrLf & "e" & vbCrLf & "s" & vbCrLf & "s" & vbCrLf & _
				"e" & vbCrLf & "d " & vbCrLf & "F" & vbCrLf & "a" & vbCrLf & "l" & vbCrLf & "s" & vbCrLf & "e"
			.ClsSliderLabel6.Text = strFalse

			Dim strTrue As String

			strTrue = "P" & vbCrLf & "r" & vbCrLf & "e" & vbCrLf & "s" & vbCrLf & "s" & vbCrLf & "e" & vbCrLf & _
				"d " & vbCrLf & "T" & vbCrLf & "r" & vbCrLf & "u" & vbCrLf & "e"
			.ClsSliderLabel8.Text = strTrue

		End With

	End Sub

	''' <summary>
	''' A click counts only if ButtonMouseInside is true. A click while it is false leaves Pressed
	''' and TabControl1 unchanged.
	''' </summary>
	Private Sub ClsSliderLabel1_Click(sender As System.Object, e As System.EventArgs) Handles ClsSliderLabel1.Click

		With Me

			' Zustand des clsSliderLabels abrufen
			If .ClsSliderLabel1.ButtonMouseInside Then

				' Zustand ändern
				.ClsSliderLabel1.Pressed = Not .ClsSliderLabel1.Pressed

				' After the flag is cleared, another click does nothing until something sets the
				' flag to true again.
				.ClsSliderLabel1.ButtonMouseInside = False

				' SteuertElement ein-/ausblenden
				.TabControl1.Visible = .ClsSliderLabel1.Pressed

			End If

		End With

	End Sub

	Private Sub ClsSliderLabel2_Click(sender As System.Object, e As System.EventArgs) Handles ClsSliderLabel2.Click

		With Me

			' Zustand des clsSliderLabels abrufen
			If .ClsSliderLabel2.ButtonMouseInside Then

				' Zustand ändern
				.ClsSliderLabel2.Pressed = Not .ClsSliderLabel2.Pressed

				.ClsSliderLabel2.ButtonMouseInside = False

				' SteuertElement ein-/ausblenden
				.ListView1.Visible = .ClsSliderLabel2.Pressed

				' ClsSliderLabel8 follows the same Pressed value, so it appears and disappears
				' together with ListView1.
				.ClsSliderLabel8.Visible = .ClsSliderLabel2.Pressed

			End If

		End With

	End Sub

	Private Sub ClsSliderLabel3_Click(sender As System.Object, e As System.EventArgs) Handles ClsSliderLabel3.Click

		With Me

			' Zustand des clsSliderLabels abrufen
			If .ClsSliderLabel3.ButtonMouseInside Then

				' Zustand ändern
				.ClsSliderLabel3.Pressed = Not .ClsSliderLabel3.Pressed

				.ClsSliderLabel3.ButtonMouseInside = False

				' SteuertElement ein-/ausblenden
				.TabControl2.Visible = .ClsSliderLabel3.Pressed

			End If

		End With

	End Sub

	Private Sub ClsSliderLabel4_Click(sender As System.Object, e As System.EventArgs) Handles ClsSliderLabel4.Click

		With Me

			' Zustand des clsSliderLabels abrufen
			If .ClsSliderLabel4.ButtonMouseInside Then

				' Zustand ändern
				.ClsSliderLabel4.Pressed = Not .ClsSliderLabel4.Pressed

				.ClsSliderLabel4.ButtonMouseInside = False

				' SteuertElement ein-/ausblenden
				.TabControl3.Visible = .ClsSliderLabel4.Pressed

			End If

		End With

	End Sub

	''' <summary>
	''' nur ein kleiner Hack im Zusammenspiel mit der clsSliderLabel-Klasse
	''' </summary>
	Private Sub TextBox1_MouseMove(sender As System.Object, e As System.EventArgs) Handles MyBase.MouseMove, TextBox1.MouseMove

		' An exception raised while resetting the sliders is caught and discarded, so a mouse move
		' never raises an error out of this handler.
		Try
			With Me

				' bei Mausbewegung innerhalb dieses Steuerelementes
				' den Status setzen
				.ClsSliderLabel1.ButtonMouseInside = False
				' This handles both the form and TextBox1, so moving onto either clears the hover
				' state of sliders 1 to 4. Refresh repaints them at once.
				.ClsSliderLabel1.Refresh()
				' Sliders 2 to 4 get the same reset and repaint as slider 1.
				.ClsSliderLabel2.ButtonMouseInside = False
				.ClsSliderLabel2.Refresh()
				.ClsSliderLabel3.ButtonMouseInside = False
				.ClsSliderLabel3.Refresh()
				.ClsSliderLabel4.ButtonMouseInside = False
				.ClsSliderLabel4.Refresh()

			End With
		Catch ex As Exception

		End Try

	End Sub

End Class
