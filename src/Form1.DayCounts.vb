Partial Public Class Form1
    Inherits Form

    Private Sub KalendertageBerechnen()


        CalendarDaysLabel.Text = ""

        'Die Anzahl der Kalendertage wird berechnet
        If datStart <> Nothing And datZiel <> Nothing And datZiel >= datStart Then
            ' Both ends count, so 1st to 3rd gives DateDiff 2 plus 1, which is 3.
            CalendarDaysLabel.Text = DateDiff(DateInterval.Day, datStart, datZiel) + 1
        ElseIf datStart <> Nothing And datZiel <> Nothing And datZiel < datStart Then
            ' Reversed dates give the same count as the forward order.
            CalendarDaysLabel.Text = DateDiff(DateInterval.Day, datZiel, datStart) + 1
        ElseIf datStart = Nothing Or datZiel = Nothing Or datZiel < datStart Then
            CalendarDaysLabel.Text = ""
        End If

    End Sub

    Private Sub ArbeitstageBerechnen()

        ' The count is read from CalendarDaysLabel, so KalendertageBerechnen must run first. If
        ' that label is empty, CInt fails and Ende1 clears the workday label.
        On Error GoTo Ende1

        Dim datH As Date

        Dim N As Integer

        '(Anzahl der Kalendertage verringern)
        N = CInt(Me.CalendarDaysLabel.Text) - 1

        Dim WT As Integer

        WT = 0


        ' This swap changes the fields themselves, not just a local copy.
        If datStart > datZiel Then
            datH = datStart
            datStart = datZiel
            datZiel = datH
        End If

        Dim y As Integer
        Dim m As Integer
        Dim d As Integer

        y = Year(datStart)
        m = Month(datStart)
        d = Microsoft.VisualBasic.Day(datStart)

        Dim Feiertag As Integer

        Me.WorkdayCountLabel.Text = ""

        For RowIndex = 0 To N

            ' DateSerial carries a day past month end into the next month.
            Feiertag = ModMain.Feiertag(DateSerial(y, m, d + RowIndex))


            ' A Feiertag result of 0 leaves the day out.
            If DateSerial(y, m, d + RowIndex).DayOfWeek = DayOfWeek.Sunday Or DateSerial(y, m, d + RowIndex).DayOfWeek = DayOfWeek.Saturday Or Feiertag = 0 Then

            Else
                WT = WT + 1
            End If

        Next

        Me.WorkdayCountLabel.Text = WT

        ModMain.bolAktTag = False
        ModMain.bolAktTag1 = False

        Exit Sub

Ende1:

        Me.WorkdayCountLabel.Text = ""

        ModMain.bolAktTag = False
        ModMain.bolAktTag1 = False

    End Sub

End Class
