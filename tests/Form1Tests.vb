''' <summary>
''' The main window as the user sees it: Form1 is shown, its controls are clicked through their
''' Handles clauses and its labels are read.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so each test gets its own Form1.
    ''' </summary>
    Private ReadOnly f As New Form1

    Public Sub New()
        f.Show()
        ' DoEvents lets the pending window messages run before the first label is read.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes every open window, including help or editor windows that a test opened.
        AlleFensterSchliessen()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsTodayInBothCalendarsWithCountsOfOne()
        Assert.Equal("TageZählen", f.Text)
        Assert.Equal(N2Monat(Now.Month), f.LblMonat.Text)
        Assert.Equal(N2Monat(Now.Month), f.LblMonat1.Text)
        Assert.Equal(CStr(Now.Year), f.LblJahr.Text)
        Assert.Equal(CStr(Now.Year), f.LblJahr1.Text)
        For Each bRechts In {False, True}
            ' Exactly one gray-backed cell per calendar marks the picked day, and at start it is
            ' today.
            Dim gewaehlt = Zellen(f, bRechts).Single(Function(l) l.BackColor = Color.Gray)
            Assert.Equal(CStr(Now.Day), gewaehlt.Text)
        Next
        ' Weekday with Monday first gives 1 to 7, so adding 7 minus that lands on the first Sunday
        ' of the month. For example, a 1st that is a Wednesday (3) plus 4 days gives Sunday the
        ' 5th, the end of the first grid row. The first-row week label uses Monday-first,
        ' first-four-day week numbers.
        Dim ersterSonntag = New Date(Now.Year, Now.Month, 1).AddDays(7 - Weekday(New Date(Now.Year, Now.Month, 1), FirstDayOfWeek.Monday))
        Assert.Equal(CStr(DatePart(DateInterval.WeekOfYear, ersterSonntag, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)), f.WeekNumber1.Text)
        Assert.Equal("1", f.CalendarDaysLabel.Text)
        ' With today as both ends, the span is one calendar day. It is no working day if today is
        ' a holiday or a Saturday or Sunday (Weekday above 5).
        Assert.Equal(If(Feiertag(Now.Date) = 0 Or Weekday(Now, FirstDayOfWeek.Monday) > 5, "0", "1"), f.WorkdayCountLabel.Text)
        Assert.False(f.ShowDetailsCheckBox.Checked)
        ' At start the details are off, so the century buttons are hidden and LblDL6 is shown.
        Assert.False(f.Bt100Jz.Visible)
        Assert.True(f.LblDL6.Visible)
    End Sub

    <Fact>
    Public Sub DecemberGridHasWeekNumbersWeekendsAndHolidaysOfSchleswigHolstein()
        Gehe(f, False, 12, 2026)
        Dim z = Zellen(f, False)
        ' 1 December 2026 is a Tuesday, so the first row begins with Monday 30 November, drawn in
        ' gray.
        Assert.Equal({"30", "1", "2", "3", "4", "5", "6"}, z.Take(7).Select(Function(l) l.Text).ToArray())
        Assert.Equal(Color.Gray, z(0).ForeColor)
        ' The rows run from 30 November to 10 January; 28 December starts week 53 and 4 January
        ' starts week 1 of 2027.
        Assert.Equal({"49", "50", "51", "52", "53", "1"}, {f.WeekNumber1, f.WeekNumber2, f.WeekNumber3, f.WeekNumber4, f.WeekNumber5, f.WeekNumber6}.Select(Function(l) l.Text).ToArray())
        ' Saturday 5 December takes the color of the weekend legend label.
        Assert.Equal(f.WeekendLabel.BackColor, Tag(f, False, 5).ForeColor)
        ' 25 and 26 December are red with a named tooltip, while 24 December is black with no
        ' tooltip.
        Assert.Equal(Color.Red, Tag(f, False, 25).ForeColor)
        Assert.Equal("Weihnachtstag", f.ToolTip.GetToolTip(Tag(f, False, 25)))
        Assert.Equal(Color.Red, Tag(f, False, 26).ForeColor)
        Assert.Equal(Color.Black, Tag(f, False, 24).ForeColor)
        Assert.Equal("", f.ToolTip.GetToolTip(Tag(f, False, 24)))
    End Sub

    <Fact>
    Public Sub LeftNavigationWrapsTheYearStopsAt1583AndLeavesTheRightCalendar()
        Gehe(f, False, 12, 2026)
        Klick(f.NextMonthLabel)
        Assert.Equal({"Januar", "2027"}, {f.LblMonat.Text, f.LblJahr.Text})
        ' 1 January 2027 is a Friday, so the first row still belongs to week 53 of 2026.
        Assert.Equal({"53", "1", "2", "3", "4", "5"}, {f.WeekNumber1, f.WeekNumber2, f.WeekNumber3, f.WeekNumber4, f.WeekNumber5, f.WeekNumber6}.Select(Function(l) l.Text).ToArray())
        Klick(f.PreviousMonthLabel)
        Klick(f.PreviousMonthLabel)
        Assert.Equal({"November", "2026"}, {f.LblMonat.Text, f.LblJahr.Text})
        Klick(f.YearForwardLabel)
        Klick(f.Bt10Jv)
        Klick(f.Bt100Jv)
        ' 2026 + 1 + 10 + 100 = 2137, then 2137 - 10 - 1 = 2126.
        Assert.Equal("2137", f.LblJahr.Text)
        Klick(f.Bt10Jz)
        Klick(f.YearBackLabel)
        Assert.Equal("2126", f.LblJahr.Text)
        ' Six century steps from 2126 would pass below 1583, and the year goes no lower than 1583.
        For i = 1 To 6 : Klick(f.Bt100Jz) : Next
        Assert.Equal("1583", f.LblJahr.Text)
        ' At 1583, stepping back by a decade or a year leaves both the year and November
        ' unchanged.
        Klick(f.Bt10Jz)
        Klick(f.YearBackLabel)
        Assert.Equal({"November", "1583"}, {f.LblMonat.Text, f.LblJahr.Text})
        ' 1 November 1583 was a Tuesday in the Gregorian calendar.
        Assert.Equal("1", Zellen(f, False)(1).Text)
        ' The right calendar still shows today's month after all the left-hand steps.
        Assert.Equal({N2Monat(Now.Month), CStr(Now.Year)}, {f.LblMonat1.Text, f.LblJahr1.Text})
    End Sub

    <Fact>
    Public Sub RightNavigationMovesOnlyTheRightCalendar()
        Gehe(f, True, 1, 2027)
        Klick(f.PreviousMonthLabelTwo)
        Assert.Equal({"Dezember", "2026"}, {f.LblMonat1.Text, f.LblJahr1.Text})
        ' December 2026 starts in week 49.
        Assert.Equal("49", f.WeekLabelOne.Text)
        Klick(f.NextMonthLabelTwo)
        Klick(f.NextMonthLabelTwo)
        Assert.Equal({"Februar", "2027"}, {f.LblMonat1.Text, f.LblJahr1.Text})
        Klick(f.YearForwardLabelTwo)
        Klick(f.Bt10Jv1)
        Klick(f.Bt100Jv1)
        Klick(f.Bt10Jz1)
        Klick(f.YearBackLabelTwo)
        ' From February 2027: +1, +10, +100, -10, -1 gives 2127.
        Assert.Equal("2127", f.LblJahr1.Text)
        For i = 1 To 6 : Klick(f.Bt100Jz1) : Next
        Assert.Equal("1583", f.LblJahr1.Text)
        Gehe(f, True, 1, 1583)
        ' Stepping back from January 1583 stays in January 1583.
        Klick(f.PreviousMonthLabelTwo)
        Assert.Equal({"Januar", "1583"}, {f.LblMonat1.Text, f.LblJahr1.Text})
        ' The left calendar still shows today's month.
        Assert.Equal({N2Monat(Now.Month), CStr(Now.Year)}, {f.LblMonat.Text, f.LblJahr.Text})
    End Sub

    <Fact>
    Public Sub DetailsShowsAndHidesTheDecadeAndCenturyButtons()
        Dim knoepfe = {f.Bt10Jz, f.Bt100Jz, f.Bt10Jv, f.Bt100Jv, f.Bt10Jz1, f.Bt100Jz1, f.Bt10Jv1, f.Bt100Jv1}
        ' Checking the box shows all eight decade and century buttons and hides LblDL6; unchecking
        ' reverses both.
        f.ShowDetailsCheckBox.Checked = True
        Assert.All(knoepfe, Sub(b) Assert.True(b.Visible))
        Assert.False(f.LblDL6.Visible)
        f.ShowDetailsCheckBox.Checked = False
        Assert.All(knoepfe, Sub(b) Assert.False(b.Visible))
        Assert.True(f.LblDL6.Visible)
    End Sub

    <Fact>
    Public Sub PickingTwoDaysCountsCalendarAndWorkingDaysInEitherOrder()
        Gehe(f, False, 12, 2026)
        Gehe(f, True, 12, 2026)
        Klick(Tag(f, False, 1))
        ' One picked day alone gives no count.
        Assert.Equal("", f.CalendarDaysLabel.Text)
        Klick(Tag(f, True, 31))
        ' Both ends count: 1 to 31 December is 31 days. Of its 23 weekdays, only Friday 25
        ' December is a holiday, leaving 22.
        Assert.Equal({"31", "22"}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
        Klick(Tag(f, False, 31))
        ' Picking the later day first gives the same counts.
        Klick(Tag(f, True, 1))
        Assert.Equal({"31", "22"}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
        ' A grey day of the neighbouring month picks nothing.
        Klick(Zellen(f, True)(0))
        Assert.Equal({"", ""}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
        ' The gray click also clears the marked day in the right calendar.
        Assert.False(Zellen(f, True).Any(Function(l) l.BackColor = Color.Gray))
        ' The two days may lie in different months and years.
        Klick(Tag(f, False, 31))
        Klick(f.NextMonthLabelTwo)
        Klick(Tag(f, True, 8))
        ' 31 December 2026 to 8 January 2027 is 9 days. The working days are 31 December and 4 to
        ' 8 January, since Friday 1 January is a holiday, giving 6.
        Assert.Equal({"9", "6"}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
    End Sub

    <Fact>
    Public Sub ChoosingARegionRedrawsBothCalendarsAndRecounts()
        Gehe(f, False, 1, 2027)
        Gehe(f, True, 1, 2027)
        Klick(Tag(f, False, 1))
        Klick(Tag(f, True, 8))
        ' 1 to 8 January 2027 has 5 working days in Schleswig-Holstein: 4 to 8 January.
        Assert.Equal({"8", "5"}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
        f.CbLand.SelectedItem = "D-BY  Bayern"
        For Each bRechts In {False, True}
            Assert.Equal(Color.Red, Tag(f, bRechts, 6).ForeColor)
            Assert.Equal("Heilige Drei Könige", f.ToolTip.GetToolTip(Tag(f, bRechts, 6)))
        Next
        ' The counts of the old region are cleared; picking the days again counts with the new one.
        Assert.Equal({"", ""}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
        Klick(Tag(f, False, 1))
        Klick(Tag(f, True, 8))
        ' In Bayern, Wednesday 6 January is also a holiday, so the same days give 4.
        Assert.Equal({"8", "4"}, {f.CalendarDaysLabel.Text, f.WorkdayCountLabel.Text})
        f.CbLand.SelectedItem = "D-SH  Schleswig-Holstein"
        ' Switching back to Schleswig-Holstein removes the color and the tooltip again.
        Assert.Equal(Color.Black, Tag(f, True, 6).ForeColor)
        Assert.Equal("", f.ToolTip.GetToolTip(Tag(f, True, 6)))
    End Sub

    <Fact>
    Public Sub InfoOpensTheHelpWindowWithItsText()
        Klick(f.BtHelp)
        ' The help window opens as a separate form, and Single requires exactly one.
        Dim hilfe = Application.OpenForms.OfType(Of FrmHelp).Single()
        Assert.Contains("Arbeitstage", hilfe.TextBox1.Text)
        Assert.Contains("Feiertage für ein Jahr editieren", hilfe.TextBox1.Text)
    End Sub

End Class
