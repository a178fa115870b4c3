Partial Module ModMain

    'Array für Feiertage einlesen
    Public arrFeier(366, 2) As String
    'Array für Feiertage ausgeben
    Public FeiertageIntoArray() As Object
    'temporäre Variablen
    Public RowIndex As Integer
    Public ColumnIndex As Integer
    Public TitleText As String
    Public sLand As String  'Kurzname für das Land (zweistelliges Kennzeichen mit dem Suffix)
    Public sLandK As String 'voller Landname
    Public iJahr As Integer
    Public sMonat As String
    Public CalendarWeek2 As Integer
    Public LineText As String
    Public sPfad As String = Application.StartupPath 'Pfad, in dem die Programmdatei liegt
    Public sDateiF As String 'Dateiname für die Feiertage

    Public bolAktTag As Boolean = False 'wird auf True gesetzt, wenn aktueller Tag vorhanden ist
    Public bolAktTag1 As Boolean = False 'wird auf True gesetzt, wenn aktueller Tag vorhanden ist

    ''' <summary>
    ''' Returns Nothing when no row matches the date.
    ''' </summary>
    Public Function FeiertagsNameAusArray(ByVal dDatum As Date) As String
        On Error GoTo EH
        'feststellen, ob datum Feiertag ist und ob Name zurückgegeben werden soll
        Dim iT, iM, iJ As Integer ' Deklaration der temporären Variablen
        ' Row 0 is skipped. The shared RowIndex is left at the matching row, or past 366 when
        ' nothing matches.
        For RowIndex = 1 To 366
            ' An empty or unparsable date field raises an error and ends the whole search with an
            ' empty result, so rows after it are never checked.
            iT = CInt(Mid(arrFeier(RowIndex, 0), 1, 2))
            iM = CInt(Mid(arrFeier(RowIndex, 0), 4, 2))
            iJ = CInt(Mid(arrFeier(RowIndex, 0), 7, 4))
            If dDatum = DateSerial(iJ, iM, iT) Then
                'gefunden
                FeiertagsNameAusArray = Trim(arrFeier(RowIndex, 1)) ' Trim hinzugefügt, falls Leerzeichen am Ende
                ' The first matching row wins, and later duplicates are ignored.
                Exit For 'rausspringen
            End If
        Next RowIndex
        Exit Function
EH:     FeiertagsNameAusArray = ""
    End Function

    Public Function FirstDayOfMonth(ByVal dDatum As Date) As Integer
        ' Ermittelt die Tagesnummer des Monatsersten im Kalenderjahr
        ' Zurückgegeben wird die Tagesnummer (normalerweise ab Tag 1)
        Dim iDiff As Integer = 0
        ' Leap years push every month from March on by one day: 1 March is day 31+28+1 = 60, or 61
        ' in a leap year.
        If Date.IsLeapYear(dDatum.Year) Then iDiff = 1 Else iDiff = 0
        Select Case dDatum.Month
            Case 1 : Return 1
            Case 2 : Return 32
            Case 3 : Return 60 + iDiff
            Case 4 : Return 91 + iDiff
            Case 5 : Return 121 + iDiff
            Case 6 : Return 152 + iDiff
            Case 7 : Return 182 + iDiff
            Case 8 : Return 213 + iDiff
            Case 9 : Return 244 + iDiff
            Case 10 : Return 274 + iDiff
            Case 11 : Return 305 + iDiff
            Case 12 : Return 335 + iDiff
            Case Else : Return 0
        End Select
    End Function

    Public Function TagNrToDatum(ByVal iTag As Integer, ByVal iJahr As Integer, ByVal iMonat As Integer) As Date
        Return DateSerial(iJahr, iMonat, 1 + iTag - 1)
    End Function

    ''' <summary>
    ''' Returns 0 when dDatum is a public holiday of the region in sLand, otherwise 1, and sets
    ''' TitleText to the holiday's name or to "". The region code is the text of sLand before its
    ''' first blank, so "D-SH  Schleswig-Holstein" gives "D-SH". Unknown codes have no holidays.
    ''' </summary>
    Public Function Feiertag(ByVal dDatum As Date) As Integer
        Dim sKz As String = Split(Trim(sLand & ""), " ")(0)
        Dim oKalender As IPublicHolidays = Nothing
        Dim eLand As GermanPublicHoliday.States
        Dim eKanton As SwitzerlandPublicHoliday.Cantons
        TitleText = ""
        Select Case sKz
            Case "D-B" : oKalender = New GermanPublicHoliday With {.State = GermanPublicHoliday.States.BE}
            Case "D-BYA"
                If dDatum.Month = 8 And dDatum.Day = 8 Then TitleText = "Augsburger Friedensfest" : Return 0
                oKalender = New GermanPublicHoliday With {.State = GermanPublicHoliday.States.BY}
            Case "B" : oKalender = New BelgiumPublicHoliday
            Case "CZ" : oKalender = New CzechRepublicPublicHoliday
            Case "DK" : oKalender = New DenmarkPublicHoliday
            Case "EE" : oKalender = New EstoniaPublicHoliday
            Case "F" : oKalender = New FrancePublicHoliday
            Case "FI" : oKalender = New FinlandPublicHoliday
            Case "GB" : oKalender = New UKBankHoliday
            Case "HU" : oKalender = New HungaryPublicHoliday
            Case "IE" : oKalender = New IrelandPublicHoliday
            Case "L" : oKalender = New LuxembourgPublicHoliday
            Case "LT" : oKalender = New LithuaniaPublicHoliday
            Case "LV" : oKalender = New LatviaPublicHoliday
            Case "N" : oKalender = New NorwayPublicHoliday
            Case "NL" : oKalender = New DutchPublicHoliday
            Case "PL" : oKalender = New PolandPublicHoliday
            Case "S" : oKalender = New SwedenPublicHoliday
            Case "FL"
                TitleText = FeiertagFL(dDatum)
                If TitleText <> "" Then Return 0
            Case Else
                If sKz Like "D-*" AndAlso [Enum].TryParse(Mid(sKz, 3), eLand) Then
                    oKalender = New GermanPublicHoliday With {.State = eLand}
                ElseIf sKz Like "A-*" Then
                    oKalender = New AustriaPublicHoliday
                ElseIf sKz Like "CH-*" AndAlso [Enum].TryParse(Mid(sKz, 4), eKanton) Then
                    oKalender = New SwitzerlandPublicHoliday With {.Canton = eKanton}
                End If
        End Select
        If oKalender IsNot Nothing AndAlso oKalender.IsPublicHoliday(dDatum.Date) Then
            For Each oTag As Holiday In oKalender.PublicHolidaysInformation(dDatum.Year)
                If oTag.ObservedDate = dDatum.Date OrElse oTag.HolidayDate = dDatum.Date Then
                    TitleText = oTag.GetName(New CultureInfo("de-DE"))
                    Exit For
                End If
            Next
            Return 0
        End If
        Return 1
    End Function

    ' Liechtenstein: kein Kalender im Paket PublicHoliday, die Oster-Feiertage kommen aus dem der Schweiz.
    Private Function FeiertagFL(ByVal dDatum As Date) As String
        Dim iJ As Integer = dDatum.Year
        Select Case Format(dDatum, "d.M.")
            Case "1.1." : Return "Neujahr"
            Case "2.1." : Return "Berchtoldstag"
            Case "6.1." : Return "Heilige Drei Könige"
            Case "2.2." : Return "Mariä Lichtmess"
            Case "19.3." : Return "Josefstag"
            Case "1.5." : Return "Tag der Arbeit"
            Case "15.8." : Return "Staatsfeiertag"
            Case "8.9." : Return "Mariä Geburt"
            Case "1.11." : Return "Allerheiligen"
            Case "8.12." : Return "Mariä Empfängnis"
            Case "25.12." : Return "Weihnachten"
            Case "26.12." : Return "Stephanstag"
        End Select
        Select Case dDatum.Date
            Case SwitzerlandPublicHoliday.GoodFriday(iJ) : Return "Karfreitag"
            Case SwitzerlandPublicHoliday.EasterMonday(iJ) : Return "Ostermontag"
            Case SwitzerlandPublicHoliday.Ascension(iJ) : Return "Auffahrt"
            Case SwitzerlandPublicHoliday.WhitMonday(iJ) : Return "Pfingstmontag"
            Case SwitzerlandPublicHoliday.CorpusChristi(iJ) : Return "Fronleichnam"
        End Select
        Return ""
    End Function

End Module
