Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler from here through T41_Click does the same thing for a cell of the first month
    ''' grid. It clears both result labels, passes the cell's Tag to AktTagSetzen, and recomputes
    ''' only when both grids have a picked day. The handlers share no code, so a change to this
    ''' pattern must be copied into every one of them.
    ''' </summary>
    Private Sub T3_Click(sender As Object, e As EventArgs) Handles DayCell310.Click
        ' Both labels are cleared before the new day is stored. This means a count from an earlier
        ' pair of days never stays on screen when the recomputation below is skipped.
        WorkdayCountLabel.Text = ""
        ' Clearing comes before the conversion below, so a click whose Tag fails to convert still
        ' leaves both labels blank. The exception then ends the handler before AktTagSetzen runs,
        ' so that click changes no stored day.
        CalendarDaysLabel.Text = ""
        ' The day is identified by the cell's Tag, not its visible text. CInt turns a Tag of
        ' Nothing into 0 and throws InvalidCastException for a Tag string that is not numeric.
        ' Every cell wired to these handlers therefore needs a numeric Tag.
        AktTagSetzen(CInt(DayCell310.Tag))
        ' The flags are read after AktTagSetzen has run, so the click that completes the pair
        ' produces the counts at once. Until then the click only stores the day and the labels
        ' stay empty.
        If bolAktTag And bolAktTag1 Then
            ' Both counts are recomputed on every click that passes the check, even when only one
            ' of the two picked days changed.
            KalendertageBerechnen()
            ' In every handler of this file KalendertageBerechnen runs before
            ' ArbeitstageBerechnen. If the first call throws, the second is never reached for that
            ' click, and the exception leaves the handler like any other unhandled error in a
            ' Windows Forms event.
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Handler numbers and control names do not line up one to one. T4_Click is wired to DayCell42,
    ''' while DayCell4 is wired to T4a_Click and feeds the second grid. When rewiring a cell, go by
    ''' the setter its handler calls, not by the control's name.
    ''' </summary>
    Private Sub T4_Click(sender As Object, e As EventArgs) Handles DayCell42.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' The Tag is read from the DayCell42 field named here, and sender is never read. If
        ' another control were added to this Handles clause, a click on it would still store
        ' DayCell42's Tag. The field that is read and the Handles clause must therefore name the
        ' same control.
        AktTagSetzen(CInt(DayCell42.Tag))
        ' VB's And evaluates both operands every time, unlike AndAlso. With two Boolean flags it
        ' gives True only when both are True, so a single True flag skips both calls below.
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' T5_Click listens to DayCell52, while the name DayCell5 belongs to a second-grid cell handled
    ''' by T5a_Click. A trailing 2 marks many first-grid names, from DayCell42 through DayCell412,
    ''' but not all of them.
    ''' </summary>
    Private Sub T5_Click(sender As Object, e As EventArgs) Handles DayCell52.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' CInt rounds a fractional numeric Tag to the nearest integer and sends halves to the even
        ' neighbour. A Double Tag of 4.5 arrives as 4 and one of 5.5 arrives as 6. A whole-number
        ' Tag passes through unchanged.
        AktTagSetzen(CInt(DayCell52.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T6_Click(sender As Object, e As EventArgs) Handles DayCell62.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' A numeric Tag outside the Integer range, such as the string "3000000000", makes CInt
        ' throw OverflowException rather than InvalidCastException. The outcome is the same: the
        ' labels are already blank and the setter is not called.
        AktTagSetzen(CInt(DayCell62.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell7 is a first-grid cell and is handled here. CalendarDay7, the second-grid cell with
    ''' the same number, is handled by T7a_Click. The DayCell prefix appears in both grids, so a
    ''' control's prefix alone does not tell which grid its day goes to.
    ''' </summary>
    Private Sub T7_Click(sender As Object, e As EventArgs) Handles DayCell7.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' A Tag holding an empty string counts as non-numeric text, so CInt throws for it just as
        ' it would for a word. Only a Tag left at Nothing gets through to the setter, and it
        ' arrives as 0.
        AktTagSetzen(CInt(DayCell7.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause and the Tag read both name DayCell8 directly. Renaming that control
    ''' therefore means updating both places in this handler.
    ''' </summary>
    Private Sub T8_Click(sender As Object, e As EventArgs) Handles DayCell8.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell8.Tag))
        ' A second click on a cell that is already picked repeats the whole sequence. Both labels
        ' are blanked, the same value goes to AktTagSetzen again and, if both flags then hold,
        ' both counts are computed afresh.
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T9_Click(sender As Object, e As EventArgs) Handles DayCell92.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell92.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T10_Click(sender As Object, e As EventArgs) Handles DayCell102.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' A Boolean Tag would not throw. CInt turns True into -1 and False into 0, and that value
        ' reaches AktTagSetzen like any day number.
        AktTagSetzen(CInt(DayCell102.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T11_Click(sender As Object, e As EventArgs) Handles DayCell112.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell112.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T12_Click(sender As Object, e As EventArgs) Handles DayCell122.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell122.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T13_Click(sender As Object, e As EventArgs) Handles DayCell132.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell132.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell14 here and CalendarDay14 under T14a_Click form another pair at the same number. The
    ''' same split holds at 7, 8, 15, 21, 22, 28, 29 and 35: the first-grid control is DayCell plus
    ''' the bare number, and the second-grid control uses the CalendarDay prefix.
    ''' </summary>
    Private Sub T14_Click(sender As Object, e As EventArgs) Handles DayCell14.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell14.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T15_Click(sender As Object, e As EventArgs) Handles DayCell15.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell15.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' The Tag value, not the handler or the control name, is what reaches the setter. Two cells
    ''' sharing a Tag therefore store the same day even though their handlers differ.
    ''' </summary>
    Private Sub T16_Click(sender As Object, e As EventArgs) Handles DayCell162.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell162.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T17_Click(sender As Object, e As EventArgs) Handles DayCell172.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell172.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause alone ties this handler to DayCell182. If that control is renamed or
    ''' loses its WithEvents field without this clause being updated, the build fails rather than
    ''' the click being silently dropped.
    ''' </summary>
    Private Sub T18_Click(sender As Object, e As EventArgs) Handles DayCell182.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell182.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T19_Click(sender As Object, e As EventArgs) Handles DayCell192.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell192.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T20_Click(sender As Object, e As EventArgs) Handles DayCell202.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell202.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' The labels are cleared on every path before the flag test. After any click, only code run
    ''' during that same click can have written new text into them.
    ''' </summary>
    Private Sub T21_Click(sender As Object, e As EventArgs) Handles DayCell21.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell21.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T22_Click(sender As Object, e As EventArgs) Handles DayCell22.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell22.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Neither computation takes an argument. The days they work from therefore come from whatever
    ''' state the setters left behind, not directly from this handler's Tag.
    ''' </summary>
    Private Sub T23_Click(sender As Object, e As EventArgs) Handles DayCell232.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell232.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T24_Click(sender As Object, e As EventArgs) Handles DayCell242.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell242.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T25_Click(sender As Object, e As EventArgs) Handles DayCell252.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell252.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Every handler here repeats the same statements. Within this file, a text search for
    ''' "AktTagSetzen(" finds every first-grid call site and a search for "AktTagSetzen1(" finds
    ''' every second-grid one.
    ''' </summary>
    Private Sub T26_Click(sender As Object, e As EventArgs) Handles DayCell262.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell262.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Windows Forms raises Click on the form's UI thread. The calls made here run on that thread
    ''' as well and may touch controls without marshalling.
    ''' </summary>
    Private Sub T27_Click(sender As Object, e As EventArgs) Handles DayCell272.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell272.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T28_Click(sender As Object, e As EventArgs) Handles DayCell28.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell28.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T29_Click(sender As Object, e As EventArgs) Handles DayCell29.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell29.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T30_Click(sender As Object, e As EventArgs) Handles DayCell302.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell302.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell312 drives T31_Click in the first grid and DayCell31 drives T31a_Click in the second.
    ''' DayCell310, one digit longer, drives T3_Click, so names this close must be checked digit by
    ''' digit when rewiring.
    ''' </summary>
    Private Sub T31_Click(sender As Object, e As EventArgs) Handles DayCell312.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell312.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T32_Click(sender As Object, e As EventArgs) Handles DayCell322.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell322.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T33_Click(sender As Object, e As EventArgs) Handles DayCell332.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell332.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T34_Click(sender As Object, e As EventArgs) Handles DayCell342.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell342.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T35_Click(sender As Object, e As EventArgs) Handles DayCell35.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell35.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T36_Click(sender As Object, e As EventArgs) Handles DayCell362.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell362.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T37_Click(sender As Object, e As EventArgs) Handles DayCell372.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell372.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T38_Click(sender As Object, e As EventArgs) Handles DayCell382.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell382.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T39_Click(sender As Object, e As EventArgs) Handles DayCell392.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell392.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T40_Click(sender As Object, e As EventArgs) Handles DayCell402.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell402.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell412 is wired to T41_Click, the last first-grid handler in this file. Its second-grid
    ''' counterpart, DayCell41, is wired to T41a_Click.
    ''' </summary>
    Private Sub T41_Click(sender As Object, e As EventArgs) Handles DayCell412.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell412.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Each handler from here to the end does the same thing for a cell of the second month grid.
    ''' The only difference is that the Tag goes to AktTagSetzen1 instead of AktTagSetzen. Calling
    ''' the wrong setter in a handler would hand the day to the other grid's selection.
    ''' </summary>
    Private Sub T0a_Click(sender As Object, e As EventArgs) Handles CalendarDay0.Click
        ' As in the first grid, the labels are emptied before the day is stored, so no count from
        ' an earlier pair of days stays visible.
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' The same Tag rule applies here: Nothing becomes 0, and a Tag that is not numeric throws
        ' before AktTagSetzen1 is reached.
        AktTagSetzen1(CInt(CalendarDay0.Tag))
        ' The counts appear only when both grids hold a picked day. A pick in this grid alone
        ' leaves both labels empty.
        If bolAktTag And bolAktTag1 Then
            ' The two calls run in the same order as in the first grid's handlers. The same
            ' sequence therefore follows whichever grid receives the click that completes the
            ' pair.
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' The second grid's handlers run from T0a_Click to T41a_Click, 42 in all, and each is wired to
    ''' exactly one control.
    ''' </summary>
    Private Sub T1a_Click(sender As Object, e As EventArgs) Handles CalendarDay1.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay1.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell2 through DayCell6 belong to this second grid. The same prefix with a trailing 2, as
    ''' in DayCell42 to DayCell62, marks the first-grid cells with the same numbers.
    ''' </summary>
    Private Sub T2a_Click(sender As Object, e As EventArgs) Handles DayCell2.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell2.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T3a_Click(sender As Object, e As EventArgs) Handles DayCell3.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell3.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T4a_Click(sender As Object, e As EventArgs) Handles DayCell4.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell4.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Each second-grid handler passes a single Integer to AktTagSetzen1. A change to that method's
    ''' parameter therefore means editing all 42 call sites in this file.
    ''' </summary>
    Private Sub T5a_Click(sender As Object, e As EventArgs) Handles DayCell5.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell5.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T6a_Click(sender As Object, e As EventArgs) Handles DayCell6.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell6.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T7a_Click(sender As Object, e As EventArgs) Handles CalendarDay7.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay7.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T8a_Click(sender As Object, e As EventArgs) Handles CalendarDay8.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay8.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T9a_Click(sender As Object, e As EventArgs) Handles DayCell9.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell9.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T10a_Click(sender As Object, e As EventArgs) Handles DayCell10.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell10.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T11a_Click(sender As Object, e As EventArgs) Handles DayCell11.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell11.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T12a_Click(sender As Object, e As EventArgs) Handles DayCell12.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell12.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T13a_Click(sender As Object, e As EventArgs) Handles DayCell13.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell13.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' CalendarDay14 is the second-grid cell for number 14. DayCell14, with the other prefix, feeds
    ''' T14_Click in the first grid.
    ''' </summary>
    Private Sub T14a_Click(sender As Object, e As EventArgs) Handles CalendarDay14.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay14.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T15a_Click(sender As Object, e As EventArgs) Handles CalendarDay15.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay15.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T16a_Click(sender As Object, e As EventArgs) Handles DayCell16.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell16.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' Second-grid handlers never call AktTagSetzen. Among the handlers in this file, only the
    ''' first grid's can change what AktTagSetzen stores.
    ''' </summary>
    Private Sub T17a_Click(sender As Object, e As EventArgs) Handles DayCell17.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell17.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T18a_Click(sender As Object, e As EventArgs) Handles DayCell18.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell18.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T19a_Click(sender As Object, e As EventArgs) Handles DayCell19.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell19.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T20a_Click(sender As Object, e As EventArgs) Handles DayCell20.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell20.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T21a_Click(sender As Object, e As EventArgs) Handles CalendarDay21.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay21.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T22a_Click(sender As Object, e As EventArgs) Handles CalendarDay22.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay22.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T23a_Click(sender As Object, e As EventArgs) Handles DayCell23.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell23.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T24a_Click(sender As Object, e As EventArgs) Handles DayCell24.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell24.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T25a_Click(sender As Object, e As EventArgs) Handles DayCell25.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell25.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub


    ''' <summary>
    ''' DayCell26 here pairs with DayCell262 under T26_Click. As with every such pair, the Tag set
    ''' on each cell decides the stored day, not the number shared by the two names.
    ''' </summary>
    Private Sub T26a_Click(sender As Object, e As EventArgs) Handles DayCell26.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell26.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T27a_Click(sender As Object, e As EventArgs) Handles DayCell27.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell27.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' CalendarDay28, handled here, and CalendarDay29, handled below, are second-grid cells. The
    ''' names DayCell28 and DayCell29 belong to the first-grid handlers T28_Click and T29_Click.
    ''' </summary>
    Private Sub T28a_Click(sender As Object, e As EventArgs) Handles CalendarDay28.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay28.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T29a_Click(sender As Object, e As EventArgs) Handles CalendarDay29.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay29.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T30a_Click(sender As Object, e As EventArgs) Handles DayCell30.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell30.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T31a_Click(sender As Object, e As EventArgs) Handles DayCell31.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell31.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T32a_Click(sender As Object, e As EventArgs) Handles DayCell32.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell32.Tag))
        ' The counts are computed only when both days are picked, the same as in every other
        ' handler.
        If bolAktTag And bolAktTag1 Then
            ' No statement runs between the outer check and this one. This test sees the same two
            ' values and adds no further condition.
            If bolAktTag And bolAktTag1 Then
                KalendertageBerechnen()
                ArbeitstageBerechnen()
            End If
        End If
    End Sub

    ''' <summary>
    ''' From here on the handlers return to a single check. A change to the condition must therefore
    ''' be made in each handler, and in both checks of T32a_Click.
    ''' </summary>
    Private Sub T33a_Click(sender As Object, e As EventArgs) Handles DayCell33.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell33.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell34 here and DayCell342 under T34_Click differ only by the trailing 2. That is the
    ''' most common way this file tells second-grid names from first-grid ones.
    ''' </summary>
    Private Sub T34a_Click(sender As Object, e As EventArgs) Handles DayCell34.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell34.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T35a_Click(sender As Object, e As EventArgs) Handles CalendarDay35.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(CalendarDay35.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell36 to DayCell41 close this grid. Their first-grid counterparts are DayCell362 to
    ''' DayCell412, under T36_Click to T41_Click.
    ''' </summary>
    Private Sub T36a_Click(sender As Object, e As EventArgs) Handles DayCell36.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell36.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T37a_Click(sender As Object, e As EventArgs) Handles DayCell37.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell37.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T38a_Click(sender As Object, e As EventArgs) Handles DayCell38.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell38.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T39a_Click(sender As Object, e As EventArgs) Handles DayCell39.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' A cell whose Tag was never set sends 0 through this call. AktTagSetzen1 cannot tell that
        ' apart from a cell whose Tag really is 0.
        AktTagSetzen1(CInt(DayCell39.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    Private Sub T40a_Click(sender As Object, e As EventArgs) Handles DayCell40.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell40.Tag))
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub

    ''' <summary>
    ''' DayCell41 is the last second-grid cell and pairs with DayCell412 under T41_Click.
    ''' </summary>
    Private Sub T41a_Click(sender As Object, e As EventArgs) Handles DayCell41.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen1(CInt(DayCell41.Tag))
        ' Nothing in these handlers resets either flag. Once both are set, every later click in
        ' either grid recomputes both counts unless a setter clears a flag itself.
        If bolAktTag And bolAktTag1 Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
End Class
