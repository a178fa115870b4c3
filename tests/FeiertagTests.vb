''' <summary>
''' ModMain.Feiertag answers 0 and names the holiday for the region in sLand, one region family a row.
''' </summary>
Public Class FeiertagTests

    ''' <summary>
    ''' Each row sets a region and a date. An empty expected name means the date is no holiday
    ''' there, so Feiertag must answer 1 and leave TitleText empty. For example, 8 August is a
    ''' holiday for the Augsburg region but not for plain Bayern.
    ''' </summary>
    <Theory>
    <InlineData("D-SH  Schleswig-Holstein", "25.12.2026", "Weihnachtstag")>
    <InlineData("D-SH  Schleswig-Holstein", "06.01.2026", "")>
    <InlineData("D-B  Berlin", "08.03.2026", "Weltfrauentag")>
    <InlineData("D-BYA  Bayern, nur Stadt Augsburg", "08.08.2026", "Augsburger Friedensfest")>
    <InlineData("D-BYA  Bayern, nur Stadt Augsburg", "04.06.2026", "Fronleichnam")>
    <InlineData("D-BY  Bayern", "08.08.2026", "")>
    <InlineData("A-T  Tirol", "26.10.2026", "Nationalfeiertag")>
    <InlineData("CH-GE  Genf", "10.09.2026", "Genfer Bettag")>
    <InlineData("CH-ZH  Zürich", "10.09.2026", "")>
    <InlineData("GB  -United Kingdom", "28.12.2026", "Zweiter Weihnachtsfeiertag")>
    <InlineData("FL  -Liechtenstein", "02.02.2026", "Mariä Lichtmess")>
    <InlineData("FL  -Liechtenstein", "04.06.2026", "Fronleichnam")>
    <InlineData("FL  -Liechtenstein", "03.06.2026", "")>
    <InlineData("", "25.12.2026", "")>
    <InlineData("XY  -Unbekannt", "25.12.2026", "")>
    Public Sub HolidayOfTheRegionIsZeroWithItsName(ByVal sRegion As String, ByVal sDatum As String, ByVal sName As String)
        ' Feiertag reads the region from the module field sLand, so it is set before the call.
        sLand = sRegion
        Assert.Equal(If(sName = "", 1, 0), Feiertag(Date.ParseExact(sDatum, "dd.MM.yyyy", Nothing)))
        ' TitleText is read after the call, because Feiertag leaves the name there.
        Assert.Equal(sName, TitleText)
    End Sub

    <Fact>
    Public Sub EveryRegionOfTheListHasItsNewYear()
        Dim ed As New frmFeiertage
        ' The regions come from the editor's own combo box, so every region the user can choose
        ' must know 1 January.
        For Each sRegion As String In ed.cbLand.Items
            sLand = sRegion
            Assert.True(Feiertag(New Date(2027, 1, 1)) = 0, sRegion)
            Assert.NotEqual("", TitleText)
        Next
        ed.Dispose()
    End Sub

    <Fact>
    Public Sub DayOfAMonthIsThatDateInCommonAndLeapYears()
        ' Day 5 of month 3 is 5 March in both years, so the leap day of 2024 does not shift the
        ' count.
        Assert.Equal(New Date(2025, 3, 5), TagNrToDatum(5, 2025, 3))
        Assert.Equal(New Date(2024, 3, 5), TagNrToDatum(5, 2024, 3))
    End Sub

End Class
