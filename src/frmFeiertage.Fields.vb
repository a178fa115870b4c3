' Shows one month of a holiday table on a form with 31 rows, each row holding a date label (lblD),
' a holiday label (lblF) and a mark label (lblA). FeiertageEintragenBei_frmFeiertage copies 28 to
' 31 consecutive rows of the shared array arrFeier into these labels and writes the number of
' named days of the year into HolidayCountLabel. arrFeier rows run from 1 to 366 by day of year.
' AlleFelderLoeschen empties every row, and StrichEntfernen rewrites "|" in the holiday column.
' The fill only writes as many rows as the month has days, so the rows after the month's last day
' keep whatever text they held before unless they are cleared first.
Partial Public Class frmFeiertage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the holiday column (lblF1 to lblF31) is changed. Date and
    ''' mark boxes keep any "|".
    ''' </summary>
    Private Sub StrichEntfernen()              ' ersetzt "|" durch "/" in der Ausgabetabelle

        ' The handler label is empty, so any runtime error ends the sub quietly, and the labels
        ' after the failing one keep their "|".
        On Error GoTo FehlerBehandlung

        ' Replace changes every "|" in the text, not only the first one.
        lblF1.Text = Replace(lblF1.Text, "|", "/")
        lblF2.Text = Replace(lblF2.Text, "|", "/")
        lblF3.Text = Replace(lblF3.Text, "|", "/")
        lblF4.Text = Replace(lblF4.Text, "|", "/")
        lblF5.Text = Replace(lblF5.Text, "|", "/")
        lblF6.Text = Replace(lblF6.Text, "|", "/")
        lblF7.Text = Replace(lblF7.Text, "|", "/")
        lblF8.Text = Replace(lblF8.Text, "|", "/")
        lblF9.Text = Replace(lblF9.Text, "|", "/")
        lblF10.Text = Replace(lblF10.Text, "|", "/")
        lblF11.Text = Replace(lblF11.Text, "|", "/")
        lblF12.Text = Replace(lblF12.Text, "|", "/")
        lblF13.Text = Replace(lblF13.Text, "|", "/")
        lblF14.Text = Replace(lblF14.Text, "|", "/")
        lblF15.Text = Replace(lblF15.Text, "|", "/")
        lblF16.Text = Replace(lblF16.Text, "|", "/")
        lblF17.Text = Replace(lblF17.Text, "|", "/")
        lblF18.Text = Replace(lblF18.Text, "|", "/")
        lblF19.Text = Replace(lblF19.Text, "|", "/")
        lblF20.Text = Replace(lblF20.Text, "|", "/")
        lblF21.Text = Replace(lblF21.Text, "|", "/")
        lblF22.Text = Replace(lblF22.Text, "|", "/")
        lblF23.Text = Replace(lblF23.Text, "|", "/")
        lblF24.Text = Replace(lblF24.Text, "|", "/")
        lblF25.Text = Replace(lblF25.Text, "|", "/")
        lblF26.Text = Replace(lblF26.Text, "|", "/")
        lblF27.Text = Replace(lblF27.Text, "|", "/")
        lblF28.Text = Replace(lblF28.Text, "|", "/")
        lblF29.Text = Replace(lblF29.Text, "|", "/")
        lblF30.Text = Replace(lblF30.Text, "|", "/")
        lblF31.Text = Replace(lblF31.Text, "|", "/")

        Exit Sub
