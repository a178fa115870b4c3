' Colours the day cells of a month grid, a sequence of 42 individually named controls from
' DayCell0 to DayCell412. One routine gives cells whose date makes Feiertag return 0 the colF fore
' colour and the current TitleText as tooltip, and a second undoes exactly that over the same
' cells. Two further routines reset every fore colour to colN or every back colour to colL.
' Marking and clearing share the year and month in iJahr and iMonat and take an anchor index
' giving how many leading cells to skip, so clearing with the marking anchor reaches every cell
' marking could touch. Only the first 37 positions are ever marked or have tooltips cleared; the
' last five appear only in the full resets.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks day cells from the anchor position through the 37th grid cell. Each cell's Text is
    ''' converted to the day argument of DateSerial, so it must hold a whole number; blank or
    ''' non-numeric text raises an InvalidCastException. In each single-line If, both statements
    ''' after Then run only when Feiertag returns 0. Cells that do not qualify keep whatever colour
    ''' and tooltip they already had, so marks from an earlier month stay unless FTLoeschen has
    ''' reset that range first.
    ''' </summary>
    Private Sub FeiertageSetzen(anchorIndex As Integer)
        ' The anchor picks the first cell to examine by jumping into the list below: values 1 to 6
        ' skip that many leading cells, so 3 starts at DayCell310, the fourth cell. Case 7 has no
        ' body and starts at DayCell0, as does any value outside 1 to 7 because no case matches.
        Select Case anchorIndex
            Case 7
            Case 1
                GoTo one
            Case 2
                GoTo two
            Case 3
                GoTo three
            Case 4
                GoTo four
            Case 5
                GoTo five
            Case 6
                GoTo six
        End Select
        If Feiertag(DateSerial(iJahr, iMonat, DayCell0.Text)) = 0 Then DayCell0.ForeColor = colF : ToolTip.SetToolTip(DayCell0, TitleText)
' The labels one to six are only jump targets; execution that starts at an earlier cell runs
' straight through them.
one:
        If Feiertag(DateSerial(iJahr, iMonat, DayCell1.Text)) = 0 Then DayCell1.ForeColor = colF : ToolTip.SetToolTip(DayCell1, TitleText)
two:
        If Feiertag(DateSerial(iJahr, iMonat, DayCell210.Text)) = 0 Then DayCell210.ForeColor = colF : ToolTip.SetToolTip(DayCell210, TitleText)
three:
        If Feiertag(DateSerial(iJahr, iMonat, DayCell310.Text)) = 0 Then DayCell310.ForeColor = colF : ToolTip.SetToolTip(DayCell310, TitleText)
four:
        If Feiertag(DateSerial(iJahr, iMonat, DayCell42.Text)) = 0 Then DayCell42.ForeColor = colF : ToolTip.SetToolTip(DayCell42, TitleText)
five:
        If Feiertag(DateSerial(iJahr, iMonat, DayCell52.Text)) = 0 Then DayCell52.ForeColor = colF : ToolTip.SetToolTip(DayCell52, TitleText)
