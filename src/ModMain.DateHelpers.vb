' Converts between dates and German calendar text: weekday and month names, month numbers, region
' codes to display labels, and calendar weeks. CalendarWeek finds the Monday of a given week from
' the rule that 4 January lies in week 1. DateToWeek builds on it to turn a date into a
' year-plus-week string, moving dates near the turn of the year into the neighbouring year.
' CalendarWeek also writes the year it used into the shared iJahr. WeekdayFromIndex maps an index
' to a day counted from 1 January and names it through WoTaName.
Partial Module ModMain

    '-------------------------------------------------------
    Public Function WoTaName(ByVal Datum As Date) As String
        ' DayOfWeek counts Sunday as 0 and Saturday as 6, so Sunday is listed last but is matched
        ' by 0.
        Select Case Datum.DayOfWeek
            Case 1 : WoTaName = "Montag"
            Case 2 : WoTaName = "Dienstag"
            Case 3 : WoTaName = "Mittwoch"
            Case 4 : WoTaName = "Donnerstag"
            Case 5 : WoTaName = "Freitag"
            Case 6 : WoTaName = "Samstag"
            Case 0 : WoTaName = "Sonntag"
            Case Else : WoTaName = ""
        End Select
    End Function

    '-------------------------------------------------------
    Public Function N2Monat(ByVal iNr As Integer) As String

        ' A number outside 1 to 12 matches no case, so the result stays Nothing; NameOfMonth
        ' returns an empty string instead.
        Select Case iNr
            Case 1 : N2Monat = "Januar"
            Case 2 : N2Monat = "Februar"
            Case 3 : N2Monat = "März"
            Case 4 : N2Monat = "April"
            Case 5 : N2Monat = "Mai"
            Case 6 : N2Monat = "Juni"
            Case 7 : N2Monat = "Juli"
            Case 8 : N2Monat = "August"
            Case 9 : N2Monat = "September"
            Case 10 : N2Monat = "Oktober"
            Case 11 : N2Monat = "November"
            Case 12 : N2Monat = "Dezember"

        End Select

    End Function

    '-------------------------------------------------------
    Public Function Monat2N(ByVal sMonat As String) As Integer

        ' This is the inverse of N2Monat: only the exact German spellings match, and anything else
        ' leaves the default result 0.
        Select Case sMonat
            Case "Januar" : Monat2N = 1
            Case "Februar" : Monat2N = 2
            Case "März" : Monat2N = 3
            Case "April" : Monat2N = 4
            Case "Mai" : Monat2N = 5
            Case "Juni" : Monat2N = 6
            Case "Juli" : Monat2N = 7
            Case "August" : Monat2N = 8
            Case "September" : Monat2N = 9
            Case "Oktober" : Monat2N = 10
            Case "November" : Monat2N = 11
            Case "Dezember" : Monat2N = 12

        End Select

    End Function

    '-------------------------------------------------------
    Public Function DateToWeek(ByVal dDate As Date) As String

        'hier die Frage, ob die Woche im richtigen Jahr liegt?
        '-----------------------------------------------------

        ' Montag der 1. Kalenderwoche
        Dim dFirstMonday As Date = CalendarWeek(1, dDate.Year)
        ' This is the Monday of week 1 of the following year, so late-December dates from this day
        ' on belong to that year's week 1.
        Dim dNextFirstMonday As Date = CalendarWeek(1, dDate.Year + 1)
        ' The result is the year followed by a two-digit week, for example 30 Dec 2024 is on or
        ' after Monday 30 Dec 2024 (week 1 of 2025), which gives "202501".
        If dDate >= dNextFirstMonday Then
            Return CStr(dDate.Year + 1) & "01"
        ElseIf dDate < dFirstMonday Then
            ' Dates before this year's first Monday belong to the last week of the previous year.
            ' 28 December always lies in that last week, so DatePart with a Monday start and the
            ' four-day rule gives its number, for example 1 Jan 2021 gives "202053".
            Return CStr(dDate.Year - 1) & DatePart(DateInterval.WeekOfYear,
                    New DateTime(dDate.Year - 1, 12, 28),
                    FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)

        Else
            ' This counts whole weeks since the first Monday, adds one and pads to two digits, for
            ' example 20 Jan 2021 is 16 days after 4 Jan, 16 \ 7 = 2, which gives "202103".
            Return CStr(dDate.Year) & (Format(dDate.Subtract(dFirstMonday).Days \ 7 + 1, "00"))

        End If

    End Function

    '----------------------------------------------------------
    Public Function CalendarWeek(ByVal nWeek As Integer, ByVal nYear As Integer) As Date
        ' Die Kalenderwoche 1 enthält immer den 4.1.xxxx
        If nYear = Nothing Then
            ' An Integer compared with Nothing is compared with 0, so passing year 0 selects the
            ' current year.
            nYear = Now.Year
        End If
        ' As a side effect, the year used is stored in the shared iJahr for other code.
        iJahr = nYear
        ' 4 January always lies in week 1, so the Monday on or before it starts week 1, for
        ' example 4 Jan 2020 is a Saturday, so stepping back 5 days gives Monday 30 Dec 2019, and
        ' each later week adds 7 days.
        Dim dFirstDayOfWeek1 As Date = New Date(nYear, 1, 4)
        ' DayOfWeek (Sunday 0) is mapped to Monday 1 through Sunday 7: Sunday gives (0 + 6) Mod 7
        ' + 1 = 7, and Monday gives (7 Mod 7) + 1 = 1.
        Dim iWeekday As Integer
        'Montag = 1, Sontag = 7
        iWeekday = (dFirstDayOfWeek1.DayOfWeek + 6) Mod 7 + 1
        ' Verschiebe um die Wochentage auf den Montag
        CalendarWeek = dFirstDayOfWeek1.AddDays(1 - iWeekday).AddDays((nWeek - 1) * 7)
    End Function

    '------------------------------------------------------------
    Public Function NameOfMonth(ByVal iNr As Integer) As String

        ' This is the same mapping as N2Monat, but unknown numbers return an empty string rather
        ' than Nothing.
        Select Case iNr
            Case 1 : Return ("Januar")
            Case 2 : Return ("Februar")
            Case 3 : Return ("März")
            Case 4 : Return ("April")
            Case 5 : Return ("Mai")
            Case 6 : Return ("Juni")
            Case 7 : Return ("Juli")
            Case 8 : Return ("August")
            Case 9 : Return ("September")
            Case 10 : Return ("Oktober")
            Case 11 : Return ("November")
            Case 12 : Return ("Dezember")
            Case Else : Return ("")
        End Select

    End Function

    '--------------------------------------------------------
    Public Function WeekdayFromIndex(ByVal iI As Integer, ByVal iJa As Integer) As String

        ' The index becomes a day counted from 1 January of year iJa through (iI + 2) / 3, so
        ' indices 1, 4 and 7 give days 1, 2 and 3. The / operator divides in floating point, and
        ' DateSerial rolls days beyond the month's end into later months.
        Return WoTaName(DateSerial(iJa, 1, (1 + (iI + 2) / 3 - 1)))

    End Function

    '--------------------------------------------------------
    Public Function LandKtoLand(ByVal Landeskuerzel As String) As String

        ' The result is the code, two spaces and the region name; whole-country codes put a hyphen
        ' before the name, and any unlisted code gives an empty string.
        Select Case Landeskuerzel
            Case "D-BW" : Return "D-BW  Baden-Württemberg"
            Case "D-BY" : Return "D-BY  Bayern"
            Case "D-BYA" : Return "D-BYA  Bayern, nur Stadt Augsburg"
            Case "D-B" : Return "D-B  Berlin"
            Case "D-BB" : Return "D-BB  Brandenburg"
            Case "D-HB" : Return "D-HB  Bremen"
            Case "D-HH" : Return "D-HH  Hamburg"
            Case "D-HE" : Return "D-HE  Hessen"
            Case "D-MV" : Return "D-MV  Mecklenburg-Vorpommern"
            Case "D-NI" : Return "D-NI  Niedersachsen"
            Case "D-NW" : Return "D-NW  Nordrhein-Westfalen"
            Case "D-RP" : Return "D-RP  Rheinland-Pfalz"
            Case "D-SL" : Return "D-SL  Saarland"
            Case "D-SN" : Return "D-SN  Sachsen"
            Case "D-ST" : Return "D-ST  Sachsen-Anhalt"
            Case "D-SH" : Return "D-SH  Schleswig-Holstein"
            Case "D-TH" : Return "D-TH  Thüringen"
            Case "A-B" : Return "A-B  Burgenland"
            Case "A-K" : Return "A-K  Kärnten"
            Case "A-N" : Return "A-N  Niederösterreich"
            Case "A-O" : Return "A-O  Oberösterreich"
            Case "A-S" : Return "A-S  Salzburg"
            Case "A-ST" : Return "A-ST  Steiermark"
            Case "A-T" : Return "A-T  Tirol"
            Case "A-V" : Return "A-V  Vorarlberg"
            Case "A-W" : Return "A-W  Wien"
            Case "B" : Return "B  -Belgien"
            Case "CH-AG" : Return "CH-AG  Aargau"
            Case "CH-AI" : Return "CH-AI  Appenzell-Innerrhoden"
            Case "CH-AR" : Return "CH-AR  Appenzell-Ausserrhoden"
            Case "CH-BE" : Return "CH-BE  Bern"
            Case "CH-BL" : Return "CH-BL  Basel-Landschaft"
            Case "CH-BS" : Return "CH-BS  Basel-Stadt"
            Case "CH-FR" : Return "CH-FR  Freiburg"
            Case "CH-GE" : Return "CH-GE  Genf"
            Case "CH-GL" : Return "CH-GL  Glarus"
            Case "CH-GR" : Return "CH-GR  Graubünden"
            Case "CH-JU" : Return "CH-JU  Jura"
            Case "CH-LU" : Return "CH-LU  Luzern"
            Case "CH-NE" : Return "CH-NE  Neuenburg"
            Case "CH-NW" : Return "CH-NW  Nidwalden"
            Case "CH-OW" : Return "CH-OW  Obwalden"
            Case "CH-SG" : Return "CH-SG  St. Gallen"
            Case "CH-SH" : Return "CH-SH  Schaffhausen"
            Case "CH-SO" : Return "CH-SO  Solothurn"
            Case "CH-SZ" : Return "CH-SZ  Schwyz"
            Case "CH-TG" : Return "CH-TG  Thurgau"
            Case "CH-TI" : Return "CH-TI  Tessin"
            Case "CH-UR" : Return "CH-UR  Uri"
            Case "CH-VD" : Return "CH-VD  Waadt"
            Case "CH-VS" : Return "CH-VS  Wallis"
            Case "CH-ZG" : Return "CH-ZG  Zug"
            Case "CH-ZH" : Return "CH-ZH  Zürich"
            Case "CZ" : Return "CZ  -Tschechische Republik"
            Case "DK" : Return "DK  -Dänemark"
            Case "FL" : Return "FL  -Liechtenstein"
            Case "GB" : Return "GB  -United Kingdom"
            Case "L" : Return "L  -Luxemburg"
            Case "N" : Return "N  -Norwegen"
            Case "NL" : Return "NL  -Niederlande"
            Case "PL" : Return "PL  -Polen"
            Case "S" : Return "S  -Schweden"
            Case "EE" : Return "EE  -Estland"
            Case "FI" : Return "FI  -Finnland"
            Case "HU" : Return "HU  -Ungarn"
            Case "LT" : Return "LT  -Litauen"
            Case "LV" : Return "LV  -Lettland"
            Case "IE" : Return "IE  -Irland"
            Case Else : Return ""

        End Select

    End Function

End Module