FehlerBehandlung:

    End Sub

    ''' <summary>
    ''' Empties all 93 labels of the three columns, rows 1 to 31. HolidayCountLabel is left
    ''' unchanged.
    ''' </summary>
    Public Sub AlleFelderLoeschen()         ' alle Liste leeren
        ' As in StrichEntfernen, an error jumps to the empty handler, so the labels after the
        ' failing one keep their text.
        On Error GoTo FehlerBehandlung

        lblA1.Text = ""
        lblA2.Text = ""
        lblA3.Text = ""
        lblA4.Text = ""
        lblA5.Text = ""
        lblA6.Text = ""
        lblA7.Text = ""
        lblA8.Text = ""
        lblA9.Text = ""
        lblA10.Text = ""
        lblA11.Text = ""
        lblA12.Text = ""
        lblA13.Text = ""
        lblA14.Text = ""
        lblA15.Text = ""
        lblA16.Text = ""
        lblA17.Text = ""
        lblA18.Text = ""
        lblA19.Text = ""
        lblA20.Text = ""
        lblA21.Text = ""
        lblA22.Text = ""
        lblA23.Text = ""
        lblA24.Text = ""
        lblA25.Text = ""
        lblA26.Text = ""
        lblA27.Text = ""
        lblA28.Text = ""
        lblA29.Text = ""
        lblA30.Text = ""
        lblA31.Text = ""

        lblF1.Text = ""
        lblF2.Text = ""
        lblF3.Text = ""
        lblF4.Text = ""
        lblF5.Text = ""
        lblF6.Text = ""
        lblF7.Text = ""
        lblF8.Text = ""
        lblF9.Text = ""
        lblF10.Text = ""
        lblF11.Text = ""
        lblF12.Text = ""
        lblF13.Text = ""
        lblF14.Text = ""
        lblF15.Text = ""
        lblF16.Text = ""
        lblF17.Text = ""
        lblF18.Text = ""
        lblF19.Text = ""
        lblF20.Text = ""
        lblF21.Text = ""
        lblF22.Text = ""
        lblF23.Text = ""
        lblF24.Text = ""
        lblF25.Text = ""
        lblF26.Text = ""
        lblF27.Text = ""
        lblF28.Text = ""
        lblF29.Text = ""
        lblF30.Text = ""
        lblF31.Text = ""

        lblD1.Text = ""
        lblD2.Text = ""
        lblD3.Text = ""
        lblD4.Text = ""
        lblD5.Text = ""
        lblD6.Text = ""
        lblD7.Text = ""
        lblD8.Text = ""
        lblD9.Text = ""
        lblD10.Text = ""
        lblD11.Text = ""
        lblD12.Text = ""
        lblD13.Text = ""
        lblD14.Text = ""
        lblD15.Text = ""
        lblD16.Text = ""
        lblD17.Text = ""
        lblD18.Text = ""
        lblD19.Text = ""
        lblD20.Text = ""
        lblD21.Text = ""
        lblD22.Text = ""
        lblD23.Text = ""
        lblD24.Text = ""
        lblD25.Text = ""
        lblD26.Text = ""
        lblD27.Text = ""
        lblD28.Text = ""
        lblD29.Text = ""
        lblD30.Text = ""
        lblD31.Text = ""

        Exit Sub
