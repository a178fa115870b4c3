' Colours the day cells of a month grid on the form and manages their tooltips. FeiertageSetzen1
' walks the cells from a start position chosen by its Index argument. It builds each cell's date
' from iJahr1, iMonat1 and the cell's day number, and where Feiertag returns 0 it sets the text
' colour colF and the tooltip TitleText. FTLoeschen1 walks the same cells from the same start and
' resets colour and tooltip on every one of them. FarbeLoeschen1 and AlleTageLightGray1 reset the
' foreground and background colours of all 42 cells without any condition. Both walkers read
' shared form fields, so iJahr1 and iMonat1 must already match the month the cells show before
' either is called.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks cells whose date gives Feiertag(...) = 0 by changing their colour and tooltip. Cells
    ''' are visited in grid order, starting at the cell whose number equals Index for Index 1 to 6,
    ''' and at CalendarDay0 otherwise. Cells before the start keep whatever colour and tooltip they
    ''' already had.
    ''' </summary>
    Private Sub FeiertageSetzen1(ByVal Index As Integer)
        ' Each case jumps to the label of its first cell, and the code then falls through every
        ' later line. For example, Index 3 jumps to L3, so DayCell3 is the first cell checked and
        ' cells 0 to 2 are skipped. Index 7, 0 or any value outside 1 to 6 reaches the line after
        ' End Select and starts at CalendarDay0.
        Select Case Index
            ' An empty branch, so 7 behaves exactly like an unmatched value and starts the walk at
            ' cell 0.
            Case 7
            Case 1
                GoTo L1
            Case 2
                GoTo L2
            Case 3
                GoTo L3
            Case 4
                GoTo L4
            Case 5
                GoTo L5
            Case 6
                GoTo L6
        End Select

        ' The cell's Text is passed straight to DateSerial as the day, so it relies on implicit
        ' string-to-integer conversion. In a single-line If the statements after Then, joined by a
        ' colon, all depend on the condition, so the colour and the tooltip are set together or
        ' not at all.
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay0.Text)) = 0 Then CalendarDay0.ForeColor = colF : ToolTip.SetToolTip(CalendarDay0, TitleText)

