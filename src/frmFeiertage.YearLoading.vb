' Keeps the holiday table arrFeier in step with the year box and the cbLand text, and limits what
' can be typed into the year box and the lblA fields. Row 0 of arrFeier holds the cbLand text.
' Rows 1 to 365 or 366 hold one day each, in three columns that match the lblD, lblF and lblA
' fields. When the year or the cbLand text changes, the table is either read from
' sPfad\Feiertage<year>.fda or built day by day from Feiertag, and then
' FeiertageEintragenBei_frmFeiertage is called with 1. FeiertageEintragenInArray copies one month
' of the on-screen fields back into the table, while sLand and iJahr record what the table was
' last loaded for.
Option Strict Off
Option Explicit On

Partial Public Class frmFeiertage
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies the 28 to 31 day fields of month iMonatNr into arrFeier, starting at row X, the day
	''' of the year of the month's first day, so that row n stays the nth day of iJahr.
	''' </summary>
	Private Sub FeiertageEintragenInArray(ByVal iMonatNr As Integer, ByVal iJahr As Integer)
		Dim X As Integer
		
		If iJahr < 1990 Or iJahr > 2100 Then
			Exit Sub
		End If
		arrFeier(0, 0) = cbLand.Text
		' Each Case uses a bitwise And: with Option Strict Off, True becomes -1 and False becomes
		' 0, so 3 And True is 3 and matches, while 3 And False is 0 and matches no month from 1 to
		' 12. A leap March therefore gets 31 + 29 + 1 = 61, and a common March gets 60.
		Select Case iMonatNr
			Case 1
				X = 1
			Case 2
				X = 32
			Case 3 And System.DateTime.IsLeapYear(iJahr)
				X = 61
			Case 3 And Not System.DateTime.IsLeapYear(iJahr)
				X = 60
			Case 4 And System.DateTime.IsLeapYear(iJahr)
				X = 92
			Case 4 And Not System.DateTime.IsLeapYear(iJahr)
				X = 91
			Case 5 And System.DateTime.IsLeapYear(iJahr)
				X = 122
			Case 5 And Not System.DateTime.IsLeapYear(iJahr)
				X = 121
			Case 6 And System.DateTime.IsLeapYear(iJahr)
				X = 153
			Case 6 And Not System.DateTime.IsLeapYear(iJahr)
				X = 152
			Case 7 And System.DateTime.IsLeapYear(iJahr)
				X = 183
			Case 7 And Not System.DateTime.IsLeapYear(iJahr)
				X = 182
			Case 8 And System.DateTime.IsLeapYear(iJahr)
				X = 214
			Case 8 And Not System.DateTime.IsLeapYear(iJahr)
				X = 213
			Case 9 And System.DateTime.IsLeapYear(iJahr)
				X = 245
			Case 9 And Not System.DateTime.IsLeapYear(iJahr)
				X = 244
			Case 10 And System.DateTime.IsLeapYear(iJahr)
				X = 275
			Case 10 And Not System.DateTime.IsLeapYear(iJahr)
				X = 274
			Case 11 And System.DateTime.IsLeapYear(iJahr)
				X = 306
			Case 11 And Not System.DateTime.IsLeapYear(iJahr)
				X = 305
			Case 12 And System.DateTime.IsLeapYear(iJahr)
				X = 336
			Case 12 And Not System.DateTime.IsLeapYear(iJahr)
				X = 335
		End Select
		' Field k goes to row X + k - 1, so for February lblD1 lands in row 32 and lblD28 in row
		' 59.
		arrFeier(X + 0, 0) = lblD1.Text
		arrFeier(X + 0, 1) = lblF1.Text
		arrFeier(X + 0, 2) = lblA1.Text
		arrFeier(X + 1, 0) = lblD2.Text
		arrFeier(X + 1, 1) = lblF2.Text
		arrFeier(X + 1, 2) = lblA2.Text
		arrFeier(X + 2, 0) = lblD3.Text
		arrFeier(X + 2, 1) = lblF3.Text
		arrFeier(X + 2, 2) = lblA3.Text
		arrFeier(X + 3, 0) = lblD4.Text
		arrFeier(X + 3, 1) = lblF4.Text
		arrFeier(X + 3, 2) = lblA4.Text
		arrFeier(X + 4, 0) = lblD5.Text
		arrFeier(X + 4, 1) = lblF5.Text
		arrFeier(X + 4, 2) = lblA5.Text
		arrFeier(X + 5, 0) = lblD6.Text
		arrFeier(X + 5, 1) = lblF6.Text
		arrFeier(X + 5, 2) = lblA6.Text
		arrFeier(X + 6, 0) = lblD7.Text
		arrFeier(X + 6, 1) = lblF7.Text
		arrFeier(X + 6, 2) = lblA7.Text
		arrFeier(X + 7, 0) = lblD8.Text
		arrFeier(X + 7, 1) = lblF8.Text
		arrFeier(X + 7, 2) = lblA8.Text
		arrFeier(X + 8, 0) = lblD9.Text
		arrFeier(X + 8, 1) = lblF9.Text
		arrFeier(X + 8, 2) = lblA9.Text
		arrFeier(X + 9, 0) = lblD10.Text
		arrFeier(X + 9, 1) = lblF10.Text
		arrFeier(X + 9, 2) = lblA10.Text
		arrFeier(X + 10, 0) = lblD11.Text
		arrFeier(X + 10, 1) = lblF11.Text
		arrFeier(X + 10, 2) = lblA11.Text
		arrFeier(X + 11, 0) = lblD12.Text
		arrFeier(X + 11, 1) = lblF12.Text
		arrFeier(X + 11, 2) = lblA12.Text
		arrFeier(X + 12, 0) = lblD13.Text
		arrFeier(X + 12, 1) = lblF13.Text
		arrFeier(X + 12, 2) = lblA13.Text
		arrFeier(X + 13, 0) = lblD14.Text
		arrFeier(X + 13, 1) = lblF14.Text
		arrFeier(X + 13, 2) = lblA14.Text
		arrFeier(X + 14, 0) = lblD15.Text
		arrFeier(X + 14, 1) = lblF15.Text
		arrFeier(X + 14, 2) = lblA15.Text
		arrFeier(X + 15, 0) = lblD16.Text
		arrFeier(X + 15, 1) = lblF16.Text
		arrFeier(X + 15, 2) = lblA16.Text
		arrFeier(X + 16, 0) = lblD17.Text
		arrFeier(X + 16, 1) = lblF17.Text
		arrFeier(X + 16, 2) = lblA17.Text
		arrFeier(X + 17, 0) = lblD18.Text
		arrFeier(X + 17, 1) = lblF18.Text
		arrFeier(X + 17, 2) = lblA18.Text
		arrFeier(X + 18, 0) = lblD19.Text
		arrFeier(X + 18, 1) = lblF19.Text
		arrFeier(X + 18, 2) = lblA19.Text
		arrFeier(X + 19, 0) = lblD20.Text
		arrFeier(X + 19, 1) = lblF20.Text
		arrFeier(X + 19, 2) = lblA20.Text
		arrFeier(X + 20, 0) = lblD21.Text
		arrFeier(X + 20, 1) = lblF21.Text
		arrFeier(X + 20, 2) = lblA21.Text
		arrFeier(X + 21, 0) = lblD22.Text
		arrFeier(X + 21, 1) = lblF22.Text
		arrFeier(X + 21, 2) = lblA22.Text
		arrFeier(X + 22, 0) = lblD23.Text
		arrFeier(X + 22, 1) = lblF23.Text
		arrFeier(X + 22, 2) = lblA23.Text
		arrFeier(X + 23, 0) = lblD24.Text
		arrFeier(X + 23, 1) = lblF24.Text
		arrFeier(X + 23, 2) = lblA24.Text
		arrFeier(X + 24, 0) = lblD25.Text
		arrFeier(X + 24, 1) = lblF25.Text
		arrFeier(X + 24, 2) = lblA25.Text
		arrFeier(X + 25, 0) = lblD26.Text
		arrFeier(X + 25, 1) = lblF26.Text
		arrFeier(X + 25, 2) = lblA26.Text
		arrFeier(X + 26, 0) = lblD27.Text
		arrFeier(X + 26, 1) = lblF27.Text
		arrFeier(X + 26, 2) = lblA27.Text
		arrFeier(X + 27, 0) = lblD28.Text
		arrFeier(X + 27, 1) = lblF28.Text
		arrFeier(X + 27, 2) = lblA28.Text
		' These exits stop the copy at the month's length (28 or 29 for February, 30 for April,
		' June, September and November), so the extra fields never overwrite the next month's
		' rows.
		If iMonatNr = 2 And Not System.DateTime.IsLeapYear(iJahr) Then Exit Sub
		arrFeier(X + 28, 0) = lblD29.Text
		arrFeier(X + 28, 1) = lblF29.Text
		arrFeier(X + 28, 2) = lblA29.Text
		If iMonatNr = 2 And System.DateTime.IsLeapYear(iJahr) Then Exit Sub
		arrFeier(X + 29, 0) = lblD30.Text
		arrFeier(X + 29, 1) = lblF30.Text
		arrFeier(X + 29, 2) = lblA30.Text
		If iMonatNr = 4 Or iMonatNr = 6 Or iMonatNr = 9 Or iMonatNr = 11 Then Exit Sub
		arrFeier(X + 30, 0) = lblD31.Text
		arrFeier(X + 30, 1) = lblF31.Text
		arrFeier(X + 30, 2) = lblA31.Text
		arrFeier(0, 0) = cbLand.Text
	End Sub
	
	''' <summary>
	''' Both boxes are set to the values the table was loaded for, so any TextChanged they raise
	''' finds a match with sLand or iJahr and returns without reloading.
	''' </summary>
	Private Sub frmFeiertage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		cbLand.Text = sLand
		YearTextBox.Text = CStr(iJahr)
		FeiertageEintragenBei_frmFeiertage(1, iJahr)
	End Sub
	
	Private Sub cbLand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLand.TextChanged
		' Any failure, such as a non-numeric year or a malformed file line, jumps to L0 and skips
		' the rest, leaving arrFeier as far as it got; L0 closes a file that is still open.
		Dim mySR As System.IO.StreamReader = Nothing
		On Error GoTo L0
		' Because an unchanged text returns here, writing the same text back into cbLand further
		' down cannot start a second load.
		If cbLand.Text = sLand Then Exit Sub
		If CDbl(YearTextBox.Text) >= 1990 And CDbl(YearTextBox.Text) <= 2100 Then
			Dim iL As Integer
			' With no file for the year, the table is generated: row 0 gets sLand, column 0 gets
			' each day's date string, column 1 gets the TitleText read right after Feiertag runs
			' for that date, and column 2 stays empty.
			If System.IO.File.Exists(sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda") = False Then
				sLand = cbLand.Text
				If System.DateTime.IsLeapYear(CInt(YearTextBox.Text)) Then
					iL = 366
				Else
					iL = 365
				End If
				lblsDatei.Text = sDateiF
				' Rows 0 to 366 are cleared whatever the year, so arrFeier needs at least 367
				' rows; in a common year row 366 stays empty.
				For RowIndex = 0 To 366
					arrFeier(RowIndex, 0) = ""
					arrFeier(RowIndex, 1) = ""
					arrFeier(RowIndex, 2) = ""
				Next RowIndex
				AlleFelderLoeschen()
				arrFeier(0, 0) = sLand
				For RowIndex = 1 To iL
					' DateSerial carries days past a month's end into the following months, so
					' day 32 of January becomes 1 February and row n is the nth day of the year.
					arrFeier(RowIndex, 0) = CStr(DateSerial(CInt(YearTextBox.Text), 1, 1 + RowIndex - 1))
					Feiertag(CDate(arrFeier(RowIndex, 0)))
					arrFeier(RowIndex, 1) = TitleText
				Next RowIndex
				FeiertageEintragenBei_frmFeiertage(1, CInt(YearTextBox.Text))
				cbLand.Text = arrFeier(0, 0)
				bolChangedF = True
			End If
			Dim iAnfangPos As Integer
			Dim iEndPos As Integer
			' A file is read as a header line, whose text before the first | becomes row 0,
			' followed by exactly iL lines of three |-separated fields; any later lines are not
			' read.
			If System.IO.File.Exists(sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda") Then
				If System.DateTime.IsLeapYear(CInt(YearTextBox.Text)) Then
					iL = 366
				Else
					iL = 365
				End If
				For RowIndex = 0 To 366
					arrFeier(RowIndex, 0) = ""
					arrFeier(RowIndex, 1) = ""
					arrFeier(RowIndex, 2) = ""
				Next RowIndex
				mySR = New System.IO.StreamReader(sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda")
				RowIndex = 0
				LineText = mySR.ReadLine()
				iAnfangPos = InStr(1, LineText, "|")
				iEndPos = InStr(iAnfangPos + 1, LineText, "|")
				arrFeier(0, 0) = Mid(LineText, 1, iAnfangPos - 1)
				Do Until RowIndex = iL
					RowIndex = RowIndex + 1
					LineText = mySR.ReadLine()
					iAnfangPos = InStr(1, LineText, "|")
					iEndPos = InStr(iAnfangPos + 1, LineText, "|")
					' For the line a|bc|d, iAnfangPos is 2 and iEndPos is 5, which gives Mid(1, 1)
					' = a, Mid(3, 2) = bc and Mid(6, 1) = d; a third field that contains | stays
					' whole.
					arrFeier(RowIndex, 0) = Mid(LineText, 1, iAnfangPos - 1)
					arrFeier(RowIndex, 1) = Mid(LineText, iAnfangPos + 1, (iEndPos - iAnfangPos - 1))
					arrFeier(RowIndex, 2) = Mid(LineText, iEndPos + 1, Len(LineText) - iEndPos)
				Loop 
				mySR.Close()
			End If
			lblsDatei.Text = sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda"
		Else
			Exit Sub
		End If
		
		FeiertageEintragenBei_frmFeiertage(1, CInt(YearTextBox.Text))
		lblMonat.Text = "Januar"
' A normal run also falls through to L0, where mySR is already closed; closing a StreamReader a
' second time does nothing.
L0: 
		If mySR IsNot Nothing Then mySR.Close()
	End Sub
	
	Private Sub YearTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearTextBox.TextChanged
		Dim mySR As System.IO.StreamReader = Nothing
		On Error GoTo L0
		' The text is compared as a number with iJahr. An empty box fails that conversion and
		' jumps to L0, and partial input such as "20" fails the range check, so only a complete
		' year from 1990 to 2100 loads anything. iJahr holds the year that is in the table.
		If YearTextBox.Text = iJahr Then Exit Sub
		If CDbl(YearTextBox.Text) >= 1990 And CDbl(YearTextBox.Text) <= 2100 Then
			Dim iL As Integer
			' The load steps are the same as in cbLand_TextChanged; only the guard against iJahr
			' and the update of iJahr differ.
			If System.IO.File.Exists(sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda") = False Then
				sLand = cbLand.Text
				If System.DateTime.IsLeapYear(CInt(YearTextBox.Text)) Then
					iL = 366
				Else
					iL = 365
				End If
				lblsDatei.Text = sDateiF
				For RowIndex = 0 To 366
					arrFeier(RowIndex, 0) = ""
					arrFeier(RowIndex, 1) = ""
					arrFeier(RowIndex, 2) = ""
				Next RowIndex
				AlleFelderLoeschen()
				arrFeier(0, 0) = sLand
				For RowIndex = 1 To iL
					arrFeier(RowIndex, 0) = CStr(DateSerial(CInt(YearTextBox.Text), 1, 1 + RowIndex - 1))
					Feiertag(CDate(arrFeier(RowIndex, 0)))
					arrFeier(RowIndex, 1) = TitleText
				Next RowIndex
				FeiertageEintragenBei_frmFeiertage(1, CInt(YearTextBox.Text))
				cbLand.Text = arrFeier(0, 0)
				bolChangedF = True
			End If
			Dim iAnfangPos As Integer
			Dim iEndPos As Integer
			If System.IO.File.Exists(sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda") Then
				If System.DateTime.IsLeapYear(CInt(YearTextBox.Text)) Then
					iL = 366
				Else
					iL = 365
				End If
				For RowIndex = 0 To 366
					arrFeier(RowIndex, 0) = ""
					arrFeier(RowIndex, 1) = ""
					arrFeier(RowIndex, 2) = ""
				Next RowIndex
				mySR = New System.IO.StreamReader(sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda")
				RowIndex = 0
				LineText = mySR.ReadLine()
				iAnfangPos = InStr(1, LineText, "|")
				iEndPos = InStr(iAnfangPos + 1, LineText, "|")
				arrFeier(0, 0) = Mid(LineText, 1, iAnfangPos - 1)
				Do Until RowIndex = iL
					RowIndex = RowIndex + 1
					LineText = mySR.ReadLine()
					iAnfangPos = InStr(1, LineText, "|")
					iEndPos = InStr(iAnfangPos + 1, LineText, "|")
					arrFeier(RowIndex, 0) = Mid(LineText, 1, iAnfangPos - 1)
					arrFeier(RowIndex, 1) = Mid(LineText, iAnfangPos + 1, (iEndPos - iAnfangPos - 1))
					arrFeier(RowIndex, 2) = Mid(LineText, iEndPos + 1, Len(LineText) - iEndPos)
				Loop 
				mySR.Close()
			End If
			' iJahr is set only after the table holds the new year; a failure jumps past this line
			' and leaves the old year in iJahr.
			iJahr = CInt(YearTextBox.Text)
			lblsDatei.Text = sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda"
		Else
			Exit Sub
		End If
		
		FeiertageEintragenBei_frmFeiertage(1, CInt(YearTextBox.Text))
		lblMonat.Text = "Januar"
L0: 
		If mySR IsNot Nothing Then mySR.Close()
	End Sub
	
	Private Sub YearTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YearTextBox.KeyPress
		'Lässt nur Zahlen für eine Jahresangabe in das anzgezeigte Textfeld zu.
		If Asc(e.KeyChar) = 8 Then
			Exit Sub
		ElseIf Len(YearTextBox.Text) = 4 Then 
			e.KeyChar = ChrW(0)
		ElseIf Not (e.KeyChar = "0" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or e.KeyChar = "4" Or e.KeyChar = "5" Or e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9") Then 
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' bolChangedF is set on every key, refused ones included. Space clears the field; Enter or a
	''' lowercase j writes J; any other key is refused when the field already holds a character or
	''' lblD1 is empty, and is otherwise inserted as typed.
	''' </summary>
	Private Sub lblA1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA1.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		' Clearing before the length check lets that check see an empty field, and with KeyChar
		' now ChrW(0) the Enter/j test cannot fire.
		If e.KeyChar = " " Then
			lblA1.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA1.Text) = 1 Or lblD1.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		' 13 is the Enter character; both Enter and j store an upper-case J.
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA1.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Same rules as the row 1 handler, checked against lblD2.
	''' </summary>
	Private Sub lblA2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA2.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA2.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA2.Text) = 1 Or lblD2.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA2.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Row 3 copy; this field's text reaches column 2 of arrFeier through
	''' FeiertageEintragenInArray.
	''' </summary>
	Private Sub lblA3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA3.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA3.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA3.Text) = 1 Or lblD3.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA3.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Row 4 copy: a typed character is kept only while lblD4 has text and lblA4 is empty.
	''' </summary>
	Private Sub lblA4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA4.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA4.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA4.Text) = 1 Or lblD4.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA4.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Row 5 copy; because bolChangedF is set before any check, Backspace alone also marks a
	''' change.
	''' </summary>
	Private Sub lblA5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA5.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA5.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA5.Text) = 1 Or lblD5.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA5.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Row 6 copy, tied to lblD6.
	''' </summary>
	Private Sub lblA6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA6.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA6.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA6.Text) = 1 Or lblD6.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA6.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Row 7 copy, tied to lblD7.
	''' </summary>
	Private Sub lblA7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA7.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA7.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA7.Text) = 1 Or lblD7.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA7.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
	
	''' <summary>
	''' Row 8 copy, tied to lblD8; within a month this field maps to table row X + 7.
	''' </summary>
	Private Sub lblA8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblA8.KeyPress
		bolChangedF = True
		If Asc(e.KeyChar) = 8 Then Exit Sub
		If e.KeyChar = " " Then
			lblA8.Text = ""
			e.KeyChar = ChrW(0)
		End If
		If Len(lblA8.Text) = 1 Or lblD8.Text = "" Then
			e.KeyChar = ChrW(0)
			Exit Sub
		End If
		If (Asc(e.KeyChar) = 13) Or (e.KeyChar = "j") Then
			lblA8.Text = "J"
			e.KeyChar = ChrW(0)
		End If
	End Sub
End Class
