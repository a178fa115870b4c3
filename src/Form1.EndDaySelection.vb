Partial Public Class Form1
    Inherits System.Windows.Forms.Form

''' <summary>
''' Marks the cell at 1-based position iT (1 to 42) as the selected day and sets datZiel and
''' bolAktTag1 to match. AlleTageLightGray1 runs before any cell is marked, so its reset cannot
''' overwrite the new highlight. An iT outside 1 to 42 matches no Case and leaves datZiel = Nothing
''' and bolAktTag1 = False. The cell's Text must convert to a whole number. If it does not, the
''' conversion for DateSerial throws after BackColor has been set, and bolAktTag1 stays False.
''' </summary>
Private Sub AktTagSetzen1(ByVal iT As Integer)

    'Vorher alle Tage setzen
    AlleTageLightGray1()

    'aktiver Wochentag noch nicht gesetzt
    bolAktTag1 = False
    ' Cleared before the Select so that an iT matching no Case cannot keep the date of an earlier
    ' selection.
    datZiel = Nothing

    ' iT is one above the cell's index suffix: Case 1 reads CalendarDay0 and Case 42 reads
    ' DayCell41. Any added or renumbered cell must keep this offset in its Case.
    Select Case iT
        ' A cell is taken only if its text is not drawn in colG. Its Text becomes the day in
        ' DateSerial(iJahr1, iMonat1, day). With iJahr1 = 2024, iMonat1 = 3 and Text "5", the
        ' result is 5 March 2024.
        Case 1

            'ist das Label des Tages b und w?
            If Me.CalendarDay0.ForeColor <> colG Then

                'Wochentage markieren für Tag 1
                Me.CalendarDay0.BackColor = colG
                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay0.Text)
                'Wochentage
                bolAktTag1 = True

            Else

                ' Repeats the reset from before the Select, so picking a cell drawn in colG ends
                ' in the same state as picking no cell.
                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        ' DateSerial does not check the day against the month. A Text of "31" with iMonat1 = 4
        ' gives 1 May. So any cell whose number lies outside the month must be drawn in colG, or
        ' it yields a date in another month.
        Case 2

            'ist das Label des Tages b und w?
            If Me.CalendarDay1.ForeColor <> colG Then

                'Wochentage markieren für Tag 2
                Me.CalendarDay1.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay1.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 3

            'ist das Label des Tages b und w?
            If Me.DayCell2.ForeColor <> colG Then

                'Wochentage markieren für Tag 3
                Me.DayCell2.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell2.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 4

            'ist das Label des Tages b und w?
            If Me.DayCell3.ForeColor <> colG Then

                'Wochentage markieren für Tag 4
                Me.DayCell3.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell3.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 5

            'ist das Label des Tages b und w?
            If Me.DayCell4.ForeColor <> colG Then

                'Wochentage markieren für Tag 5
                Me.DayCell4.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell4.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 6

            'ist das Label des Tages b und w?
            If Me.DayCell5.ForeColor <> colG Then

                'Wochentage markieren für Tag 6
                Me.DayCell5.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell5.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 7

            'ist das Label des Tages b und w?
            If Me.DayCell6.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell6.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell6.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 8

            'ist das Label des Tages b und w?
            If Me.CalendarDay7.ForeColor <> colG Then
                'Wochentage markieren
                Me.CalendarDay7.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay7.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 9

            'ist das Label des Tages b und w?
            If Me.CalendarDay8.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay8.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay8.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 10

            'ist das Label des Tages b und w?
            If Me.DayCell9.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell9.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell9.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 11

            'ist das Label des Tages b und w?
            If Me.DayCell10.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell10.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell10.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 12

            'ist das Label des Tages b und w?
            If Me.DayCell11.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell11.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell11.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 13

            'ist das Label des Tages b und w?
            If Me.DayCell12.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell12.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell12.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                ' Only datZiel is cleared here. bolAktTag1 is already False from the reset before
                ' the Select, so the end state matches the other Cases.
                datZiel = Nothing

            End If
        Case 14

            'ist das Label des Tages b und w?
            If Me.DayCell13.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell13.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell13.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 15

            'ist das Label des Tages b und w?
            If Me.CalendarDay14.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay14.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay14.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 16

            'ist das Label des Tages b und w?
            If Me.CalendarDay15.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay15.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay15.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 17

            'ist das Label des Tages b und w?
            If Me.DayCell16.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell16.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell16.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 18

            'ist das Label des Tages b und w?
            If Me.DayCell17.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell17.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell17.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 19

            'ist das Label des Tages b und w?
            If Me.DayCell18.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell18.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell18.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 20

            'ist das Label des Tages b und w?
            If Me.DayCell19.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell19.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell19.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 21

            'ist das Label des Tages b und w?
            If Me.DayCell20.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell20.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell20.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 22

            'ist das Label des Tages b und w?
            If Me.CalendarDay21.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay21.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay21.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 23

            'ist das Label des Tages b und w?
            If Me.CalendarDay22.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay22.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay22.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 24

            'ist das Label des Tages b und w?
            If Me.DayCell23.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell23.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell23.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 25

            'ist das Label des Tages b und w?
            If Me.DayCell24.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell24.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell24.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 26

            'ist das Label des Tages b und w?
            If Me.DayCell25.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell25.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell25.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 27

            'ist das Label des Tages b und w?
            If Me.DayCell26.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell26.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell26.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 28

            'ist das Label des Tages b und w?
            If Me.DayCell27.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell27.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell27.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 29

            'ist das Label des Tages b und w?
            If Me.CalendarDay28.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay28.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay28.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 30

            'ist das Label des Tages b und w?
            If Me.CalendarDay29.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay29.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay29.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 31

            'ist das Label des Tages b und w?
            If Me.DayCell30.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell30.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell30.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 32

            'ist das Label des Tages b und w?
            If Me.DayCell31.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell31.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell31.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 33

            'ist das Label des Tages b und w?
            If Me.DayCell32.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell32.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell32.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 34

            'ist das Label des Tages b und w?
            If Me.DayCell33.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell33.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell33.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 35

            'ist das Label des Tages b und w?
            If Me.DayCell34.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell34.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell34.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 36

            'ist das Label des Tages b und w?
            If Me.CalendarDay35.ForeColor <> colG Then

                'Wochentage markieren
                Me.CalendarDay35.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.CalendarDay35.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 37

            'ist das Label des Tages b und w?
            If Me.DayCell36.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell36.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell36.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 38

            'ist das Label des Tages b und w?
            If Me.DayCell37.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell37.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell37.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If
        Case 39

            'ist das Label des Tages b und w?
            If Me.DayCell38.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell38.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell38.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 40

            'ist das Label des Tages b und w?
            If Me.DayCell39.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell39.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell39.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        Case 41

            'ist das Label des Tages b und w?
            If Me.DayCell40.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell40.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell40.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

        ' Case 42 is the last cell of the 6 by 7 grid. Any larger iT falls through the Select with
        ' nothing selected.
        Case 42

            'ist das Label des Tages b und w?
            If Me.DayCell41.ForeColor <> colG Then

                'Wochentage markieren
                Me.DayCell41.BackColor = colG

                'Berechnen des anzuzeigenden Datums
                datZiel = DateSerial(iJahr1, iMonat1, Me.DayCell41.Text)
                'Wochentage
                bolAktTag1 = True
            Else

                datZiel = Nothing
                'aktiver Wochentag nicht gesetzt
                bolAktTag1 = False

            End If

    End Select

End Sub

    ''' <summary>
    ''' Keeps the debugger from stepping into this cleanup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Form is disposed even if disposing the components
        ' throws.
        Try
            ' components is Nothing when the form owns no container components. When disposing is
            ' False, nothing here is released and only the base Dispose runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
