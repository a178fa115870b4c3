Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles a click on one grid cell. iT is the cell's position from 1 to 42. The method clears
    ''' all highlights, and if the cell is not greyed out it highlights it, stores its date in
    ''' datStart and sets bolAktTag. A greyed cell leaves nothing selected.
    ''' </summary>
    Private Sub AktTagSetzen(ByVal iT As Integer)

        ' This must run before the Select Case. The new highlight is set after the clear, so it is
        ' the only one that stays. Moving this call below the Select Case would remove the
        ' highlight just set.
        AlleTageLightGray()             'alle Tage nach unten
        ' bolAktTag is reset before any branch, so each call starts from "no day chosen". The
        ' value is then only set again by a branch that selects a cell.
        bolAktTag = False               'Variable zurücksetzen
        ' For a Date, Nothing is the default value (midnight on 1 January of year 1), not a null.
        ' Callers that check for "no selection" must compare against that default value.
        datStart = Nothing              'Variable zurücksetzen
        ' There is one case for each of the 42 cells. The case number is not taken from the digits
        ' of the cell name: case 3 uses DayCell210, case 15 uses DayCell14 and case 41 uses
        ' DayCell402. If iT is outside 1 to 42, no case matches, and the method leaves every cell
        ' cleared, datStart at its default and bolAktTag False.
        Select Case iT
            Case 1
                ' A cell counts as greyed out when its ForeColor equals colG. Color equality in
                ' .NET compares the stored value together with the known-color name, so Color.Gray
                ' and Color.FromArgb with the same ARGB value are not equal. colG must therefore
                ' be created the same way the greyed cells' ForeColor is set, or every cell passes
                ' this test and a greyed cell can be selected.
                If DayCell0.ForeColor <> colG Then
                    ' colG is used both as the greyed-out text colour and as the highlight back
                    ' colour. Changing it affects how greyed cells are recognised as well as how
                    ' the selected cell looks.
                    DayCell0.BackColor = colG                                       'Tag auswählen => anheben
                    ' The greyed check runs before CInt, so a greyed cell's Text is never parsed.
                    ' For a cell that is not greyed, CInt throws if Text is empty or not a number.
                    ' DateSerial rolls an over-long day into the next month, so day 31 in a 30-day
                    ' month gives the 1st of the following month. iJahr and iMonat must already
                    ' hold the shown month when a cell is clicked.
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell0.Text)))     'aktuell Datum übernehmen
                    ' True here only means that a selectable cell was clicked. Nothing in this
                    ' method checks whether the day has stored entries.
                    bolAktTag = True                                                'hat Eintragungen
                Else
                    ' This repeats the reset made at the top. A click on a greyed cell therefore
                    ' ends with datStart at its default value and no cell highlighted.
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 2
                If DayCell1.ForeColor <> colG Then
                    DayCell1.BackColor = colG                                   'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell1.Text))) 'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 3
                If DayCell210.ForeColor <> colG Then
                    DayCell210.BackColor = colG                                 'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell210.Text)))   'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 4
                If DayCell310.ForeColor <> colG Then
                    DayCell310.BackColor = colG                                 'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell310.Text)))   'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 5
                If DayCell42.ForeColor <> colG Then
                    DayCell42.BackColor = colG                                  'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell42.Text)))    'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 6
                If DayCell52.ForeColor <> colG Then
                    DayCell52.BackColor = colG                                  'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell52.Text)))    'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 7
                If DayCell62.ForeColor <> colG Then
                    DayCell62.BackColor = colG                                  'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell62.Text)))    'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 8
                If DayCell7.ForeColor <> colG Then
                    DayCell7.BackColor = colG                                   'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell7.Text))) 'aktuell Datum übernehmen
                    bolAktTag = True                                            'hat Eintragungen
                Else
                    datStart = Nothing                                          'Tag abwählen => nach unten
                    bolAktTag = False                                           'hat keine Eintragungen
                End If
            Case 9
                If DayCell8.ForeColor <> colG Then
                    DayCell8.BackColor = colG           'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell8.Text)))   'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 10
                If DayCell92.ForeColor <> colG Then
                    DayCell92.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell92.Text)))   'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 11
                If DayCell102.ForeColor <> colG Then
                    DayCell102.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell102.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 12
                If DayCell112.ForeColor <> colG Then
                    DayCell112.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell112.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 13
                If DayCell122.ForeColor <> colG Then
                    DayCell122.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell122.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 14
                If DayCell132.ForeColor <> colG Then
                    DayCell132.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell132.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 15
                If DayCell14.ForeColor <> colG Then
                    DayCell14.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell14.Text))) 'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 16
                If DayCell15.ForeColor <> colG Then
                    DayCell15.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell15.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 17
                If DayCell162.ForeColor <> colG Then
                    DayCell162.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell162.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 18
                If DayCell172.ForeColor <> colG Then
                    DayCell172.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell172.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 19
                If DayCell182.ForeColor <> colG Then
                    DayCell182.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell182.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 20
                If DayCell192.ForeColor <> colG Then
                    DayCell192.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell192.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 21
                If DayCell202.ForeColor <> colG Then
                    DayCell202.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell202.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 22
                If DayCell21.ForeColor <> colG Then
                    DayCell21.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell21.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 23
                If DayCell22.ForeColor <> colG Then
                    DayCell22.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell22.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 24
                If DayCell232.ForeColor <> colG Then
                    DayCell232.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell232.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 25
                If DayCell242.ForeColor <> colG Then
                    DayCell242.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell242.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 26
                If DayCell252.ForeColor <> colG Then
                    DayCell252.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell252.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 27
                If DayCell262.ForeColor <> colG Then
                    DayCell262.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell262.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 28
                If DayCell272.ForeColor <> colG Then
                    DayCell272.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell272.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 29
                If DayCell28.ForeColor <> colG Then
                    DayCell28.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell28.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 30
                If DayCell29.ForeColor <> colG Then
                    DayCell29.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell29.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 31
                If DayCell302.ForeColor <> colG Then
                    DayCell302.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell302.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 32
                If DayCell312.ForeColor <> colG Then
                    DayCell312.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell312.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 33
                If DayCell322.ForeColor <> colG Then
                    DayCell322.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell322.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 34
                If DayCell332.ForeColor <> colG Then
                    DayCell332.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell332.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 35
                If DayCell342.ForeColor <> colG Then
                    DayCell342.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell342.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 36
                If DayCell35.ForeColor <> colG Then
                    DayCell35.BackColor = colG          'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell35.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 37
                If DayCell362.ForeColor <> colG Then
                    DayCell362.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell362.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 38
                If DayCell372.ForeColor <> colG Then
                    DayCell372.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell372.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 39
                If DayCell382.ForeColor <> colG Then
                    DayCell382.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell382.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 40
                If DayCell392.ForeColor <> colG Then
                    DayCell392.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell392.Text)))  'aktuell Datum übernehmen
                    bolAktTag = True                    'hat Eintragungen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                    bolAktTag = False                   'hat keine Eintragungen
                End If
            Case 41
                ' Unlike cases 1 to 40, this case never sets bolAktTag. It keeps the False set at
                ' the top even when the cell is selected, so callers see datStart filled but
                ' bolAktTag False.
                If DayCell402.ForeColor <> colG Then
                    DayCell402.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell402.Text)))  'aktuell Datum übernehmen
                Else
                    datStart = Nothing                      'Tag abwählen => nach unten
                End If
            Case 42
                ' This case behaves like case 41: bolAktTag stays False from the reset at the top,
                ' whether or not the cell is selected.
                If DayCell412.ForeColor <> colG Then
                    DayCell412.BackColor = colG         'Tag auswählen => anheben
                    datStart = DateSerial(iJahr, iMonat, (CInt(DayCell412.Text)))  'aktuell Datum übernehmen
                Else
                    datStart = Nothing                  'Tag abwählen => nach unten
                End If
        End Select

    End Sub

End Class