' L1 to L6 are the jump targets used by the Select Case above. Each one sits directly before the
' cell whose number matches it.
L1:
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay1.Text)) = 0 Then CalendarDay1.ForeColor = colF : ToolTip.SetToolTip(CalendarDay1, TitleText)
L2:
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell2.Text)) = 0 Then DayCell2.ForeColor = colF : ToolTip.SetToolTip(DayCell2, TitleText)
L3:
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell3.Text)) = 0 Then DayCell3.ForeColor = colF : ToolTip.SetToolTip(DayCell3, TitleText)
L4:
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell4.Text)) = 0 Then DayCell4.ForeColor = colF : ToolTip.SetToolTip(DayCell4, TitleText)
L5:
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell5.Text)) = 0 Then DayCell5.ForeColor = colF : ToolTip.SetToolTip(DayCell5, TitleText)
L6:
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell6.Text)) = 0 Then DayCell6.ForeColor = colF : ToolTip.SetToolTip(DayCell6, TitleText)
        ' Every line from here down is reached whatever Index was, because all jump targets lie
        ' above.
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay7.Text)) = 0 Then CalendarDay7.ForeColor = colF : ToolTip.SetToolTip(CalendarDay7, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay8.Text)) = 0 Then CalendarDay8.ForeColor = colF : ToolTip.SetToolTip(CalendarDay8, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell9.Text)) = 0 Then DayCell9.ForeColor = colF : ToolTip.SetToolTip(DayCell9, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell10.Text)) = 0 Then DayCell10.ForeColor = colF : ToolTip.SetToolTip(DayCell10, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell11.Text)) = 0 Then DayCell11.ForeColor = colF : ToolTip.SetToolTip(DayCell11, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell12.Text)) = 0 Then DayCell12.ForeColor = colF : ToolTip.SetToolTip(DayCell12, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell13.Text)) = 0 Then DayCell13.ForeColor = colF : ToolTip.SetToolTip(DayCell13, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay14.Text)) = 0 Then CalendarDay14.ForeColor = colF : ToolTip.SetToolTip(CalendarDay14, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay15.Text)) = 0 Then CalendarDay15.ForeColor = colF : ToolTip.SetToolTip(CalendarDay15, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell16.Text)) = 0 Then DayCell16.ForeColor = colF : ToolTip.SetToolTip(DayCell16, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell17.Text)) = 0 Then DayCell17.ForeColor = colF : ToolTip.SetToolTip(DayCell17, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell18.Text)) = 0 Then DayCell18.ForeColor = colF : ToolTip.SetToolTip(DayCell18, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell19.Text)) = 0 Then DayCell19.ForeColor = colF : ToolTip.SetToolTip(DayCell19, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell20.Text)) = 0 Then DayCell20.ForeColor = colF : ToolTip.SetToolTip(DayCell20, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay21.Text)) = 0 Then CalendarDay21.ForeColor = colF : ToolTip.SetToolTip(CalendarDay21, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CalendarDay22.Text)) = 0 Then CalendarDay22.ForeColor = colF : ToolTip.SetToolTip(CalendarDay22, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell23.Text)) = 0 Then DayCell23.ForeColor = colF : ToolTip.SetToolTip(DayCell23, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell24.Text)) = 0 Then DayCell24.ForeColor = colF : ToolTip.SetToolTip(DayCell24, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell25.Text)) = 0 Then DayCell25.ForeColor = colF : ToolTip.SetToolTip(DayCell25, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell26.Text)) = 0 Then DayCell26.ForeColor = colF : ToolTip.SetToolTip(DayCell26, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, DayCell27.Text)) = 0 Then DayCell27.ForeColor = colF : ToolTip.SetToolTip(DayCell27, TitleText)
        ' From CalendarDay28 on, a cell's day is not read from its own Text. It is DayCell27's
        ' number plus an offset of 1 to 9, so DayCell27 must hold an integer or CInt throws.
        ' DateSerial rolls an overlarge day into the next month, and the Month check filters those
        ' dates out. Example: in a 30-day month with DayCell27 showing 27, DayCell31 gets day 31,
        ' which becomes the 1st of the next month, so it is skipped. And does not short-circuit,
        ' so Feiertag is still called for the rolled-over date.
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 1)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 1).Month = iMonat1 Then CalendarDay28.ForeColor = colF : ToolTip.SetToolTip(CalendarDay28, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 2)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 2).Month = iMonat1 Then CalendarDay29.ForeColor = colF : ToolTip.SetToolTip(CalendarDay29, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 3)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 3).Month = iMonat1 Then DayCell30.ForeColor = colF : ToolTip.SetToolTip(DayCell30, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 4)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 4).Month = iMonat1 Then DayCell31.ForeColor = colF : ToolTip.SetToolTip(DayCell31, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 5)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 5).Month = iMonat1 Then DayCell32.ForeColor = colF : ToolTip.SetToolTip(DayCell32, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 6)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 6).Month = iMonat1 Then DayCell33.ForeColor = colF : ToolTip.SetToolTip(DayCell33, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 7)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 7).Month = iMonat1 Then DayCell34.ForeColor = colF : ToolTip.SetToolTip(DayCell34, TitleText)
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 8)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 8).Month = iMonat1 Then CalendarDay35.ForeColor = colF : ToolTip.SetToolTip(CalendarDay35, TitleText)
        ' DayCell36 (offset 9) is the last cell handled, and DayCell37 to DayCell41 are never
        ' coloured or given a tooltip by this method.
        If Feiertag(DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 9)) = 0 And DateSerial(iJahr1, iMonat1, CInt(DayCell27.Text) + 9).Month = iMonat1 Then DayCell36.ForeColor = colF : ToolTip.SetToolTip(DayCell36, TitleText)
    End Sub

    ''' <summary>
    ''' Sets the text colour of all 42 cells, CalendarDay0 to DayCell41, to colN. Unlike FTLoeschen1
    ''' it ignores Index and leaves every tooltip as it is.
    ''' </summary>
    Private Sub FarbeLoeschen1()
        CalendarDay0.ForeColor = colN
        CalendarDay1.ForeColor = colN
        DayCell2.ForeColor = colN
        DayCell3.ForeColor = colN
        DayCell4.ForeColor = colN
        DayCell5.ForeColor = colN
        DayCell6.ForeColor = colN
        CalendarDay7.ForeColor = colN
        CalendarDay8.ForeColor = colN
        DayCell9.ForeColor = colN
        DayCell10.ForeColor = colN
        DayCell11.ForeColor = colN
        DayCell12.ForeColor = colN
        DayCell13.ForeColor = colN
        CalendarDay14.ForeColor = colN
        CalendarDay15.ForeColor = colN
        DayCell16.ForeColor = colN
        DayCell17.ForeColor = colN
        DayCell18.ForeColor = colN
        DayCell19.ForeColor = colN
        DayCell20.ForeColor = colN
        CalendarDay21.ForeColor = colN
        CalendarDay22.ForeColor = colN
        DayCell23.ForeColor = colN
        DayCell24.ForeColor = colN
        DayCell25.ForeColor = colN
        DayCell26.ForeColor = colN
        DayCell27.ForeColor = colN
        CalendarDay28.ForeColor = colN
        CalendarDay29.ForeColor = colN
        DayCell30.ForeColor = colN
        DayCell31.ForeColor = colN
        DayCell32.ForeColor = colN
        DayCell33.ForeColor = colN
        DayCell34.ForeColor = colN
        CalendarDay35.ForeColor = colN
        DayCell36.ForeColor = colN
        DayCell37.ForeColor = colN
        DayCell38.ForeColor = colN
        DayCell39.ForeColor = colN
        DayCell40.ForeColor = colN
        DayCell41.ForeColor = colN
    End Sub

    ''' <summary>
    ''' Sets the background of all 42 cells to colL. No other method in this class changes
    ''' BackColor, so any per-cell background highlighting must be applied after this call.
    ''' </summary>
    Private Sub AlleTageLightGray1()
        CalendarDay0.BackColor = colL
        CalendarDay1.BackColor = colL
        DayCell2.BackColor = colL
        DayCell3.BackColor = colL
        DayCell4.BackColor = colL
        DayCell5.BackColor = colL
        DayCell6.BackColor = colL
        CalendarDay7.BackColor = colL
        CalendarDay8.BackColor = colL
        DayCell9.BackColor = colL
        DayCell10.BackColor = colL
        DayCell11.BackColor = colL
        DayCell12.BackColor = colL
        DayCell13.BackColor = colL
        CalendarDay14.BackColor = colL
        CalendarDay15.BackColor = colL
        DayCell16.BackColor = colL
        DayCell17.BackColor = colL
        DayCell18.BackColor = colL
        DayCell19.BackColor = colL
        DayCell20.BackColor = colL
        CalendarDay21.BackColor = colL
        CalendarDay22.BackColor = colL
        DayCell23.BackColor = colL
        DayCell24.BackColor = colL
        DayCell25.BackColor = colL
        DayCell26.BackColor = colL
        DayCell27.BackColor = colL
        CalendarDay28.BackColor = colL
        CalendarDay29.BackColor = colL
        DayCell30.BackColor = colL
        DayCell31.BackColor = colL
        DayCell32.BackColor = colL
        DayCell33.BackColor = colL
        DayCell34.BackColor = colL
        CalendarDay35.BackColor = colL
        DayCell36.BackColor = colL
        DayCell37.BackColor = colL
        DayCell38.BackColor = colL
        DayCell39.BackColor = colL
        DayCell40.BackColor = colL
        DayCell41.BackColor = colL
    End Sub

    ''' <summary>
    ''' Undoes FeiertageSetzen1 for the same range of cells: the text colour goes back to colN and
    ''' the tooltip is cleared. Give it the same Index so the two walks cover matching cells.
    ''' </summary>
    Private Sub FTLoeschen1(ByVal Index As Integer)
        ' Same jump mapping as in FeiertageSetzen1. Index 1 to 6 skips that many leading cells,
        ' while 7 and any other value start at CalendarDay0.
        Select Case Index
            Case 7
            Case 1
                GoTo L1
            Case 2
                GoTo L2
            Case 3
                GoTo L3
            Case 4
                GoTo L4
            Case 5
                GoTo L5
            Case 6
                GoTo L6
        End Select

        CalendarDay0.ForeColor = colN
        ' Setting an empty string clears the tooltip that FeiertageSetzen1 may have set with
        ' TitleText.
        ToolTip.SetToolTip(CalendarDay0, "")
