Option Strict On
Option Explicit On

Imports System.IO.File

Partial Public Class Form1


#Region "Ch. 4 Call Address Trap Events Handlers"

	''' <summary>
	''' Runs on Validated, which fires after validation has finished and has no Cancel, so a bad
	''' entry cannot hold focus by cancelling. Each error path calls Focus() to send the user
	''' back to the box instead. A blank entry clears the whole address; otherwise the value is
	''' checked for being numeric, then for range, then for separation from the other tones.
	''' </summary>
	Private Sub Ch4Address4Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address4Tone1MaskedTextBox.Validated

		' Four blanks and a decimal point is the text the masked box holds when no digit was
		' entered, so it counts as an empty entry.
		If Ch4Address4Tone1MaskedTextBox.Text = "    ." Then
			' Blanking one tone drops the whole address: both tones, the address text and its
			' Yes box are reset together.
			Ch4Address4Tone1MaskedTextBox.Text = ("")
			Ch4Address4Tone2MaskedTextBox.Text = ("")
			Ch4Address4TextBox.Text = ("")
			Ch4Address4Yes.CheckState = CheckState.Unchecked
			' Leaves without changing the error flags, without formatting and without any
			' message.
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				' The conversion only tests that the text is a number; the value is converted
				' again below. Text that is not a number throws InvalidCastException.
				Number = CSng(Ch4Address4Tone1MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address4Tone1MaskedTextBox.Focus()

				Ch4Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				' Jumps past ToneFormat so the rejected text stays in view for editing. The
				' range and separation flags are not reset on this path and keep their earlier
				' values.
				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			' Reached only once the text has parsed as a number.
			ResumeGeneral4PageColor()
			' The General4 flags are shared by every tone box on channel 4. Each pass clears
			' them before setting them again from its own checks.
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			' Zero also bypasses the separation check below, so a zero tone is never compared
			' with the others. It still goes through ToneFormat.
			If CSng(Ch4Address4Tone1MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address4Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address4Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then

					' The comparisons are strict, so a value equal to ToneFrequencyMinimum or
					' ToneFrequencyMaximum passes. There is no jump here, so the separation
					' check and ToneFormat still run after a range error.
					Ch4Address4Tone1MaskedTextBox.Focus()

					Ch4Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address4Tone1MaskedTextBox.Text = ToneFormat(Ch4Address4Tone1MaskedTextBox.Text)
' Every path except the blank-entry exit reaches this point. The label is local to this procedure,
' so each handler below reuses the name. TabControl2_Deselecting is detached next, before any tab
' change can happen.
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		' Any one of the three flags raises the alert, including a separation error set by the
		' channel-wide check.
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			' The tab is switched before the modal message box so the channel 4 page is
			' visible behind it.
			Beep()

			' Setting SelectedTab raises Deselecting on the tab being left.
			' TabControl2_Deselecting was detached just above, so it does not run during this
			' switch back to the channel 4 page.
			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			' Reattached only after the message box closes, so the tab change above cannot
			' trigger it.
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps as the Tone1 handler of address 4, applied to Tone2.
	''' </summary>
	Private Sub Ch4Address4Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address4Tone2MaskedTextBox.Validated

		' A blank Tone2 clears Tone1 as well, so neither tone of the address can stay set
		' alone.
		If Ch4Address4Tone2MaskedTextBox.Text = "    ." Then
			Ch4Address4Tone1MaskedTextBox.Text = ("")
			Ch4Address4Tone2MaskedTextBox.Text = ("")
			Ch4Address4TextBox.Text = ("")
			Ch4Address4Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address4Tone2MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address4Tone2MaskedTextBox.Focus()

				Ch4Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				' As for Tone1, the jump leaves the bad text unformatted and the other flags
				' unchanged.
				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			' Zero skips the separation check too, not only the range check.
			If CSng(Ch4Address4Tone2MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address4Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address4Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address4Tone2MaskedTextBox.Focus()

					Ch4Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				' The separation flag was cleared above, so only this check can set it again.
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address4Tone2MaskedTextBox.Text = ToneFormat(Ch4Address4Tone2MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps as the address 4 handlers, for Tone1 of address 5.
	''' </summary>
	Private Sub Ch4Address5Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address5Tone1MaskedTextBox.Validated

		' A blank entry resets both tones, the text box and the Yes box of address 5.
		If Ch4Address5Tone1MaskedTextBox.Text = "    ." Then
			Ch4Address5Tone1MaskedTextBox.Text = ("")
			Ch4Address5Tone2MaskedTextBox.Text = ("")
			Ch4Address5TextBox.Text = ("")
			Ch4Address5Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address5Tone1MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address5Tone1MaskedTextBox.Focus()

				Ch4Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address5Tone1MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address5Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address5Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address5Tone1MaskedTextBox.Focus()

					Ch4Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address5Tone1MaskedTextBox.Text = ToneFormat(Ch4Address5Tone1MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			' Shown after the tab switch, so the address 5 error appears over the channel 4
			' page.
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone2 of address 5; a blank here also clears Tone1.
	''' </summary>
	Private Sub Ch4Address5Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address5Tone2MaskedTextBox.Validated

		If Ch4Address5Tone2MaskedTextBox.Text = "    ." Then
			Ch4Address5Tone1MaskedTextBox.Text = ("")
			Ch4Address5Tone2MaskedTextBox.Text = ("")
			Ch4Address5TextBox.Text = ("")
			Ch4Address5Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address5Tone2MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address5Tone2MaskedTextBox.Focus()

				Ch4Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address5Tone2MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address5Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address5Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address5Tone2MaskedTextBox.Focus()

					Ch4Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If

				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address5Tone2MaskedTextBox.Text = ToneFormat(Ch4Address5Tone2MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone1 of address 6.
	''' </summary>
	Private Sub Ch4Address6Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address6Tone1MaskedTextBox.Validated

		If Ch4Address6Tone1MaskedTextBox.Text = "    ." Then
			Ch4Address6Tone1MaskedTextBox.Text = ("")
			Ch4Address6Tone2MaskedTextBox.Text = ("")
			Ch4Address6TextBox.Text = ("")
			Ch4Address6Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address6Tone1MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address6Tone1MaskedTextBox.Focus()

				Ch4Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address6Tone1MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address6Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address6Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address6Tone1MaskedTextBox.Focus()

					Ch4Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address6Tone1MaskedTextBox.Text = ToneFormat(Ch4Address6Tone1MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone2 of address 6; a blank here also clears Tone1.
	''' </summary>
	Private Sub Ch4Address6Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address6Tone2MaskedTextBox.Validated

		If Ch4Address6Tone2MaskedTextBox.Text = "    ." Then
			Ch4Address6Tone1MaskedTextBox.Text = ("")
			Ch4Address6Tone2MaskedTextBox.Text = ("")
			Ch4Address6TextBox.Text = ("")
			Ch4Address6Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address6Tone2MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address6Tone2MaskedTextBox.Focus()

				Ch4Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address6Tone2MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address6Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address6Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address6Tone2MaskedTextBox.Focus()

					Ch4Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address6Tone2MaskedTextBox.Text = ToneFormat(Ch4Address6Tone2MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone1 of address 7.
	''' </summary>
	Private Sub Ch4Address7Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address7Tone1MaskedTextBox.Validated

		If Ch4Address7Tone1MaskedTextBox.Text = "    ." Then
			Ch4Address7Tone1MaskedTextBox.Text = ("")
			Ch4Address7Tone2MaskedTextBox.Text = ("")
			Ch4Address7TextBox.Text = ("")
			Ch4Address7Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address7Tone1MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address7Tone1MaskedTextBox.Focus()

				Ch4Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address7Tone1MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address7Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address7Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address7Tone1MaskedTextBox.Focus()

					Ch4Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address7Tone1MaskedTextBox.Text = ToneFormat(Ch4Address7Tone1MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone2 of address 7; a blank here also clears Tone1.
	''' </summary>
	Private Sub Ch4Address7Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address7Tone2MaskedTextBox.Validated

		If Ch4Address7Tone2MaskedTextBox.Text = "    ." Then
			Ch4Address7Tone1MaskedTextBox.Text = ("")
			Ch4Address7Tone2MaskedTextBox.Text = ("")
			Ch4Address7TextBox.Text = ("")
			Ch4Address7Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address7Tone2MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address7Tone2MaskedTextBox.Focus()

				Ch4Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address7Tone2MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address7Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address7Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address7Tone2MaskedTextBox.Focus()

					Ch4Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address7Tone2MaskedTextBox.Text = ToneFormat(Ch4Address7Tone2MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone1 of address 8.
	''' </summary>
	Private Sub Ch4Address8Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address8Tone1MaskedTextBox.Validated

		If Ch4Address8Tone1MaskedTextBox.Text = "    ." Then
			Ch4Address8Tone1MaskedTextBox.Text = ("")
			Ch4Address8Tone2MaskedTextBox.Text = ("")
			Ch4Address8TextBox.Text = ("")
			Ch4Address8Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address8Tone1MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address8Tone1MaskedTextBox.Focus()

				Ch4Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address8Tone1MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address8Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address8Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address8Tone1MaskedTextBox.Focus()

					Ch4Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address8Tone1MaskedTextBox.Text = ToneFormat(Ch4Address8Tone1MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub
	''' <summary>
	''' Same steps for Tone2 of address 8; a blank here also clears Tone1.
	''' </summary>
	Private Sub Ch4Address8Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address8Tone2MaskedTextBox.Validated

		If Ch4Address8Tone2MaskedTextBox.Text = "    ." Then
			Ch4Address8Tone1MaskedTextBox.Text = ("")
			Ch4Address8Tone2MaskedTextBox.Text = ("")
			Ch4Address8TextBox.Text = ("")
			Ch4Address8Yes.CheckState = CheckState.Unchecked
			Exit Sub

		Else
			' Check For valid format digits  Exception Error check
			Try

				Dim Number As Single
				Number = CSng(Ch4Address8Tone2MaskedTextBox.Text)
			Catch ex As InvalidCastException
				Ch4Address8Tone2MaskedTextBox.Focus()

				Ch4Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam

				General4ToneFrequencyExceptionError = True

				GoTo Skip4ToneFrequency
			End Try
			' Clear Error FLAG & Error Range FLAG
			General4ToneFrequencyExceptionError = False
			ResumeGeneral4PageColor()
			General4ToneFrequencyRangeError = False
			General4ToneFrequencySeparationError = False

			If CSng(Ch4Address8Tone2MaskedTextBox.Text) <> 0 Then  ' Zero skips the range check

				' Check for correct Range of Tone Frequencies
				If CSng(Ch4Address8Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
				   CSng(Ch4Address8Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then

					Ch4Address8Tone2MaskedTextBox.Focus()

					Ch4Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam

					General4ToneFrequencyRangeError = True

				End If
				WholeChannel4ToneFrequencySeparationCheckOk()
			End If
		End If
		' Force any single digit frequency to the proper format
		Ch4Address8Tone2MaskedTextBox.Text = ToneFormat(Ch4Address8Tone2MaskedTextBox.Text)
Skip4ToneFrequency:
		' Check if any errors occurred
		RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		If General4ToneFrequencyExceptionError Or _
		General4ToneFrequencySeparationError Or _
		General4ToneFrequencyRangeError Then
			Beep()

			TabControl2.SelectedTab = General4TabPage
			MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
			AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
		End If
	End Sub

#End Region

End Class
