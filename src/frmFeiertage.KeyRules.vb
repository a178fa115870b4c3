' Enforces keyboard rules for two sets of fields on frmFeiertage. Each marker field lblA9 through
' lblA31 is paired with the lblD field of the same number: Enter or a lowercase "j" writes "J"
' into the marker, but only while the marker is empty and the paired lblD field holds text. Space
' empties the marker, and once it holds one character every key except backspace and space is
' swallowed. Fields lblF1 through lblF19 accept free typing, except that a typed "|" becomes "/".
' Every handler first sets the shared form flag bolChangedF, and Option Strict Off lets the lblF
' handlers assign a one-character String to the Char property KeyChar.
Option Strict Off
Option Explicit On
Partial Public Class frmFeiertage
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Key rules for marker lblA9, which depends on lblD9. Trace: lblA9 is empty, lblD9 holds text,
	''' and the user presses Enter (code 13). The key is not backspace or space, the length is 0 and
	''' the date is present, so the Else branch writes "J" and swallows the key. The same key with
	''' lblD9 empty is swallowed, and lblA9 stays empty.
	''' </summary>
	Private Sub lblA9_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA9.KeyPress
		' This is set before any test, so a swallowed key or a backspace still marks the form as
		' changed.
		bolChangedF = True
		' Asc gives the character code, and the outer Case compares it with the Keys enum value
		' for backspace (8).
		Select Case Asc(eventArgs.KeyChar)
			' Backspace gets no handling here and reaches the control unchanged, so the control's
			' own editing can remove an existing mark.
			Case System.Windows.Forms.Keys.Back
			Case Else
				' Space is handled first and empties the marker outright instead of inserting a
				' blank.
				Select Case eventArgs.KeyChar
					Case " "
						lblA9.Text = ""
						' Replacing KeyChar with Chr(0) swallows the key. Execution still
						' continues into the length test below with code 0, which matches neither
						' Enter nor "j", so a space never sets a mark.
						eventArgs.KeyChar = Chr(0)
				End Select
				' VB's Or does not short-circuit, so both sides are evaluated. A marker that
				' already holds one character, or an empty lblD9, blocks the key.
				If Len(lblA9.Text) = 1 Or lblD9.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					' This is reached only with an empty marker and a date present. Keys other
					' than Enter and "j" fall through untouched to the control; for example, an
					' uppercase "J" (code 74) is inserted as typed.
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							' The stored mark is uppercase "J" whichever of the two accepted keys
							' was used. Writing Text replaces the contents rather than inserting
							' at the caret.
							lblA9.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the lblA9 handler, for the pair lblA10 and lblD10. Renaming either control
	''' means updating the Handles clause and every Text reference in this body.
	''' </summary>
	Private Sub lblA10_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA10.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA10.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' Example: lblA10 holds "J" and the user types "j". The length is 1, so the key is
				' swallowed and the mark is unchanged; only space or backspace can change it.
				If Len(lblA10.Text) = 1 Or lblD10.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA10.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA11, paired with lblD11.
	''' </summary>
	Private Sub lblA11_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA11.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA11.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' The test looks only at length, not content, so any single character in lblA11,
				' not just "J", locks the field against further typing.
				If Len(lblA11.Text) = 1 Or lblD11.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA11.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA12, paired with lblD12.
	''' </summary>
	Private Sub lblA12_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA12.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA12.Text = ""
						' Pressing space on an already empty lblA12 still runs this arm: the text
						' stays empty and the key is swallowed, so a blank never enters the
						' marker.
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA12.Text) = 1 Or lblD12.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA12.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA13, paired with lblD13.
	''' </summary>
	Private Sub lblA13_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA13.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			' With lblA13 holding "J", backspace is left to the control and removes it;
			' bolChangedF has already been set above.
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA13.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA13.Text) = 1 Or lblD13.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA13.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA14, paired with lblD14.
	''' </summary>
	Private Sub lblA14_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA14.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA14.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA14.Text) = 1 Or lblD14.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						' Keys.Enter has the value 13, the same code Asc returns for the carriage
						' return the Enter key produces. One Case therefore covers Enter and a
						' lowercase "j" (106).
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA14.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA15, paired with lblD15.
	''' </summary>
	Private Sub lblA15_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA15.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA15.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' lblD15 counts as missing only when its Text is exactly empty; a single blank
				' there is enough to let lblA15 be marked.
				If Len(lblA15.Text) = 1 Or lblD15.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA15.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA16, paired with lblD16.
	''' </summary>
	Private Sub lblA16_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA16.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA16.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' Because the date is checked only when a key arrives, emptying lblD16 later does
				' not remove an existing mark in lblA16; it only stops new marks.
				If Len(lblA16.Text) = 1 Or lblD16.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA16.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules for lblA17, paired with lblD17.
	''' </summary>
	Private Sub lblA17_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA17.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA17.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' The space arm must stay ahead of this test. With lblA17 marked, this test alone
				' would swallow the space, and space could not clear the mark.
				If Len(lblA17.Text) = 1 Or lblD17.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA17.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA18 as the marker and lblD18 as the date it
	''' depends on.
	''' </summary>
	Private Sub lblA18_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA18.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						' Clearing does not look at lblD18, so a mark can be removed even after
						' the date field has been emptied.
						lblA18.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA18.Text) = 1 Or lblD18.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA18.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA19 as the marker and lblD19 as the date.
	''' </summary>
	Private Sub lblA19_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA19.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA19.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' Example: lblA19 and lblD19 are both empty and the user types "j". It is not
				' backspace or space, the date side of the test is true, and the key is swallowed,
				' leaving lblA19 empty.
				If Len(lblA19.Text) = 1 Or lblD19.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA19.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA20 as the marker and lblD20 as the date.
	''' </summary>
	Private Sub lblA20_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA20.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA20.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA20.Text) = 1 Or lblD20.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							' Setting Text does not raise KeyPress, so this handler is not
							' re-entered. Swallowing the key afterwards keeps the control from
							' adding the typed character after the "J".
							lblA20.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA21 as the marker and lblD21 as the date.
	''' </summary>
	Private Sub lblA21_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA21.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA21.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' lblA21 and lblD21 are read fresh on each key press; nothing is cached between
				' calls.
				If Len(lblA21.Text) = 1 Or lblD21.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA21.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA22 as the marker and lblD22 as the date.
	''' </summary>
	Private Sub lblA22_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA22.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			' Only code 8 is exempt here. Delete acts on key-down and does not arrive in KeyPress
			' as a character.
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA22.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA22.Text) = 1 Or lblD22.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA22.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA23 as the marker and lblD23 as the date.
	''' </summary>
	Private Sub lblA23_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA23.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA23.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA23.Text) = 1 Or lblD23.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					' A lowercase "j" counts only when lblA23 is empty and lblD23 has text; in
					' every other state the test above has already swallowed it.
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA23.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA24 as the marker and lblD24 as the date.
	''' </summary>
	Private Sub lblA24_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA24.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA24.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' Len of an empty lblA24 is 0, so an empty marker passes the length side, and only
				' the date side can block the key.
				If Len(lblA24.Text) = 1 Or lblD24.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA24.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA25 as the marker and lblD25 as the date.
	''' </summary>
	Private Sub lblA25_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA25.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA25.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA25.Text) = 1 Or lblD25.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							' Trace: lblA25 is empty, lblD25 has text, and the key is "j" (106).
							' The Case matches, Text becomes "J" and the key is swallowed. Len is
							' now 1, so the next "j" is rejected by the test above.
							lblA25.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA26 as the marker and lblD26 as the date.
	''' </summary>
	Private Sub lblA26_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA26.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA26.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' Any other printable key typed into an empty lblA26 while lblD26 has text, such
				' as a digit, passes through both tests and is inserted as typed.
				If Len(lblA26.Text) = 1 Or lblD26.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA26.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA27 as the marker and lblD27 as the date.
	''' </summary>
	Private Sub lblA27_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA27.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				' KeyChar is compared with the string " ", so only a real space takes this arm; a
				' tab or other whitespace does not.
				Select Case eventArgs.KeyChar
					Case " "
						lblA27.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA27.Text) = 1 Or lblD27.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA27.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA28 as the marker and lblD28 as the date.
	''' </summary>
	Private Sub lblA28_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA28.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA28.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				' The two conditions are independent, and either one alone is enough to swallow
				' the key.
				If Len(lblA28.Text) = 1 Or lblD28.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA28.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA29 as the marker and lblD29 as the date.
	''' </summary>
	Private Sub lblA29_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA29.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA29.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA29.Text) = 1 Or lblD29.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						' The check is exact: Asc("j") is 106, so an uppercase "J" (74) is not
						' turned into a mark here.
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA29.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA30 as the marker and lblD30 as the date.
	''' </summary>
	Private Sub lblA30_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA30.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						' After the clear, lblA30 is ready for a new mark on the next Enter or
						' "j", as long as lblD30 still has text.
						lblA30.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA30.Text) = 1 Or lblD30.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							lblA30.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Same rules as the day 9 handler, with lblA31 as the marker and lblD31 as the date.
	''' </summary>
	Private Sub lblA31_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblA31.KeyPress
		bolChangedF = True
		Select Case Asc(eventArgs.KeyChar)
			Case System.Windows.Forms.Keys.Back
			Case Else
				Select Case eventArgs.KeyChar
					Case " "
						lblA31.Text = ""
						eventArgs.KeyChar = Chr(0)
				End Select
				If Len(lblA31.Text) = 1 Or lblD31.Text = "" Then
					eventArgs.KeyChar = Chr(0)
				Else
					Select Case Asc(eventArgs.KeyChar)
						Case System.Windows.Forms.Keys.Enter, Asc("j")
							' This is the last marker handled here; the marker group covers
							' numbers 9 through 31.
							lblA31.Text = "J"
							eventArgs.KeyChar = Chr(0)
					End Select
				End If
		End Select
	End Sub
	''' <summary>
	''' Free-text field lblF1. Every key is allowed and flags the form as changed, but a typed "|"
	''' is swapped for "/" before the control receives it. Pasted text and text set from code are
	''' not filtered here.
	''' </summary>
	Private Sub lblF1_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF1.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				' Assigning the String "/" to the Char property KeyChar relies on Option Strict
				' Off.
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same pipe-to-slash rule for lblF2.
	''' </summary>
	Private Sub lblF2_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF2.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF3; no other key is altered, backspace included.
	''' </summary>
	Private Sub lblF3_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF3.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF4.
	''' </summary>
	Private Sub lblF4_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF4.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF5.
	''' </summary>
	Private Sub lblF5_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF5.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF6.
	''' </summary>
	Private Sub lblF6_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF6.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF7.
	''' </summary>
	Private Sub lblF7_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF7.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF8.
	''' </summary>
	Private Sub lblF8_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF8.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF9, which shares no state with marker lblA9 apart from bolChangedF.
	''' </summary>
	Private Sub lblF9_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF9.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF10.
	''' </summary>
	Private Sub lblF10_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF10.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF11.
	''' </summary>
	Private Sub lblF11_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF11.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF12.
	''' </summary>
	Private Sub lblF12_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF12.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF13.
	''' </summary>
	Private Sub lblF13_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF13.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF14.
	''' </summary>
	Private Sub lblF14_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF14.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF15.
	''' </summary>
	Private Sub lblF15_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF15.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF16.
	''' </summary>
	Private Sub lblF16_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF16.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF17.
	''' </summary>
	Private Sub lblF17_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF17.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF18.
	''' </summary>
	Private Sub lblF18_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF18.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
	''' <summary>
	''' Same rule for lblF19, the last free-text field with a key handler here.
	''' </summary>
	Private Sub lblF19_KeyPress(ByVal eventSender As Object, ByVal eventArgs As system.Windows.Forms.KeyPressEventArgs) Handles lblF19.KeyPress
		bolChangedF = True
		Select Case eventArgs.KeyChar
			Case "|"
				eventArgs.KeyChar = "/"
		End Select
	End Sub
End Class