six:
        If Feiertag(DateSerial(iJahr, iMonat, DayCell62.Text)) = 0 Then DayCell62.ForeColor = colF : ToolTip.SetToolTip(DayCell62, TitleText)
        ' From DayCell7 on, every call examines the cell whatever the anchor was.
        If Feiertag(DateSerial(iJahr, iMonat, DayCell7.Text)) = 0 Then DayCell7.ForeColor = colF : ToolTip.SetToolTip(DayCell7, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell8.Text)) = 0 Then DayCell8.ForeColor = colF : ToolTip.SetToolTip(DayCell8, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell92.Text)) = 0 Then DayCell92.ForeColor = colF : ToolTip.SetToolTip(DayCell92, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell102.Text)) = 0 Then DayCell102.ForeColor = colF : ToolTip.SetToolTip(DayCell102, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell112.Text)) = 0 Then DayCell112.ForeColor = colF : ToolTip.SetToolTip(DayCell112, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell122.Text)) = 0 Then DayCell122.ForeColor = colF : ToolTip.SetToolTip(DayCell122, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell132.Text)) = 0 Then DayCell132.ForeColor = colF : ToolTip.SetToolTip(DayCell132, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell14.Text)) = 0 Then DayCell14.ForeColor = colF : ToolTip.SetToolTip(DayCell14, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell15.Text)) = 0 Then DayCell15.ForeColor = colF : ToolTip.SetToolTip(DayCell15, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell162.Text)) = 0 Then DayCell162.ForeColor = colF : ToolTip.SetToolTip(DayCell162, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell172.Text)) = 0 Then DayCell172.ForeColor = colF : ToolTip.SetToolTip(DayCell172, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell182.Text)) = 0 Then DayCell182.ForeColor = colF : ToolTip.SetToolTip(DayCell182, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell192.Text)) = 0 Then DayCell192.ForeColor = colF : ToolTip.SetToolTip(DayCell192, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell202.Text)) = 0 Then DayCell202.ForeColor = colF : ToolTip.SetToolTip(DayCell202, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell21.Text)) = 0 Then DayCell21.ForeColor = colF : ToolTip.SetToolTip(DayCell21, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell22.Text)) = 0 Then DayCell22.ForeColor = colF : ToolTip.SetToolTip(DayCell22, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell232.Text)) = 0 Then DayCell232.ForeColor = colF : ToolTip.SetToolTip(DayCell232, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell242.Text)) = 0 Then DayCell242.ForeColor = colF : ToolTip.SetToolTip(DayCell242, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell252.Text)) = 0 Then DayCell252.ForeColor = colF : ToolTip.SetToolTip(DayCell252, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell262.Text)) = 0 Then DayCell262.ForeColor = colF : ToolTip.SetToolTip(DayCell262, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, DayCell272.Text)) = 0 Then DayCell272.ForeColor = colF : ToolTip.SetToolTip(DayCell272, TitleText)
        ' From here the day is not read from the cell but computed as DayCell272's number plus an
        ' offset of 1 to 9, and because DateSerial rolls a day past the month end into the next
        ' month, the Month = iMonat test drops those. Example: iMonat 4, anchor 3, DayCell272
        ' showing 25: +5 gives 30 April and DayCell322 may be marked, while +6 gives 31, which
        ' DateSerial turns into 1 May, month 5, so DayCell332 is left alone. With And rather than
        ' AndAlso, Feiertag is still called for the rolled-over date.
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 1)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 1).Month = iMonat Then DayCell28.ForeColor = colF : ToolTip.SetToolTip(DayCell28, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 2)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 2).Month = iMonat Then DayCell29.ForeColor = colF : ToolTip.SetToolTip(DayCell29, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 3)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 3).Month = iMonat Then DayCell302.ForeColor = colF : ToolTip.SetToolTip(DayCell302, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 4)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 4).Month = iMonat Then DayCell312.ForeColor = colF : ToolTip.SetToolTip(DayCell312, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 5)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 5).Month = iMonat Then DayCell322.ForeColor = colF : ToolTip.SetToolTip(DayCell322, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 6)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 6).Month = iMonat Then DayCell332.ForeColor = colF : ToolTip.SetToolTip(DayCell332, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 7)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 7).Month = iMonat Then DayCell342.ForeColor = colF : ToolTip.SetToolTip(DayCell342, TitleText)
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 8)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 8).Month = iMonat Then DayCell35.ForeColor = colF : ToolTip.SetToolTip(DayCell35, TitleText)
        ' DayCell362, offset 9, is the last cell reached; with anchor 6 in a 31-day month
        ' DayCell272 holds 22 and this cell gets day 31.
        If Feiertag(DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 9)) = 0 And DateSerial(iJahr, iMonat, CInt(DayCell272.Text) + 9).Month = iMonat Then DayCell362.ForeColor = colF : ToolTip.SetToolTip(DayCell362, TitleText)
    End Sub

    ''' <summary>
    ''' Resets the fore colour of all 42 cells to colN, including the last five that the marking and
    ''' clearing routines never reach; tooltips stay as they are, unlike in FTLoeschen.
    ''' </summary>
    Private Sub FarbeLoeschen()
        DayCell0.ForeColor = colN
        DayCell1.ForeColor = colN
        DayCell210.ForeColor = colN
        DayCell310.ForeColor = colN
        DayCell42.ForeColor = colN
        DayCell52.ForeColor = colN
        DayCell62.ForeColor = colN
        DayCell7.ForeColor = colN
        DayCell8.ForeColor = colN
        DayCell92.ForeColor = colN
        DayCell102.ForeColor = colN
        DayCell112.ForeColor = colN
        DayCell122.ForeColor = colN
        DayCell132.ForeColor = colN
        DayCell14.ForeColor = colN
        DayCell15.ForeColor = colN
        DayCell162.ForeColor = colN
        DayCell172.ForeColor = colN
        DayCell182.ForeColor = colN
        DayCell192.ForeColor = colN
        DayCell202.ForeColor = colN
        DayCell21.ForeColor = colN
        DayCell22.ForeColor = colN
        DayCell232.ForeColor = colN
        DayCell242.ForeColor = colN
        DayCell252.ForeColor = colN
        DayCell262.ForeColor = colN
        DayCell272.ForeColor = colN
        DayCell28.ForeColor = colN
        DayCell29.ForeColor = colN
        DayCell302.ForeColor = colN
        DayCell312.ForeColor = colN
        DayCell322.ForeColor = colN
        DayCell332.ForeColor = colN
        DayCell342.ForeColor = colN
        DayCell35.ForeColor = colN
        DayCell362.ForeColor = colN
        DayCell372.ForeColor = colN
        DayCell382.ForeColor = colN
        DayCell392.ForeColor = colN
        DayCell402.ForeColor = colN
        DayCell412.ForeColor = colN
    End Sub

    ''' <summary>
    ''' Sets the back colour of all 42 cells to colL; fore colours and tooltips are untouched, so
    ''' this can run before or after either fore-colour reset.
    ''' </summary>
    Private Sub AlleTageLightGray()
        DayCell0.BackColor = colL
        DayCell1.BackColor = colL
        DayCell210.BackColor = colL
        DayCell310.BackColor = colL
        DayCell42.BackColor = colL
        DayCell52.BackColor = colL
        DayCell62.BackColor = colL
        DayCell7.BackColor = colL
        DayCell8.BackColor = colL
        DayCell92.BackColor = colL
        DayCell102.BackColor = colL
        DayCell112.BackColor = colL
        DayCell122.BackColor = colL
        DayCell132.BackColor = colL
        DayCell14.BackColor = colL
        DayCell15.BackColor = colL
        DayCell162.BackColor = colL
        DayCell172.BackColor = colL
        DayCell182.BackColor = colL
        DayCell192.BackColor = colL
        DayCell202.BackColor = colL
        DayCell21.BackColor = colL
        DayCell22.BackColor = colL
        DayCell232.BackColor = colL
        DayCell242.BackColor = colL
        DayCell252.BackColor = colL
        DayCell262.BackColor = colL
        DayCell272.BackColor = colL
        DayCell28.BackColor = colL
        DayCell29.BackColor = colL
        DayCell302.BackColor = colL
        DayCell312.BackColor = colL
        DayCell322.BackColor = colL
        DayCell332.BackColor = colL
        DayCell342.BackColor = colL
        DayCell35.BackColor = colL
        DayCell362.BackColor = colL
        DayCell372.BackColor = colL
        DayCell382.BackColor = colL
        DayCell392.BackColor = colL
        DayCell402.BackColor = colL
        DayCell412.BackColor = colL
    End Sub

    ''' <summary>
    ''' Undoes FeiertageSetzen over the same range: from the anchor position through DayCell362 each
    ''' cell gets colN and an empty tooltip, with no date test, so trailing cells whose offset
    ''' rolled into the next month are cleared too. Cells before the anchor keep their colour and
    ''' tooltip, so marking with anchor 2 and clearing with anchor 5 leaves the third, fourth and
    ''' fifth cells marked.
    ''' </summary>
    Private Sub FTLoeschen(anchorIndex As Integer)
        ' Same jump table as in FeiertageSetzen: 1 to 6 skip that many leading cells, while 7 or
        ' any unmatched value starts at DayCell0.
        Select Case anchorIndex
            Case 7
            Case 1
                GoTo one
            Case 2
                GoTo two
            Case 3
                GoTo three
            Case 4
                GoTo four
            Case 5
                GoTo five
            Case 6
                GoTo six
        End Select
        DayCell0.ForeColor = colN
        ' Passing an empty string leaves the cell with no tooltip text.
        ToolTip.SetToolTip(DayCell0, "")
one:
        DayCell1.ForeColor = colN
        ToolTip.SetToolTip(DayCell1, "")
two:
        DayCell210.ForeColor = colN
        ToolTip.SetToolTip(DayCell210, "")
three:
        DayCell310.ForeColor = colN
        ToolTip.SetToolTip(DayCell310, "")
four:
        DayCell42.ForeColor = colN
        ToolTip.SetToolTip(DayCell42, "")
five:
        DayCell52.ForeColor = colN
        ToolTip.SetToolTip(DayCell52, "")
six:
        DayCell62.ForeColor = colN
        ToolTip.SetToolTip(DayCell62, "")
        DayCell7.ForeColor = colN
        ToolTip.SetToolTip(DayCell7, "")
        DayCell8.ForeColor = colN
        ToolTip.SetToolTip(DayCell8, "")
        DayCell92.ForeColor = colN
        ToolTip.SetToolTip(DayCell92, "")
        DayCell102.ForeColor = colN
        ToolTip.SetToolTip(DayCell102, "")
        DayCell112.ForeColor = colN
        ToolTip.SetToolTip(DayCell112, "")
        DayCell122.ForeColor = colN
        ToolTip.SetToolTip(DayCell122, "")
        DayCell132.ForeColor = colN
        ToolTip.SetToolTip(DayCell132, "")
        DayCell14.ForeColor = colN
        ToolTip.SetToolTip(DayCell14, "")
        DayCell15.ForeColor = colN
        ToolTip.SetToolTip(DayCell15, "")
        DayCell162.ForeColor = colN
        ToolTip.SetToolTip(DayCell162, "")
        DayCell172.ForeColor = colN
        ToolTip.SetToolTip(DayCell172, "")
        DayCell182.ForeColor = colN
        ToolTip.SetToolTip(DayCell182, "")
        DayCell192.ForeColor = colN
        ToolTip.SetToolTip(DayCell192, "")
        DayCell202.ForeColor = colN
        ToolTip.SetToolTip(DayCell202, "")
        DayCell21.ForeColor = colN
        ToolTip.SetToolTip(DayCell21, "")
        DayCell22.ForeColor = colN
        ToolTip.SetToolTip(DayCell22, "")
        DayCell232.ForeColor = colN
        ToolTip.SetToolTip(DayCell232, "")
        DayCell242.ForeColor = colN
        ToolTip.SetToolTip(DayCell242, "")
        DayCell252.ForeColor = colN
        ToolTip.SetToolTip(DayCell252, "")
        DayCell262.ForeColor = colN
        ToolTip.SetToolTip(DayCell262, "")
        DayCell272.ForeColor = colN
        ToolTip.SetToolTip(DayCell272, "")
        DayCell28.ForeColor = colN
        ToolTip.SetToolTip(DayCell28, "")
        DayCell29.ForeColor = colN
        ToolTip.SetToolTip(DayCell29, "")
        DayCell302.ForeColor = colN
        ToolTip.SetToolTip(DayCell302, "")
        DayCell312.ForeColor = colN
        ToolTip.SetToolTip(DayCell312, "")
        DayCell322.ForeColor = colN
        ToolTip.SetToolTip(DayCell322, "")
        DayCell332.ForeColor = colN
        ToolTip.SetToolTip(DayCell332, "")
        DayCell342.ForeColor = colN
        ToolTip.SetToolTip(DayCell342, "")
        DayCell35.ForeColor = colN
        ToolTip.SetToolTip(DayCell35, "")
        DayCell362.ForeColor = colN
        ToolTip.SetToolTip(DayCell362, "")
    End Sub

End Class