L1:

        CalendarDay1.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay1, "")
L2:

        DayCell2.ForeColor = colN
        ToolTip.SetToolTip(DayCell2, "")
L3:

        DayCell3.ForeColor = colN
        ToolTip.SetToolTip(DayCell3, "")
L4:

        DayCell4.ForeColor = colN
        ToolTip.SetToolTip(DayCell4, "")
L5:

        DayCell5.ForeColor = colN
        ToolTip.SetToolTip(DayCell5, "")
L6:

        DayCell6.ForeColor = colN
        ToolTip.SetToolTip(DayCell6, "")
        ' Cells are reset unconditionally, with no call to Feiertag and no month check. A cell is
        ' cleared even if it was never coloured, or if its derived day falls in the next month.
        CalendarDay7.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay7, "")
        CalendarDay8.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay8, "")
        DayCell9.ForeColor = colN
        ToolTip.SetToolTip(DayCell9, "")
        DayCell10.ForeColor = colN
        ToolTip.SetToolTip(DayCell10, "")
        DayCell11.ForeColor = colN
        ToolTip.SetToolTip(DayCell11, "")
        DayCell12.ForeColor = colN
        ToolTip.SetToolTip(DayCell12, "")
        DayCell13.ForeColor = colN
        ToolTip.SetToolTip(DayCell13, "")
        CalendarDay14.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay14, "")
        CalendarDay15.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay15, "")
        DayCell16.ForeColor = colN
        ToolTip.SetToolTip(DayCell16, "")
        DayCell17.ForeColor = colN
        ToolTip.SetToolTip(DayCell17, "")
        DayCell18.ForeColor = colN
        ToolTip.SetToolTip(DayCell18, "")
        DayCell19.ForeColor = colN
        ToolTip.SetToolTip(DayCell19, "")
        DayCell20.ForeColor = colN
        ToolTip.SetToolTip(DayCell20, "")
        CalendarDay21.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay21, "")
        CalendarDay22.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay22, "")
        DayCell23.ForeColor = colN
        ToolTip.SetToolTip(DayCell23, "")
        DayCell24.ForeColor = colN
        ToolTip.SetToolTip(DayCell24, "")
        DayCell25.ForeColor = colN
        ToolTip.SetToolTip(DayCell25, "")
        DayCell26.ForeColor = colN
        ToolTip.SetToolTip(DayCell26, "")
        DayCell27.ForeColor = colN
        ToolTip.SetToolTip(DayCell27, "")
        CalendarDay28.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay28, "")
        CalendarDay29.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay29, "")
        DayCell30.ForeColor = colN
        ToolTip.SetToolTip(DayCell30, "")
        DayCell31.ForeColor = colN
        ToolTip.SetToolTip(DayCell31, "")
        DayCell32.ForeColor = colN
        ToolTip.SetToolTip(DayCell32, "")
        DayCell33.ForeColor = colN
        ToolTip.SetToolTip(DayCell33, "")
        DayCell34.ForeColor = colN
        ToolTip.SetToolTip(DayCell34, "")
        CalendarDay35.ForeColor = colN
        ToolTip.SetToolTip(CalendarDay35, "")
        ' As in FeiertageSetzen1, the walk stops at DayCell36, so DayCell37 to DayCell41 keep
        ' their tooltip.
        DayCell36.ForeColor = colN
        ToolTip.SetToolTip(DayCell36, "")
    End Sub

    ''' <summary>
    ''' Opens the help form through FrmHelp.Show(), which displays it without blocking the calendar
    ''' form.
    ''' </summary>
    Private Sub BtHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtHelp.Click
        FrmHelp.Show()
    End Sub
End Class