FehlerBehandlung:

    End Sub

    ''' <summary>
    ''' iMonatsNr selects the month (1 to 12) and iJ is the year, which the code uses to choose
    ''' leap-year offsets and the last day of February.
    ''' </summary>
    Private Sub FeiertageEintragenBei_frmFeiertage(ByVal iMonatsNr As Integer, ByVal iJ As Integer)
        ' Years outside 1990 to 2100 return before anything is written, so the count label and all
        ' rows keep their previous content.
        If iJ < 1990 Or iJ > 2100 Then Exit Sub
        ' "Anzahl Feiertage" counts the days of the whole year that carry a name.
        Dim iAnzahl As Integer
        ' All 366 rows are scanned whatever the year, so row 366 counts in any year whenever it
        ' holds a name.
        For iZeile As Integer = 1 To 366
            If arrFeier(iZeile, 1) <> "" Then iAnzahl = iAnzahl + 1
        Next iZeile
        HolidayCountLabel.Text = CStr(iAnzahl)

        Dim iArrayAnfang As Integer
        ' Each Case value below mixes the month with a Boolean. Because "=" binds tighter than
        ' And, "3 And IsLeapYear(iJ) = True" becomes 3 And -1 = 3 in a leap year, and 3 And 0 = 0
        ' otherwise. So in every year only the line that matches the leap state equals the month
        ' number. A month above 12 matches no Case, so iArrayAnfang stays 0.
        Select Case iMonatsNr
            ' Each start row is the number of days in the earlier months plus one. January starts
            ' at row 1, and February starts at 31 + 1 = 32.
            Case 1 : iArrayAnfang = 1
            Case 2 : iArrayAnfang = 32
            ' In a leap year March starts at 31 + 29 + 1 = 61. In other years it starts at 31 + 28
            ' + 1 = 60, and every later month shifts by one in the same way.
            Case 3 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 61
            Case 3 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 60
            Case 4 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 92
            Case 4 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 91
            Case 5 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 122
            Case 5 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 121
            Case 6 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 153
            Case 6 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 152

            Case 7 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 183
            Case 7 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 182
            Case 8 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 214
            Case 8 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 213
            Case 9 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 245
            Case 9 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 244
            Case 10 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 275
            Case 10 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 274
            Case 11 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 306
            Case 11 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 305
            Case 12 And DateTime.IsLeapYear(iJ) = True : iArrayAnfang = 336
            ' December works out to 31 + 29 + 31 + 30 + 31 + 30 + 31 + 31 + 30 + 31 + 30 + 1 = 336
            ' in a leap year and 335 otherwise.
            Case 12 And DateTime.IsLeapYear(iJ) = False : iArrayAnfang = 335
        End Select

        ' arrFeier column 0 always goes to the date box (lblD), column 1 to
        ' the holiday box (lblF) and column 2 to the mark box (lblA). Row n shows day n of the month.
        lblD1.Text = arrFeier(iArrayAnfang + 0, 0) : lblF1.Text = arrFeier(iArrayAnfang + 0, 1) : lblA1.Text = arrFeier(iArrayAnfang + 0, 2)
        lblD2.Text = arrFeier(iArrayAnfang + 1, 0) : lblF2.Text = arrFeier(iArrayAnfang + 1, 1) : lblA2.Text = arrFeier(iArrayAnfang + 1, 2)
        lblD3.Text = arrFeier(iArrayAnfang + 2, 0) : lblF3.Text = arrFeier(iArrayAnfang + 2, 1) : lblA3.Text = arrFeier(iArrayAnfang + 2, 2)
        lblD4.Text = arrFeier(iArrayAnfang + 3, 0) : lblF4.Text = arrFeier(iArrayAnfang + 3, 1) : lblA4.Text = arrFeier(iArrayAnfang + 3, 2)
        ' Row n reads array row iArrayAnfang + n - 1. For March 5 in a leap year, that is 61 + 4 =
        ' 65, which equals 31 + 29 + 5.
        lblD5.Text = arrFeier(iArrayAnfang + 4, 0) : lblF5.Text = arrFeier(iArrayAnfang + 4, 1) : lblA5.Text = arrFeier(iArrayAnfang + 4, 2)
        lblD6.Text = arrFeier(iArrayAnfang + 5, 0) : lblF6.Text = arrFeier(iArrayAnfang + 5, 1) : lblA6.Text = arrFeier(iArrayAnfang + 5, 2)
        lblD7.Text = arrFeier(iArrayAnfang + 6, 0) : lblF7.Text = arrFeier(iArrayAnfang + 6, 1) : lblA7.Text = arrFeier(iArrayAnfang + 6, 2)
        lblD8.Text = arrFeier(iArrayAnfang + 7, 0) : lblF8.Text = arrFeier(iArrayAnfang + 7, 1) : lblA8.Text = arrFeier(iArrayAnfang + 7, 2)
        lblD9.Text = arrFeier(iArrayAnfang + 8, 0) : lblF9.Text = arrFeier(iArrayAnfang + 8, 1) : lblA9.Text = arrFeier(iArrayAnfang + 8, 2)
        lblD10.Text = arrFeier(iArrayAnfang + 9, 0) : lblF10.Text = arrFeier(iArrayAnfang + 9, 1) : lblA10.Text = arrFeier(iArrayAnfang + 9, 2)
        lblD11.Text = arrFeier(iArrayAnfang + 10, 0) : lblF11.Text = arrFeier(iArrayAnfang + 10, 1) : lblA11.Text = arrFeier(iArrayAnfang + 10, 2)
        lblD12.Text = arrFeier(iArrayAnfang + 11, 0) : lblF12.Text = arrFeier(iArrayAnfang + 11, 1) : lblA12.Text = arrFeier(iArrayAnfang + 11, 2)
        lblD13.Text = arrFeier(iArrayAnfang + 12, 0) : lblF13.Text = arrFeier(iArrayAnfang + 12, 1) : lblA13.Text = arrFeier(iArrayAnfang + 12, 2)
        lblD14.Text = arrFeier(iArrayAnfang + 13, 0) : lblF14.Text = arrFeier(iArrayAnfang + 13, 1) : lblA14.Text = arrFeier(iArrayAnfang + 13, 2)
        lblD15.Text = arrFeier(iArrayAnfang + 14, 0) : lblF15.Text = arrFeier(iArrayAnfang + 14, 1) : lblA15.Text = arrFeier(iArrayAnfang + 14, 2)
        lblD16.Text = arrFeier(iArrayAnfang + 15, 0) : lblF16.Text = arrFeier(iArrayAnfang + 15, 1) : lblA16.Text = arrFeier(iArrayAnfang + 15, 2)
        lblD17.Text = arrFeier(iArrayAnfang + 16, 0) : lblF17.Text = arrFeier(iArrayAnfang + 16, 1) : lblA17.Text = arrFeier(iArrayAnfang + 16, 2)
        lblD18.Text = arrFeier(iArrayAnfang + 17, 0) : lblF18.Text = arrFeier(iArrayAnfang + 17, 1) : lblA18.Text = arrFeier(iArrayAnfang + 17, 2)
        lblD19.Text = arrFeier(iArrayAnfang + 18, 0) : lblF19.Text = arrFeier(iArrayAnfang + 18, 1) : lblA19.Text = arrFeier(iArrayAnfang + 18, 2)
        lblD20.Text = arrFeier(iArrayAnfang + 19, 0) : lblF20.Text = arrFeier(iArrayAnfang + 19, 1) : lblA20.Text = arrFeier(iArrayAnfang + 19, 2)
        lblD21.Text = arrFeier(iArrayAnfang + 20, 0) : lblF21.Text = arrFeier(iArrayAnfang + 20, 1) : lblA21.Text = arrFeier(iArrayAnfang + 20, 2)
        lblD22.Text = arrFeier(iArrayAnfang + 21, 0) : lblF22.Text = arrFeier(iArrayAnfang + 21, 1) : lblA22.Text = arrFeier(iArrayAnfang + 21, 2)
        lblD23.Text = arrFeier(iArrayAnfang + 22, 0) : lblF23.Text = arrFeier(iArrayAnfang + 22, 1) : lblA23.Text = arrFeier(iArrayAnfang + 22, 2)
        lblD24.Text = arrFeier(iArrayAnfang + 23, 0) : lblF24.Text = arrFeier(iArrayAnfang + 23, 1) : lblA24.Text = arrFeier(iArrayAnfang + 23, 2)
        lblD25.Text = arrFeier(iArrayAnfang + 24, 0) : lblF25.Text = arrFeier(iArrayAnfang + 24, 1) : lblA25.Text = arrFeier(iArrayAnfang + 24, 2)
        lblD26.Text = arrFeier(iArrayAnfang + 25, 0) : lblF26.Text = arrFeier(iArrayAnfang + 25, 1) : lblA26.Text = arrFeier(iArrayAnfang + 25, 2)
        lblD27.Text = arrFeier(iArrayAnfang + 26, 0) : lblF27.Text = arrFeier(iArrayAnfang + 26, 1) : lblA27.Text = arrFeier(iArrayAnfang + 26, 2)
        ' Rows 1 to 28 exist in every month, so they are always written. The rows after them
        ' depend on the month's length.
        lblD28.Text = arrFeier(iArrayAnfang + 27, 0) : lblF28.Text = arrFeier(iArrayAnfang + 27, 1) : lblA28.Text = arrFeier(iArrayAnfang + 27, 2)

        ' February in a common year stops after 28 rows, so lblD29 to lblD31 and the matching F
        ' and A labels are not touched. Reading on would show March 1 (row 32 + 28 = 60) as day
        ' 29.
        If iMonatsNr = 2 And DateTime.IsLeapYear(iJ) = False Then Exit Sub
        ' In a leap year, February's day 29 comes from row 32 + 28 = 60.
        lblD29.Text = arrFeier(iArrayAnfang + 28, 0) : lblF29.Text = arrFeier(iArrayAnfang + 28, 1) : lblA29.Text = arrFeier(iArrayAnfang + 28, 2)

        ' Leap-year February stops after 29 rows. A common February has already returned above, so
        ' only this case reaches the check.
        If iMonatsNr = 2 And DateTime.IsLeapYear(iJ) = True Then Exit Sub
        ' For 30- and 31-day months, day 30 is read from iArrayAnfang + 29. For April in a common
        ' year, that is 91 + 29 = 120.
        lblD30.Text = arrFeier(iArrayAnfang + 29, 0) : lblF30.Text = arrFeier(iArrayAnfang + 29, 1) : lblA30.Text = arrFeier(iArrayAnfang + 29, 2)

        ' Months with 30 days leave row 31 untouched, and it keeps any earlier text. No arrFeier
        ' row past that month's last day is read.
        If iMonatsNr = 4 Or iMonatsNr = 6 Or iMonatsNr = 9 Or iMonatsNr = 11 Then Exit Sub
        ' Only months with 31 days reach this line. For December in a leap year, day 31 comes from
        ' row 336 + 30 = 366, the last row the count loop scans.
        lblD31.Text = arrFeier(iArrayAnfang + 30, 0) : lblF31.Text = arrFeier(iArrayAnfang + 30, 1) : lblA31.Text = arrFeier(iArrayAnfang + 30, 2)

    End Sub

End Class
