' Fills a six-row, seven-column grid of 42 day labels for the month held in iJahr1 and iMonat1,
' putting day 1 in the column picked by the argument, then writes one week number per row into six
' labels. Cells before day 1 show the closing days of the previous month and cells after the
' month's end show the opening days of the next month, both read from DateSerial calls whose
' out-of-range day arguments roll over into the neighbouring month. colG is given to those outside
' days, colS to in-month days in the last two columns, and colN to in-month days 29 to 31
' elsewhere. The week labels read DayCell6.Text after the grid is written, so the fill has to run
' first and iJahr1 and iMonat1 must already hold the month to show.
Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Index sets where day 1 lands: it goes into cell Index Mod 7, with the cells numbered 0 to 41
  ''' by their name suffix, row = n \ 7 and column = n Mod 7. Only 0 to 7 have a branch; any other
  ''' value leaves the grid as it was, and the week labels are then worked out from whatever
  ''' DayCell6 already shows.
  ''' </summary>
  Private Sub Kalendertage_Fuellen1(ByVal Index As Integer)

    ' 0 and 7 both mean day 1 sits in cell 0, the first column. Case 7 handles that layout, so
    ' folding 0 into 7 keeps it to one branch.
    If Index = 0 Then Index = 7
    ' lblA1 shows the index after the 0-to-7 mapping, so it reads 7 and never 0.
    lblA1.Text = CStr(Index)
    ' Each branch follows the same plan with day 1 shifted one cell further right. Cells before
    ' day 1 use DateSerial with day 0, -1, -2 and so on. Days 1 to 28 are fixed text because every
    ' month has at least 28 days. Days 29 to 31 are tested with .Month, and later days always roll
    ' into the next month.
    Select Case Index
      ' Day 1 in cell 1 leaves one leading cell, which shows the last day of the previous month.
      Case 1
        ' DateSerial with day 0 rolls back to the last day of the previous month. If that month
        ' has 30 days, .Day is 30 and cell 0 shows "30" in colG.
        CalendarDay0.Text = CStr(DateSerial(iJahr1, iMonat1, 0).Day) : CalendarDay0.ForeColor = colG
        ' Fixed day numbers only get a ForeColor where the cell is in column 5 or 6. The other
        ' cells keep whatever colour they already had.
        CalendarDay1.Text = "1"
        DayCell2.Text = "2"
        DayCell3.Text = "3"
        DayCell4.Text = "4"
        ' Cells whose number Mod 7 is 5 or 6 (5, 6, 12, 13, 19, 20, 26, 27, 33, 34, 40, 41) are
        ' the last two columns. In-month days there get colS.
        DayCell5.Text = "5" : DayCell5.ForeColor = colS
        DayCell6.Text = "6" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "7"
        CalendarDay8.Text = "8"
        DayCell9.Text = "9"
        DayCell10.Text = "10"
        DayCell11.Text = "11"
        DayCell12.Text = "12" : DayCell12.ForeColor = colS
        DayCell13.Text = "13" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "14"
        CalendarDay15.Text = "15"
        DayCell16.Text = "16"
        DayCell17.Text = "17"
        DayCell18.Text = "18"
        DayCell19.Text = "19" : DayCell19.ForeColor = colS
        DayCell20.Text = "20" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "21"
        CalendarDay22.Text = "22"
        DayCell23.Text = "23"
        DayCell24.Text = "24"
        DayCell25.Text = "25"
        DayCell26.Text = "26" : DayCell26.ForeColor = colS
        DayCell27.Text = "27" : DayCell27.ForeColor = colS
        CalendarDay28.Text = "28"

        ' Day 29 may not exist in the month. For a 28-day February, DateSerial(y, 2, 29) rolls to
        ' 1 March, so the cell shows "1", and because .Month no longer equals iMonat1 it gets
        ' colG. The same test guards days 30 and 31.
        CalendarDay29.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then CalendarDay29.ForeColor = colN Else CalendarDay29.ForeColor = colG
        DayCell30.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then DayCell30.ForeColor = colN Else DayCell30.ForeColor = colG
        DayCell31.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then DayCell31.ForeColor = colN Else DayCell31.ForeColor = colG
        ' Day 32 is past the end of any month, so no .Month test is needed. In a 31-day month it
        ' rolls to day 1 of the next month, in a 30-day month to day 2, and the result is always
        ' coloured colG.
        DayCell32.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : DayCell32.ForeColor = colG
        DayCell33.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : DayCell33.ForeColor = colG
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : DayCell34.ForeColor = colG
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 37).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 38).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 39).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 40).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 41).Day) : DayCell41.ForeColor = colG
      ' Day 1 in cell 2, with two leading days from the previous month.
      Case 2
        ' Day -1 is the day before day 0, that is the second-to-last day of the previous month.
        ' After a 31-day month this cell shows "30".
        CalendarDay0.Text = CStr(DateSerial(iJahr1, iMonat1, -1).Day) : CalendarDay0.ForeColor = colG
        CalendarDay1.Text = CStr(DateSerial(iJahr1, iMonat1, 0).Day) : CalendarDay1.ForeColor = colG
        DayCell2.Text = "1"
        DayCell3.Text = "2"
        DayCell4.Text = "3"
        DayCell5.Text = "4" : DayCell5.ForeColor = colS
        DayCell6.Text = "5" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "6"
        CalendarDay8.Text = "7"
        DayCell9.Text = "8"
        DayCell10.Text = "9"
        DayCell11.Text = "10"
        DayCell12.Text = "11" : DayCell12.ForeColor = colS
        DayCell13.Text = "12" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "13"
        CalendarDay15.Text = "14"
        DayCell16.Text = "15"
        DayCell17.Text = "16"
        DayCell18.Text = "17"
        DayCell19.Text = "18" : DayCell19.ForeColor = colS
        DayCell20.Text = "19" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "20"
        CalendarDay22.Text = "21"
        DayCell23.Text = "22"
        DayCell24.Text = "23"
        DayCell25.Text = "24"
        DayCell26.Text = "25" : DayCell26.ForeColor = colS
        DayCell27.Text = "26" : DayCell27.ForeColor = colS
        CalendarDay28.Text = "27"
        CalendarDay29.Text = "28"

        ' Day 29 now falls in cell 30 because the whole run has moved one cell right. The .Month
        ' test still decides between colN and colG.
        DayCell30.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then DayCell30.ForeColor = colN Else DayCell30.ForeColor = colG
        DayCell31.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then DayCell31.ForeColor = colN Else DayCell31.ForeColor = colG
        DayCell32.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then DayCell32.ForeColor = colN Else DayCell32.ForeColor = colG
        DayCell33.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : DayCell33.ForeColor = colG
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : DayCell34.ForeColor = colG
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 37).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 38).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 39).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 40).Day) : DayCell41.ForeColor = colG
      ' Day 1 in cell 3, with three leading days. Days 29 to 31 fall into cells 31 to 33.
      Case 3
        CalendarDay0.Text = CStr(DateSerial(iJahr1, iMonat1, -2).Day) : CalendarDay0.ForeColor = colG
        CalendarDay1.Text = CStr(DateSerial(iJahr1, iMonat1, -1).Day) : CalendarDay1.ForeColor = colG
        DayCell2.Text = CStr(DateSerial(iJahr1, iMonat1, 0).Day) : DayCell2.ForeColor = colG
        DayCell3.Text = "1"
        DayCell4.Text = "2"
        DayCell5.Text = "3" : DayCell5.ForeColor = colS
        DayCell6.Text = "4" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "5"
        CalendarDay8.Text = "6"
        DayCell9.Text = "7"
        DayCell10.Text = "8"
        DayCell11.Text = "9"
        DayCell12.Text = "10" : DayCell12.ForeColor = colS
        DayCell13.Text = "11" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "12"
        CalendarDay15.Text = "13"
        DayCell16.Text = "14"
        DayCell17.Text = "15"
        DayCell18.Text = "16"
        DayCell19.Text = "17" : DayCell19.ForeColor = colS
        DayCell20.Text = "18" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "19"
        CalendarDay22.Text = "20"
        DayCell23.Text = "21"
        DayCell24.Text = "22"
        DayCell25.Text = "23"
        DayCell26.Text = "24" : DayCell26.ForeColor = colS
        DayCell27.Text = "25" : DayCell27.ForeColor = colS
        CalendarDay28.Text = "26"
        CalendarDay29.Text = "27"
        DayCell30.Text = "28"
        DayCell31.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then DayCell31.ForeColor = colN Else DayCell31.ForeColor = colG
        DayCell32.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then DayCell32.ForeColor = colN Else DayCell32.ForeColor = colG
        ' Cell 33 is in column 5, so day 31 gets colS rather than colN when it belongs to the
        ' month. This is the same column rule used for the fixed days.
        DayCell33.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then DayCell33.ForeColor = colS Else DayCell33.ForeColor = colG
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : DayCell34.ForeColor = colG
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 37).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 38).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 39).Day) : DayCell41.ForeColor = colG
      ' Day 1 in cell 4. Days 30 and 31 land in cells 33 and 34 of the last two columns, so their
      ' in-month colour is colS.
      Case 4
        CalendarDay0.Text = CStr(DateSerial(iJahr1, iMonat1, -3).Day) : CalendarDay0.ForeColor = colG
        CalendarDay1.Text = CStr(DateSerial(iJahr1, iMonat1, -2).Day) : CalendarDay1.ForeColor = colG
        DayCell2.Text = CStr(DateSerial(iJahr1, iMonat1, -1).Day) : DayCell2.ForeColor = colG
        DayCell3.Text = CStr(DateSerial(iJahr1, iMonat1, 0).Day) : DayCell3.ForeColor = colG
        DayCell4.Text = "1"
        DayCell5.Text = "2" : DayCell5.ForeColor = colS
        DayCell6.Text = "3" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "4"
        CalendarDay8.Text = "5"
        DayCell9.Text = "6"
        DayCell10.Text = "7"
        DayCell11.Text = "8"
        DayCell12.Text = "9" : DayCell12.ForeColor = colS
        DayCell13.Text = "10" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "11"
        CalendarDay15.Text = "12"
        DayCell16.Text = "13"
        DayCell17.Text = "14"
        DayCell18.Text = "15"
        DayCell19.Text = "16" : DayCell19.ForeColor = colS
        DayCell20.Text = "17" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "18"
        CalendarDay22.Text = "19"
        DayCell23.Text = "20"
        DayCell24.Text = "21"
        DayCell25.Text = "22"
        DayCell26.Text = "23" : DayCell26.ForeColor = colS
        DayCell27.Text = "24" : DayCell27.ForeColor = colS
        CalendarDay28.Text = "25"
        CalendarDay29.Text = "26"
        DayCell30.Text = "27"
        DayCell31.Text = "28"
        DayCell32.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then DayCell32.ForeColor = colN Else DayCell32.ForeColor = colG
        ' Cell 33 is column 5: day 30 in the month becomes colS, otherwise colG.
        DayCell33.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then DayCell33.ForeColor = colS Else DayCell33.ForeColor = colG
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then DayCell34.ForeColor = colS Else DayCell34.ForeColor = colG
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 37).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 38).Day) : DayCell41.ForeColor = colG
      ' Day 1 in cell 5, which is column 5, so day 1 itself gets colS. Day 31 reaches cell 35, the
      ' start of the sixth row, and uses colN.
      Case 5
        CalendarDay0.Text = CStr(DateSerial(iJahr1, iMonat1, -4).Day) : CalendarDay0.ForeColor = colG
        CalendarDay1.Text = CStr(DateSerial(iJahr1, iMonat1, -3).Day) : CalendarDay1.ForeColor = colG
        DayCell2.Text = CStr(DateSerial(iJahr1, iMonat1, -2).Day) : DayCell2.ForeColor = colG
        DayCell3.Text = CStr(DateSerial(iJahr1, iMonat1, -1).Day) : DayCell3.ForeColor = colG
        DayCell4.Text = CStr(DateSerial(iJahr1, iMonat1, 0).Day) : DayCell4.ForeColor = colG
        DayCell5.Text = "1" : DayCell5.ForeColor = colS
        DayCell6.Text = "2" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "3"
        CalendarDay8.Text = "4"
        DayCell9.Text = "5"
        DayCell10.Text = "6"
        DayCell11.Text = "7"
        DayCell12.Text = "8" : DayCell12.ForeColor = colS
        DayCell13.Text = "9" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "10"
        CalendarDay15.Text = "11"
        DayCell16.Text = "12"
        DayCell17.Text = "13"
        DayCell18.Text = "14"
        DayCell19.Text = "15" : DayCell19.ForeColor = colS
        DayCell20.Text = "16" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "17"
        CalendarDay22.Text = "18"
        DayCell23.Text = "19"
        DayCell24.Text = "20"
        DayCell25.Text = "21"
        DayCell26.Text = "22" : DayCell26.ForeColor = colS
        DayCell27.Text = "23" : DayCell27.ForeColor = colS
        CalendarDay28.Text = "24"
        CalendarDay29.Text = "25"
        DayCell30.Text = "26"
        DayCell31.Text = "27"
        DayCell32.Text = "28"
        DayCell33.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then DayCell33.ForeColor = colS Else DayCell33.ForeColor = colG
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then DayCell34.ForeColor = colS Else DayCell34.ForeColor = colG
        ' Cell 35 is column 0, so an existing day 31 gets colN. In a 30-day month it shows "1" in
        ' colG.
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then CalendarDay35.ForeColor = colN Else CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 37).Day) : DayCell41.ForeColor = colG
      ' Day 1 in cell 6, with six leading days from the previous month (DateSerial days -5 to 0).
      Case 6
        CalendarDay0.Text = CStr(DateSerial(iJahr1, iMonat1, -5).Day) : CalendarDay0.ForeColor = colG
        CalendarDay1.Text = CStr(DateSerial(iJahr1, iMonat1, -4).Day) : CalendarDay1.ForeColor = colG
        DayCell2.Text = CStr(DateSerial(iJahr1, iMonat1, -3).Day) : DayCell2.ForeColor = colG
        DayCell3.Text = CStr(DateSerial(iJahr1, iMonat1, -2).Day) : DayCell3.ForeColor = colG
        DayCell4.Text = CStr(DateSerial(iJahr1, iMonat1, -1).Day) : DayCell4.ForeColor = colG
        DayCell5.Text = CStr(DateSerial(iJahr1, iMonat1, 0).Day) : DayCell5.ForeColor = colG
        DayCell6.Text = "1" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "2"
        CalendarDay8.Text = "3"
        DayCell9.Text = "4"
        DayCell10.Text = "5"
        DayCell11.Text = "6"
        DayCell12.Text = "7" : DayCell12.ForeColor = colS
        DayCell13.Text = "8" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "9"
        CalendarDay15.Text = "10"
        DayCell16.Text = "11"
        DayCell17.Text = "12"
        DayCell18.Text = "13"
        DayCell19.Text = "14" : DayCell19.ForeColor = colS
        DayCell20.Text = "15" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "16"
        CalendarDay22.Text = "17"
        DayCell23.Text = "18"
        DayCell24.Text = "19"
        DayCell25.Text = "20"
        DayCell26.Text = "21" : DayCell26.ForeColor = colS
        DayCell27.Text = "22" : DayCell27.ForeColor = colS
        CalendarDay28.Text = "23"
        CalendarDay29.Text = "24"
        DayCell30.Text = "25"
        DayCell31.Text = "26"
        DayCell32.Text = "27"
        ' Day 28 falls in cell 33, column 5, so it gets colS even though day 28 always exists.
        DayCell33.Text = "28" : DayCell33.ForeColor = colS
        ' Cell 34 is column 6: day 29 gets colS if it is in the month, colG if it has rolled over.
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then DayCell34.ForeColor = colS Else DayCell34.ForeColor = colG
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then CalendarDay35.ForeColor = colN Else CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then DayCell36.ForeColor = colN Else DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : DayCell41.ForeColor = colG
      ' Index 7 (or 0 mapped to 7): day 1 in cell 0, so no previous-month days are shown and the
      ' six rows run from day 1 to day 42.
      Case 7
        ' Cells 0 to 27 hold days 1 to 28 directly, with colS only in columns 5 and 6.
        CalendarDay0.Text = "1"
        CalendarDay1.Text = "2"
        DayCell2.Text = "3"
        DayCell3.Text = "4"
        DayCell4.Text = "5"
        DayCell5.Text = "6" : DayCell5.ForeColor = colS
        DayCell6.Text = "7" : DayCell6.ForeColor = colS
        CalendarDay7.Text = "8"
        CalendarDay8.Text = "9"
        DayCell9.Text = "10"
        DayCell10.Text = "11"
        DayCell11.Text = "12"
        DayCell12.Text = "13" : DayCell12.ForeColor = colS
        DayCell13.Text = "14" : DayCell13.ForeColor = colS
        CalendarDay14.Text = "15"
        CalendarDay15.Text = "16"
        DayCell16.Text = "17"
        DayCell17.Text = "18"
        DayCell18.Text = "19"
        DayCell19.Text = "20" : DayCell19.ForeColor = colS
        DayCell20.Text = "21" : DayCell20.ForeColor = colS
        CalendarDay21.Text = "22"
        CalendarDay22.Text = "23"
        DayCell23.Text = "24"
        DayCell24.Text = "25"
        DayCell25.Text = "26"
        DayCell26.Text = "27" : DayCell26.ForeColor = colS
        DayCell27.Text = "28" : DayCell27.ForeColor = colS
        ' Days 29 to 35 go into cells 28 to 34 and each is checked with .Month. In a 31-day month,
        ' days 32 to 35 roll to next-month days 1 to 4 and get colG.
        CalendarDay28.Text = CStr(DateSerial(iJahr1, iMonat1, 29).Day) : If DateSerial(iJahr1, iMonat1, 29).Month = iMonat1 Then CalendarDay28.ForeColor = colN Else CalendarDay28.ForeColor = colG
        CalendarDay29.Text = CStr(DateSerial(iJahr1, iMonat1, 30).Day) : If DateSerial(iJahr1, iMonat1, 30).Month = iMonat1 Then CalendarDay29.ForeColor = colN Else CalendarDay29.ForeColor = colG
        DayCell30.Text = CStr(DateSerial(iJahr1, iMonat1, 31).Day) : If DateSerial(iJahr1, iMonat1, 31).Month = iMonat1 Then DayCell30.ForeColor = colN Else DayCell30.ForeColor = colG
        ' Day 32 never belongs to the month, so this test always gives colG. It has the same form
        ' as the lines for days 29 to 31.
        DayCell31.Text = CStr(DateSerial(iJahr1, iMonat1, 32).Day) : If DateSerial(iJahr1, iMonat1, 32).Month = iMonat1 Then DayCell31.ForeColor = colN Else DayCell31.ForeColor = colG
        DayCell32.Text = CStr(DateSerial(iJahr1, iMonat1, 33).Day) : If DateSerial(iJahr1, iMonat1, 33).Month = iMonat1 Then DayCell32.ForeColor = colN Else DayCell32.ForeColor = colG
        DayCell33.Text = CStr(DateSerial(iJahr1, iMonat1, 34).Day) : If DateSerial(iJahr1, iMonat1, 34).Month = iMonat1 Then DayCell33.ForeColor = colS Else DayCell33.ForeColor = colG
        DayCell34.Text = CStr(DateSerial(iJahr1, iMonat1, 35).Day) : If DateSerial(iJahr1, iMonat1, 35).Month = iMonat1 Then DayCell34.ForeColor = colS Else DayCell34.ForeColor = colG
        ' Day 36 onwards is always in the next month and gets colG without a test. Day 42 fills
        ' cell 41, the last cell of the sixth row.
        CalendarDay35.Text = CStr(DateSerial(iJahr1, iMonat1, 36).Day) : CalendarDay35.ForeColor = colG
        DayCell36.Text = CStr(DateSerial(iJahr1, iMonat1, 37).Day) : DayCell36.ForeColor = colG
        DayCell37.Text = CStr(DateSerial(iJahr1, iMonat1, 38).Day) : DayCell37.ForeColor = colG
        DayCell38.Text = CStr(DateSerial(iJahr1, iMonat1, 39).Day) : DayCell38.ForeColor = colG
        DayCell39.Text = CStr(DateSerial(iJahr1, iMonat1, 40).Day) : DayCell39.ForeColor = colG
        DayCell40.Text = CStr(DateSerial(iJahr1, iMonat1, 41).Day) : DayCell40.ForeColor = colG
        DayCell41.Text = CStr(DateSerial(iJahr1, iMonat1, 42).Day) : DayCell41.ForeColor = colG
    End Select
    ' DayCell6 is the last cell of the first row, and in every branch it holds a day of the
    ' current month (1 to 7). That lets DateSerial build a real date for it. For Index 1 it holds
    ' "6", so this row's date is day 6. Characters 5 and 6 of DateToWeek's string result are
    ' turned into an integer, so a text such as "07" is shown as "7".
    WeekLabelOne.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr1, iMonat1, CInt(DayCell6.Text))), 5, 2)), "#0")
    ' Adding 7 moves to the same column one row down. DateSerial accepts the day even when it runs
    ' past the month's end and rolls it into the next month.
    WeekLabelTwo.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr1, iMonat1, CInt(DayCell6.Text) + 7)), 5, 2)), "#0")
    WeekLabelThree.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr1, iMonat1, CInt(DayCell6.Text) + 14)), 5, 2)), "#0")
    WeekLabelFour.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr1, iMonat1, CInt(DayCell6.Text) + 21)), 5, 2)), "#0")
    WeekLabelFive.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr1, iMonat1, CInt(DayCell6.Text) + 28)), 5, 2)), "#0")
    ' Adding 35 reaches the sixth row, which can lie entirely in the next month. For example, day
    ' 6 + 35 = 41 rolls over, and the week number is taken from that next-month date.
    WeekLabelSix.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr1, iMonat1, CInt(DayCell6.Text) + 35)), 5, 2)), "#0")
  End Sub
End Class
