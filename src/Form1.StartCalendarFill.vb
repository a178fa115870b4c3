' Fills a 42-cell month grid, six rows of seven, for the month in iJahr and iMonat, then writes a
' week number beside each of the six rows. The caller passes firstWeekday, which picks the grid
' position of day 1, and the Select Case holds one hand-written branch per position instead of a
' loop. Each branch puts the previous month's closing days in front of day 1, the fixed days 1 to
' 28 after it, and day numbers from 29 upward at the tail, letting DateSerial roll any that pass
' the month's end into the next month. iJahr and iMonat must be set before the call because every
' DateSerial here reads them, and the week-number step at the end reads back a cell text that the
' branch wrote.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the Text, and for some cells the ForeColor, of the 42 day cells. Positions are
    ''' counted 0 to 41 in the order the cells are assigned in each branch, so position p sits in
    ''' row p \ 7 and column p Mod 7. Day 1 lands at position firstWeekday Mod 7: the values 1 to 6
    ''' put it at that column of the first row, and 7 puts it at position 0.
    ''' </summary>
    Private Sub Kalendertage_Fuellen(ByVal firstWeekday As Integer)
        ' 0 and 7 both mean day 1 at position 0, so mapping 0 to 7 lets one branch serve both. Any
        ' other value outside 1 to 7 matches no Case: the grid keeps its previous text, and only
        ' the week numbers at the end are recomputed from whatever the position-6 cell already
        ' holds.
        If firstWeekday = 0 Then firstWeekday = 7
        ' Shows the value after the adjustment above, so an input of 0 appears as 7.
        lblA.Text = CStr(firstWeekday)
        ' Each Case hard-codes the layout for one start position, including which cells get colS,
        ' colN or colG. A change to the grid's layout or coloring has to be made in all seven
        ' branches the same way, because no color is computed from the column at run time.
        Select Case firstWeekday
            ' Day 1 at position 1, with one leading cell taken from the previous month.
            Case 1
                ' DateSerial with day 0 yields the last day of the month before iMonat, crossing
                ' into the previous year when iMonat is 1. After a 31-day month this cell shows
                ' 31, after a 30-day month 30.
                DayCell0.Text = DateSerial(iJahr, iMonat, 0).Day.ToString
                DayCell0.ForeColor = colG

                ' Days 1 to 28 exist in every month, so they are written as literal text with no
                ' check. Their ForeColor is assigned only where colS is set.
                DayCell1.Text = "1"
                DayCell210.Text = "2"
                DayCell310.Text = "3"
                DayCell42.Text = "4"
                DayCell52.Text = "5"
                ' colS is assigned to cells in columns 5 and 6 of each row: here positions 5, 6,
                ' 12, 13, 19, 20, 26 and 27. Every branch follows the same column rule, shifted to
                ' wherever its days fall.
                DayCell52.ForeColor = colS
                DayCell62.Text = "6"
                DayCell62.ForeColor = colS
                DayCell7.Text = "7"
                DayCell8.Text = "8"
                DayCell92.Text = "9"
                DayCell102.Text = "10"
                DayCell112.Text = "11"
                DayCell122.Text = "12"
                DayCell122.ForeColor = colS
                DayCell132.Text = "13"
                DayCell132.ForeColor = colS
                DayCell14.Text = "14"
                DayCell15.Text = "15"
                DayCell162.Text = "16"
                DayCell172.Text = "17"
                DayCell182.Text = "18"
                DayCell192.Text = "19"
                DayCell192.ForeColor = colS
                DayCell202.Text = "20"
                DayCell202.ForeColor = colS
                DayCell21.Text = "21"
                DayCell22.Text = "22"
                DayCell232.Text = "23"
                DayCell242.Text = "24"
                DayCell252.Text = "25"
                DayCell262.Text = "26"
                DayCell262.ForeColor = colS
                DayCell272.Text = "27"
                DayCell272.ForeColor = colS
                DayCell28.Text = "28"
                ' From day 29 on, the day may not exist in iMonat. DateSerial then rolls it over,
                ' so in a 28-day month day 29 shows as 1, day 30 as 2 and day 31 as 3 of the
                ' following month.
                DayCell29.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                ' The Month check separates an in-month day, which takes colN, from a rolled-over
                ' one, which takes colG. Either way the text comes from the DateSerial result on
                ' the line above.
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell29.ForeColor = colN
                Else
                    DayCell29.ForeColor = colG
                End If
                DayCell302.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell302.ForeColor = colN
                Else
                    DayCell302.ForeColor = colG
                End If
                DayCell312.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell312.ForeColor = colN
                Else
                    DayCell312.ForeColor = colG
                End If
                ' No month has a day 32, so every position holding day 32 or later belongs to the
                ' next month and gets colG without a check. In a 30-day month day 32 shows as 2,
                ' in a 31-day month as 1.
                DayCell322.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell322.ForeColor = colG
                DayCell332.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell332.ForeColor = colG
                DayCell342.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell342.ForeColor = colG
                DayCell35.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell35.ForeColor = colG
                DayCell362.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell362.ForeColor = colG
                DayCell372.Text = DateSerial(iJahr, iMonat, 37).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 38).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 39).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 40).Day.ToString
                DayCell402.ForeColor = colG
                DayCell412.Text = DateSerial(iJahr, iMonat, 41).Day.ToString
                DayCell412.ForeColor = colG
            ' Day 1 at position 2, with two leading cells taken from the previous month.
            Case 2
                ' Day -1 is two days before day 1. After a 31-day month, positions 0 and 1 read 30
                ' and 31.
                DayCell0.Text = DateSerial(iJahr, iMonat, -1).Day.ToString
                DayCell0.ForeColor = colG

                DayCell1.Text = DateSerial(iJahr, iMonat, 0).Day.ToString
                DayCell1.ForeColor = colG
                DayCell210.Text = "1"
                DayCell310.Text = "2"
                DayCell42.Text = "3"
                DayCell52.Text = "4"
                DayCell52.ForeColor = colS
                DayCell62.Text = "5"
                DayCell62.ForeColor = colS
                DayCell7.Text = "6"
                DayCell8.Text = "7"
                DayCell92.Text = "8"
                DayCell102.Text = "9"
                DayCell112.Text = "10"
                DayCell122.Text = "11"
                DayCell122.ForeColor = colS
                DayCell132.Text = "12"
                DayCell132.ForeColor = colS
                DayCell14.Text = "13"
                DayCell15.Text = "14"
                DayCell162.Text = "15"
                DayCell172.Text = "16"
                DayCell182.Text = "17"
                DayCell192.Text = "18"
                DayCell192.ForeColor = colS
                DayCell202.Text = "19"
                DayCell202.ForeColor = colS
                DayCell21.Text = "20"
                DayCell22.Text = "21"
                DayCell232.Text = "22"
                DayCell242.Text = "23"
                DayCell252.Text = "24"
                DayCell262.Text = "25"
                DayCell262.ForeColor = colS
                DayCell272.Text = "26"
                DayCell272.ForeColor = colS
                DayCell28.Text = "27"
                DayCell29.Text = "28"
                ' Days 29 to 31 fall on positions 30 to 32, which are columns 2 to 4, so they take
                ' colN when they stay in the month.
                DayCell302.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell302.ForeColor = colN
                Else
                    DayCell302.ForeColor = colG
                End If
                DayCell312.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell312.ForeColor = colN
                Else
                    DayCell312.ForeColor = colG
                End If
                DayCell322.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell322.ForeColor = colN
                Else
                    DayCell322.ForeColor = colG
                End If
                ' In this branch day 32 sits at position 33, and the grid ends with day 40 at
                ' position 41.
                DayCell332.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell332.ForeColor = colG
                DayCell342.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell342.ForeColor = colG
                DayCell35.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell35.ForeColor = colG
                DayCell362.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell362.ForeColor = colG
                DayCell372.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 37).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 38).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 39).Day.ToString
                DayCell402.ForeColor = colG
                DayCell412.Text = DateSerial(iJahr, iMonat, 40).Day.ToString
                DayCell412.ForeColor = colG

            ' Day 1 at position 3. Positions 0 to 2 hold days -2, -1 and 0, which are the last
            ' three days of the previous month, all colG.
            Case 3
                DayCell0.Text = DateSerial(iJahr, iMonat, -2).Day.ToString
                DayCell0.ForeColor = colG
                DayCell1.Text = DateSerial(iJahr, iMonat, -1).Day.ToString
                DayCell1.ForeColor = colG
                DayCell210.Text = DateSerial(iJahr, iMonat, 0).Day.ToString
                DayCell210.ForeColor = colG
                DayCell310.Text = "1"
                DayCell42.Text = "2"
                DayCell52.Text = "3"
                DayCell52.ForeColor = colS
                DayCell62.Text = "4"
                DayCell62.ForeColor = colS
                DayCell7.Text = "5"
                DayCell8.Text = "6"
                DayCell92.Text = "7"
                DayCell102.Text = "8"
                DayCell112.Text = "9"
                DayCell122.Text = "10"
                DayCell122.ForeColor = colS
                DayCell132.Text = "11"
                DayCell132.ForeColor = colS
                DayCell14.Text = "12"
                DayCell15.Text = "13"
                DayCell162.Text = "14"
                DayCell172.Text = "15"
                DayCell182.Text = "16"
                DayCell192.Text = "17"
                DayCell192.ForeColor = colS
                DayCell202.Text = "18"
                DayCell202.ForeColor = colS
                DayCell21.Text = "19"
                DayCell22.Text = "20"
                DayCell232.Text = "21"
                DayCell242.Text = "22"
                DayCell252.Text = "23"
                DayCell262.Text = "24"
                DayCell262.ForeColor = colS
                DayCell272.Text = "25"
                DayCell272.ForeColor = colS
                DayCell28.Text = "26"
                DayCell29.Text = "27"
                DayCell302.Text = "28"
                DayCell312.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell312.ForeColor = colN
                Else
                    DayCell312.ForeColor = colG
                End If
                DayCell322.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell322.ForeColor = colN
                Else
                    DayCell322.ForeColor = colG
                End If
                ' Day 31 lands on position 33, which is column 5. An in-month day 31 therefore
                ' takes colS instead of colN, following the column rule.
                DayCell332.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell332.ForeColor = colS
                Else
                    DayCell332.ForeColor = colG
                End If
                DayCell342.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell342.ForeColor = colG
                DayCell35.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell35.ForeColor = colG
                DayCell362.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell362.ForeColor = colG
                DayCell372.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 37).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 38).Day.ToString
                DayCell402.ForeColor = colG
                DayCell412.Text = DateSerial(iJahr, iMonat, 39).Day.ToString
                DayCell412.ForeColor = colG

            ' Day 1 at position 4. The four leading cells hold days -3 to 0 of the previous month.
            Case 4
                DayCell0.Text = DateSerial(iJahr, iMonat, -3).Day.ToString
                DayCell0.ForeColor = colG
                DayCell1.Text = DateSerial(iJahr, iMonat, -2).Day.ToString
                DayCell1.ForeColor = colG
                DayCell210.Text = DateSerial(iJahr, iMonat, -1).Day.ToString
                DayCell210.ForeColor = colG
                DayCell310.Text = DateSerial(iJahr, iMonat, 0).Day.ToString
                DayCell310.ForeColor = colG
                DayCell42.Text = "1"
                DayCell52.Text = "2"
                DayCell52.ForeColor = colS
                DayCell62.Text = "3"
                DayCell62.ForeColor = colS
                DayCell7.Text = "4"
                DayCell8.Text = "5"
                DayCell92.Text = "6"
                DayCell102.Text = "7"
                DayCell112.Text = "8"
                DayCell122.Text = "9"
                DayCell122.ForeColor = colS
                DayCell132.Text = "10"
                DayCell132.ForeColor = colS
                DayCell14.Text = "11"
                DayCell15.Text = "12"
                DayCell162.Text = "13"
                DayCell172.Text = "14"
                DayCell182.Text = "15"
                DayCell192.Text = "16"
                DayCell192.ForeColor = colS
                DayCell202.Text = "17"
                DayCell202.ForeColor = colS
                DayCell21.Text = "18"
                DayCell22.Text = "19"
                DayCell232.Text = "20"
                DayCell242.Text = "21"
                DayCell252.Text = "22"
                DayCell262.Text = "23"
                DayCell262.ForeColor = colS
                DayCell272.Text = "24"
                DayCell272.ForeColor = colS
                DayCell28.Text = "25"
                DayCell29.Text = "26"
                DayCell302.Text = "27"
                DayCell312.Text = "28"
                ' Day 29 sits at position 32, which is column 4, so it takes colN when it exists.
                DayCell322.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell322.ForeColor = colN
                Else
                    DayCell322.ForeColor = colG
                End If
                ' Days 30 and 31 land on positions 33 and 34, which are columns 5 and 6, so they
                ' take colS while still in the month.
                DayCell332.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell332.ForeColor = colS
                Else
                    DayCell332.ForeColor = colG
                End If
                DayCell342.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell342.ForeColor = colS
                Else
                    DayCell342.ForeColor = colG
                End If
                ' Position 35 starts the sixth row. From here on every cell holds day 32 or later
                ' and is colG.
                DayCell35.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell35.ForeColor = colG
                DayCell362.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell362.ForeColor = colG
                DayCell372.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 37).Day.ToString
                DayCell402.ForeColor = colG
                DayCell412.Text = DateSerial(iJahr, iMonat, 38).Day.ToString
                DayCell412.ForeColor = colG

            ' Day 1 at position 5. The five leading cells hold days -4 to 0 of the previous month.
            Case 5
                DayCell0.Text = DateSerial(iJahr, iMonat, -4).Day.ToString
                DayCell0.ForeColor = colG
                DayCell1.Text = DateSerial(iJahr, iMonat, -3).Day.ToString
                DayCell1.ForeColor = colG
                DayCell210.Text = DateSerial(iJahr, iMonat, -2).Day.ToString
                DayCell210.ForeColor = colG
                DayCell310.Text = DateSerial(iJahr, iMonat, -1).Day.ToString
                DayCell310.ForeColor = colG
                DayCell42.Text = DateSerial(iJahr, iMonat, 0).Day.ToString
                DayCell42.ForeColor = colG
                ' Day 1 itself falls in column 5, so it gets colS directly.
                DayCell52.Text = "1"
                DayCell52.ForeColor = colS
                DayCell62.Text = "2"
                DayCell62.ForeColor = colS
                DayCell7.Text = "3"
                DayCell8.Text = "4"
                DayCell92.Text = "5"
                DayCell102.Text = "6"
                DayCell112.Text = "7"
                DayCell122.Text = "8"
                DayCell122.ForeColor = colS
                DayCell132.Text = "9"
                DayCell132.ForeColor = colS
                DayCell14.Text = "10"
                DayCell15.Text = "11"
                DayCell162.Text = "12"
                DayCell172.Text = "13"
                DayCell182.Text = "14"
                DayCell192.Text = "15"
                DayCell192.ForeColor = colS
                DayCell202.Text = "16"
                DayCell202.ForeColor = colS
                DayCell21.Text = "17"
                DayCell22.Text = "18"
                DayCell232.Text = "19"
                DayCell242.Text = "20"
                DayCell252.Text = "21"
                DayCell262.Text = "22"
                DayCell262.ForeColor = colS
                DayCell272.Text = "23"
                DayCell272.ForeColor = colS
                DayCell28.Text = "24"
                DayCell29.Text = "25"
                DayCell302.Text = "26"
                DayCell312.Text = "27"
                DayCell322.Text = "28"
                ' Days 29 and 30 land on positions 33 and 34 and take colS when they exist in the
                ' month.
                DayCell332.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell332.ForeColor = colS
                Else
                    DayCell332.ForeColor = colG
                End If
                DayCell342.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell342.ForeColor = colS
                Else
                    DayCell342.ForeColor = colG
                End If
                ' Day 31 wraps to position 35, column 0 of the sixth row. It takes colN in a
                ' 31-day month, and otherwise shows the rolled-over day in colG, for example 3
                ' after a 28-day month.
                DayCell35.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell35.ForeColor = colN
                Else
                    DayCell35.ForeColor = colG
                End If
                DayCell362.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell362.ForeColor = colG
                DayCell372.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell402.ForeColor = colG
                DayCell412.Text = DateSerial(iJahr, iMonat, 37).Day.ToString
                DayCell412.ForeColor = colG


            ' Day 1 at position 6, the last column of the first row. The six leading cells hold
            ' days -5 to 0 of the previous month.
            Case 6
                DayCell0.Text = DateSerial(iJahr, iMonat, -5).Day.ToString
                DayCell0.ForeColor = colG
                DayCell1.Text = DateSerial(iJahr, iMonat, -4).Day.ToString
                DayCell1.ForeColor = colG
                DayCell210.Text = DateSerial(iJahr, iMonat, -3).Day.ToString
                DayCell210.ForeColor = colG
                DayCell310.Text = DateSerial(iJahr, iMonat, -2).Day.ToString
                DayCell310.ForeColor = colG
                DayCell42.Text = DateSerial(iJahr, iMonat, -1).Day.ToString
                DayCell42.ForeColor = colG
                DayCell52.Text = DateSerial(iJahr, iMonat, 0).Day.ToString
                DayCell52.ForeColor = colG
                ' Position 6 is column 6, so day 1 takes colS.
                DayCell62.Text = "1"
                DayCell62.ForeColor = colS
                DayCell7.Text = "2"
                DayCell8.Text = "3"
                DayCell92.Text = "4"
                DayCell102.Text = "5"
                DayCell112.Text = "6"
                DayCell122.Text = "7"
                DayCell122.ForeColor = colS
                DayCell132.Text = "8"
                DayCell132.ForeColor = colS
                DayCell14.Text = "9"
                DayCell15.Text = "10"
                DayCell162.Text = "11"
                DayCell172.Text = "12"
                DayCell182.Text = "13"
                DayCell192.Text = "14"
                DayCell192.ForeColor = colS
                DayCell202.Text = "15"
                DayCell202.ForeColor = colS
                DayCell21.Text = "16"
                DayCell22.Text = "17"
                DayCell232.Text = "18"
                DayCell242.Text = "19"
                DayCell252.Text = "20"
                DayCell262.Text = "21"
                DayCell262.ForeColor = colS
                DayCell272.Text = "22"
                DayCell272.ForeColor = colS
                DayCell28.Text = "23"
                DayCell29.Text = "24"
                DayCell302.Text = "25"
                DayCell312.Text = "26"
                DayCell322.Text = "27"
                ' Day 28 lands on position 33, which is column 5. Every month has a day 28, so
                ' colS is set without a Month check.
                DayCell332.Text = "28"
                DayCell332.ForeColor = colS
                ' Day 29 at position 34, which is column 6, takes colS when it exists. Days 30 and
                ' 31 then fall on positions 35 and 36 in the sixth row and take colN.
                DayCell342.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell342.ForeColor = colS
                Else
                    DayCell342.ForeColor = colG
                End If
                DayCell35.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell35.ForeColor = colN
                Else
                    DayCell35.ForeColor = colG
                End If
                DayCell362.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell362.ForeColor = colN
                Else
                    DayCell362.ForeColor = colG
                End If
                ' From day 32 onward everything is next month, and the grid ends with day 36 at
                ' position 41.
                DayCell372.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell402.ForeColor = colG
                DayCell412.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell412.ForeColor = colG

            ' Day 1 at position 0, reached from firstWeekday 7 or 0. There are no previous-month
            ' cells, so the 42 positions hold days 1 to 42.
            Case 7
                DayCell0.Text = "1"
                DayCell1.Text = "2"
                DayCell210.Text = "3"
                DayCell310.Text = "4"
                DayCell42.Text = "5"
                DayCell52.Text = "6"
                DayCell52.ForeColor = colS
                DayCell62.Text = "7"
                DayCell62.ForeColor = colS
                DayCell7.Text = "8"
                DayCell8.Text = "9"
                DayCell92.Text = "10"
                DayCell102.Text = "11"
                DayCell112.Text = "12"
                DayCell122.Text = "13"
                DayCell122.ForeColor = colS
                DayCell132.Text = "14"
                DayCell132.ForeColor = colS
                DayCell14.Text = "15"
                DayCell15.Text = "16"
                DayCell162.Text = "17"
                DayCell172.Text = "18"
                DayCell182.Text = "19"
                DayCell192.Text = "20"
                DayCell192.ForeColor = colS
                DayCell202.Text = "21"
                DayCell202.ForeColor = colS
                DayCell21.Text = "22"
                DayCell22.Text = "23"
                DayCell232.Text = "24"
                DayCell242.Text = "25"
                DayCell252.Text = "26"
                DayCell262.Text = "27"
                DayCell262.ForeColor = colS
                DayCell272.Text = "28"
                DayCell272.ForeColor = colS
                ' Days 29 to 31 fall on positions 28 to 30, which are columns 0 to 2 of the fifth
                ' row, so they take colN when in the month.
                DayCell28.Text = DateSerial(iJahr, iMonat, 29).Day.ToString
                If DateSerial(iJahr, iMonat, 29).Month = iMonat Then
                    DayCell28.ForeColor = colN
                Else
                    DayCell28.ForeColor = colG
                End If
                DayCell29.Text = DateSerial(iJahr, iMonat, 30).Day.ToString
                If DateSerial(iJahr, iMonat, 30).Month = iMonat Then
                    DayCell29.ForeColor = colN
                Else
                    DayCell29.ForeColor = colG
                End If
                DayCell302.Text = DateSerial(iJahr, iMonat, 31).Day.ToString
                If DateSerial(iJahr, iMonat, 31).Month = iMonat Then
                    DayCell302.ForeColor = colN
                Else
                    DayCell302.ForeColor = colG
                End If
                ' Positions 31 to 41 hold days 32 to 42, so they are always next month. In a
                ' 31-day month they read 1 to 11.
                DayCell312.Text = DateSerial(iJahr, iMonat, 32).Day.ToString
                DayCell312.ForeColor = colG
                DayCell322.Text = DateSerial(iJahr, iMonat, 33).Day.ToString
                DayCell322.ForeColor = colG
                DayCell332.Text = DateSerial(iJahr, iMonat, 34).Day.ToString
                DayCell332.ForeColor = colG
                DayCell342.Text = DateSerial(iJahr, iMonat, 35).Day.ToString
                DayCell342.ForeColor = colG
                DayCell35.Text = DateSerial(iJahr, iMonat, 36).Day.ToString
                DayCell35.ForeColor = colG
                DayCell362.Text = DateSerial(iJahr, iMonat, 37).Day.ToString
                DayCell362.ForeColor = colG
                DayCell372.Text = DateSerial(iJahr, iMonat, 38).Day.ToString
                DayCell372.ForeColor = colG
                DayCell382.Text = DateSerial(iJahr, iMonat, 39).Day.ToString
                DayCell382.ForeColor = colG
                DayCell392.Text = DateSerial(iJahr, iMonat, 40).Day.ToString
                DayCell392.ForeColor = colG
                DayCell402.Text = DateSerial(iJahr, iMonat, 41).Day.ToString
                DayCell402.ForeColor = colG
                ' Position 41 holds day 42, the largest offset used in any branch. In a 28-day
                ' month it shows 14 of the next month.
                DayCell412.Text = DateSerial(iJahr, iMonat, 42).Day.ToString
                DayCell412.ForeColor = colG
        End Select

        ' Every branch writes a day of iMonat into the position-6 cell of the first row: 6, 5, 4,
        ' 3, 2, 1 and 7 for firstWeekday 1 to 7. That day is turned back into a date and passed to
        ' DateToWeek. Characters 5 and 6 of the result are parsed with CInt and then formatted
        ' with "#0", so "07" becomes "7". CInt throws if the cell text, or those two characters,
        ' are not numeric.
        WeekNumber1.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr, iMonat, CInt(DayCell62.Text))), 5, 2)), "#0")
        ' Adding 7 moves down one row in the same column, so row n uses day d + 7 × (n − 1), where
        ' d is the first-row value.
        WeekNumber2.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr, iMonat, CInt(DayCell62.Text) + 7)), 5, 2)), "#0")
        WeekNumber3.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr, iMonat, CInt(DayCell62.Text) + 14)), 5, 2)), "#0")
        WeekNumber4.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr, iMonat, CInt(DayCell62.Text) + 21)), 5, 2)), "#0")
        ' Rows 5 and 6 can pass the end of the month. DateSerial rolls such a day into the next
        ' month, and into January of the next year when iMonat is 12, so those rows get the week
        ' of a next-month date.
        WeekNumber5.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr, iMonat, CInt(DayCell62.Text) + 28)), 5, 2)), "#0")
        ' The largest day passed here is 7 + 35 = 42, reached when firstWeekday is 7. It matches
        ' the last grid position in that branch.
        WeekNumber6.Text = Format(CInt(Mid(DateToWeek(DateSerial(iJahr, iMonat, CInt(DayCell62.Text) + 35)), 5, 2)), "#0")

    End Sub

End Class
