' Gives a month-by-month editor over the shared arrFeier table and saves that table to one file
' per year. The twelve KeyPress handlers (lblF20 to lblF31) mark unsaved edits in bolChangedF and
' replace a typed pipe with a slash. btBack and btNext read the current month from lblMonat and
' the year from YearTextBox. If bolChangedF is set, they offer to save first, then clear the
' fields, step the month and refill the fields. btStore copies the fields into arrFeier and writes
' all 367 rows as pipe-separated lines.
Partial Public Class frmFeiertage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting bolChangedF makes the next month switch ask before discarding. Swapping the typed
    ''' character keeps the pipe, which separates columns in the saved file, out of the field.
    ''' </summary>
    Private Sub lblF20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF20.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF21.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF22.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF23.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF24.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF25.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF26.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF27_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF27.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF28_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF28.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF29.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF30.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub lblF31_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblF31.KeyPress
        bolChangedF = True
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub btBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBack.Click

        Dim i As Integer
        Dim mon As Long
        Dim jahr As Long
        ' The text is converted implicitly to Long, so a non-numeric year throws here, before any
        ' save prompt.
        jahr = YearTextBox.Text
        mon = ModMain.Monat2N(lblMonat.Text)   'Berechnet aus dem Namen des Monats die Monatsnummer
        ' Saving has to happen while lblMonat and the fields still show the old month, because
        ' btStore_Click reads both. Clearing and relabelling come only afterwards.
        If bolChangedF = True Then
            i = MsgBox("Mindestens ein Datensatz wurde geändert und noch nicht gespeichert." & vbCrLf & "Soll der Datensatz jetzt gespeichert werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation)
            If i = MsgBoxResult.Yes Then
                FeiertageEintragenInArray(mon, jahr)
                btStore_Click(sender, e)
            Else
                ' Declining resets the flag, so the edits are lost when the fields are cleared
                ' below.
                bolChangedF = False
            End If
        End If
        AlleFelderLoeschen()

        ' January wraps back to 12, for example mon 1 becomes 12 and mon 5 becomes 4. The year
        ' read above is passed on unchanged.
        If mon = 1 Then
            mon = 12
        Else
            mon = mon - 1
        End If
        lblMonat.Text = N2Monat(mon)
        FeiertageEintragenBei_frmFeiertage(mon, jahr)              'diese Felder werden eingetragen
    End Sub

    Private Sub btNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNext.Click
        'Es wird der nächste Monat eingeblendet
        Dim i As Integer
        Dim mon As Long
        Dim jahr As Long
        jahr = YearTextBox.Text
        mon = Monat2N(lblMonat.Text)           'Berechnet aus dem Namen des Monats die Monatsnummer
        '==========================auf Veränderung  prüfen============================================
        If bolChangedF = True Then
            i = MsgBox("Mindestens ein Datensatz wurde geändert und noch nicht gespeichert." & vbCrLf & "Soll der Datensatz jetzt gespeichert werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation)
            If i = MsgBoxResult.Yes Then
                FeiertageEintragenInArray(mon, jahr)
                btStore_Click(sender, e)                            'Dann wird gespeichert.

            Else
                bolChangedF = False
            End If
        End If
        AlleFelderLoeschen()
        ' This mirrors btBack: 12 wraps to 1 and any other month adds one, for example 7 becomes
        ' 8.
        If mon = 12 Then
            mon = 1
        Else
            mon = mon + 1
        End If
        lblMonat.Text = N2Monat(mon)

        FeiertageEintragenBei_frmFeiertage(mon, jahr)
    End Sub
    Private Sub btStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStore.Click
        'Alle Daten werden gespeichert
        Dim strTemp As String = ""
        Dim MyStreamWriter As IO.StreamWriter
        '=======================Die Texte von | auf / umwandeln============================
        FeiertageEintragenInArray(ModMain.Monat2N(lblMonat.Text), CInt(YearTextBox.Text))


        ' This is set after the field transfer above, so sLand is written as the first value of
        ' the first line.
        arrFeier(0, 0) = sLand

        ' Rows 0 to 366 give 367 rows. Pipes are replaced again because the key handlers only
        ' catch typed characters, and a leftover pipe would add an extra column to a written line.
        For RowIndex = 0 To 366
            arrFeier(RowIndex, 1) = Replace(arrFeier(RowIndex, 1), "|", "/")
            arrFeier(RowIndex, 2) = Replace(arrFeier(RowIndex, 2), "|", "/")
        Next RowIndex


        ' Opening by path overwrites the existing file of the year shown.
        sDateiF = sPfad & "\" & "Feiertage" & YearTextBox.Text & ".fda"
        MyStreamWriter = New System.IO.StreamWriter(sDateiF)
        ' These bounds match the loop above, so every row, empty ones included, becomes exactly
        ' one line and a line's position equals its row index.
        For RowIndex = 0 To 366
            ' Each line is "a|b|c", as the reader expects.
            strTemp = arrFeier(RowIndex, 0) & "|" & arrFeier(RowIndex, 1) & "|" & arrFeier(RowIndex, 2)

            MyStreamWriter.WriteLine(strTemp)
        Next RowIndex
        ' Close flushes the buffered lines. The flag is cleared only after that, so an exception
        ' while writing leaves bolChangedF set.
        MyStreamWriter.Close()
        bolChangedF = False

    End Sub

End Class
