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
    Public sPfad As String  'Pfad, in dem die Programmdatei liegt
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
        Dim b As Boolean = Date.IsLeapYear(iJahr)
        If b Then Return DateSerial(iJahr, iMonat, 1 + iTag - 1)
    End Function

End Module
