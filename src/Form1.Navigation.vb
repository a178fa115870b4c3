Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim colF As Color = Color.Red
    Dim colG As Color = Color.Gray
    Dim colN As Color = Color.Black
    Dim colA As Color = Color.Yellow
    Dim colT As Color = Color.Gray
    Dim colL As Color = Color.LightGray

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FeiertageFürEinJahrEditierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeiertageFürEinJahrEditierenToolStripMenuItem.Click
        frmFeiertage.Show()
    End Sub
    ''' <summary>
    ''' Starts both calendars on the current month and year, draws both grids with holidays, marks
    ''' today in each and computes the counts once.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default state until the user picks one. Later handlers replace sLand with CbLand.Text.
        sLand = "D-SH  Schleswig-Holstein"
        colS = WeekendLabel.BackColor  'Hintergrundfarbe speichern
        sMonat = N2Monat(Now.Month)        'Nummer des akt. Monats ermitteln und zu Monatsnamen wandeln
        iMonat = Now.Month
        LblMonat.Text = sMonat  'Monatsbezeichnung ins Label eintragen
        iJahr = Now.Year 'Nummer des aktuellen Jahres
        LblJahr.Text = CStr(iJahr) ' und ins Label eintragen
        ' The second calendar starts on the same month and year as the first, so both anchors
        ' below come out equal.
        iMonat1 = iMonat
        iJahr1 = iJahr
        sMonat1 = sMonat
        LblMonat1.Text = sMonat1
        LblJahr1.Text = CStr(iJahr1)
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        ' Weekday with Monday as first day returns 1 to 7, so the anchor is 0 to 6: the number of
        ' grid cells before day 1. Example: if the 1st is a Wednesday, Weekday is 3 and the anchor
        ' is 2. CDate parses the dotted day.month.year string with the current culture, so the
        ' order is read as day then month only under a culture that expects that order.
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        'Die Felder des Kalenders löschen -->
        FTLoeschen(_anchorIndex)
        FTLoeschen1(_anchorIndexSecond)
        'Alle Kalenderfelder auf Grau stellen, Kalendertage hereinschreiben und an der richtigen Stelle
        'die Feiertage eintragen
        FarbeLoeschen()
        ' Both grids are cleared and their colours reset before the day numbers are written.
        ' Holidays are marked last, after the days are in place.
        FarbeLoeschen1()
        ' The anchor passed here must belong to the month shown, so it has to be recomputed before
        ' every redraw.
        Kalendertage_Fuellen(_anchorIndex)
        Kalendertage_Fuellen1(_anchorIndexSecond)
        FeiertageSetzen(_anchorIndex)
        FeiertageSetzen1(_anchorIndexSecond)
        'Akt. Datum eintragen
        Dim iTag As Integer
        ' Cell index of today in the first grid is the anchor plus the day of month. Example:
        ' anchor 2 and day 15 give 17.
        iTag = _anchorIndex + Now.Day
        AktTagSetzen(iTag)
        ' The second grid reuses the first grid's index. This holds only because both calendars
        ' show the same month at start.
        AktTagSetzen1(iTag)
        KalendertageBerechnen()
        ArbeitstageBerechnen()
        ' Cleared after the initial counts. Later navigation recomputes the counts only once both
        ' flags are set again.
        bolAktTag = False
        bolAktTag1 = False
    End Sub
    ''' <summary>
    ''' Rereads month and year of both calendars from their labels and redraws both grids with the
    ''' holidays of the newly selected state.
    ''' </summary>
    Private Sub CbLand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbLand.SelectedIndexChanged
        'CbLand_SelectedIndexChanged wird nur zu Beginn des Programms ausgelöst, wenn die Combobox
        'mit Bundesländern gefüllt wird. Da sLand noch keinen Inhalt hat, wird versucht sIndex auf Null zu setzen
        'und es kommt zu einem Error 5.
        On Error GoTo L0
        ' Any run-time error from here on jumps to L0 and ends the handler without a message,
        ' possibly after only part of the redraw.
        sLand = CbLand.Text
        ' The labels are the source of truth for the shown month and year. Their text must stay
        ' readable by Monat2N and CInt.
        iMonat = Monat2N(LblMonat.Text)
        iJahr = CInt(LblJahr.Text)
        iMonat1 = Monat2N(LblMonat1.Text)
        iJahr1 = CInt(LblJahr1.Text)
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex)
        FTLoeschen1(_anchorIndexSecond)
        FarbeLoeschen()
        FarbeLoeschen1()
        'Alle Kalenderfelder auf Grau stellen, Kalendertage hereinschreiben und an der richtigen Stelle
        'die Feiertage eintragen
        Kalendertage_Fuellen(_anchorIndex)
        Kalendertage_Fuellen1(_anchorIndexSecond)
        FeiertageSetzen(_anchorIndex)
        FeiertageSetzen1(_anchorIndexSecond)
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' Counts are recomputed only when a day is picked in both calendars. Otherwise the labels
        ' stay empty, so no stale counts remain after the redraw.
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
L0:
    End Sub
    ''' <summary>
    ''' Shows or hides the decade and century buttons of both calendars together. LblDL6 is visible
    ''' exactly when those buttons are hidden.
    ''' </summary>
    Private Sub ShowDetailsCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles ShowDetailsCheckBox.CheckedChanged
        If Not ShowDetailsCheckBox.Checked Then
            Bt10Jz.Visible = False
            Bt100Jz.Visible = False
            Bt10Jv.Visible = False
            Bt100Jv.Visible = False
            Bt10Jz1.Visible = False
            Bt100Jz1.Visible = False
            Bt10Jv1.Visible = False
            Bt100Jv1.Visible = False
            LblDL6.Visible = True
        ElseIf ShowDetailsCheckBox.Checked = True Then
            Bt10Jz.Visible = True
            Bt100Jz.Visible = True
            Bt10Jv.Visible = True
            Bt100Jv.Visible = True
            Bt10Jz1.Visible = True
            Bt100Jz1.Visible = True
            Bt10Jv1.Visible = True
            Bt100Jv1.Visible = True
            LblDL6.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' One year back on the first calendar. The month stays, and the year is held at 1583 or later.
    ''' </summary>
    Private Sub YearBackLabel_Click(sender As Object, e As EventArgs) Handles YearBackLabel.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        'nun wird Jahr um 1 erniedrigt
        LblJahr.Text = CStr(CInt(LblJahr.Text) - 1)
        iJahr = CInt(LblJahr.Text)
        ' Example: 1583 minus 1 gives 1582, which is reset to 1583. Further steps back stay on
        ' 1583.
        If iJahr < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr.Text = "1583"
        End If
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' One year forward on the first calendar. The month stays.
    ''' </summary>
    Private Sub YearForwardLabel_Click(sender As Object, e As EventArgs) Handles YearForwardLabel.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        LblJahr.Text = CStr(CInt(LblJahr.Text) + 1)
        iJahr = CInt(LblJahr.Text)
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 100 years back on the first calendar. Example: from 1650 the result 1550 is raised to 1583.
    ''' </summary>
    Private Sub Bt100Jz_Click(sender As Object, e As EventArgs) Handles Bt100Jz.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        'nun wird Jahr um 100 erniedrigt
        LblJahr.Text = CStr(CInt(LblJahr.Text) - 100)
        iJahr = CInt(LblJahr.Text)
        If iJahr < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr.Text = "1583"
        End If
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 10 years back on the first calendar, with the same floor of 1583.
    ''' </summary>
    Private Sub Bt10Jz_Click(sender As Object, e As EventArgs) Handles Bt10Jz.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        'nun wird Jahr um 10 erniedrigt
        LblJahr.Text = CStr(CInt(LblJahr.Text) - 10)
        iJahr = CInt(LblJahr.Text)
        If iJahr < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr.Text = "1583"
        End If
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 10 years forward on the first calendar.
    ''' </summary>
    Private Sub Bt10Jv_Click(sender As Object, e As EventArgs) Handles Bt10Jv.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        LblJahr.Text = CStr(CInt(LblJahr.Text) + 10)
        iJahr = CInt(LblJahr.Text)
        If iJahr < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr.Text = "1583"
        End If
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 100 years forward on the first calendar.
    ''' </summary>
    Private Sub Bt100Jv_Click(sender As Object, e As EventArgs) Handles Bt100Jv.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        LblJahr.Text = CStr(CInt(LblJahr.Text) + 100)
        iJahr = CInt(LblJahr.Text)
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' One month back on the first calendar. From Januar it wraps to Dezember of the previous year.
    ''' </summary>
    Private Sub PreviousMonthLabel_Click(sender As Object, e As EventArgs) Handles PreviousMonthLabel.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        ' The wrap is detected from the label text, so the label must hold exactly "Januar". Edge
        ' case: stepping back from Januar 1583 gives 1582, which the floor raises again, so
        ' Januar 1583 stays.
        If LblMonat.Text = "Januar" Then
            'Monat zurücksetzen
            LblMonat.Text = "Dezember"
            LblJahr.Text = CStr(CInt(LblJahr.Text) - 1)
            iJahr = CInt(LblJahr.Text)
            If iJahr < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
                iJahr = 1583 ' Notfalls auf 1583 zurücksetzen
                LblJahr.Text = "1583"
                LblMonat.Text = "Januar"
            End If
            iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        Else
            'Zahl auf dem Monat subtrahieren
            LblMonat.Text = (N2Monat(Monat2N(LblMonat.Text) - 1))
            ' The year does not change in this branch. The check only resets a label that already
            ' holds a year below 1583.
            iJahr = CInt(LblJahr.Text)
            If iJahr < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
                iJahr = 1583 ' Notfalls auf 1583 zurücksetzen
                LblJahr.Text = "1583"
            End If
            iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        End If
        iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' One month forward on the first calendar. From Dezember it wraps to Januar of the next year.
    ''' </summary>
    Private Sub NextMonthLabel_Click(sender As Object, e As EventArgs) Handles NextMonthLabel.Click
        WorkdayCountLabel.Text = ""
        iMonat = 0
        AlleTageLightGray()
        CalendarDaysLabel.Text = ""
        iJahr = 0
        ' The wrap is detected from the label text, so the label must hold exactly "Dezember".
        If LblMonat.Text = "Dezember" Then
            'Monat zurücksetzen
            LblMonat.Text = "Januar"
            LblJahr.Text = CStr(CInt(LblJahr.Text) + 1)
            iJahr = CInt(LblJahr.Text)
            iMonat = Monat2N(LblMonat.Text)
            'ermittelt die Monatsnummer zu LblMonat.Text
        Else
            'Zahl zum Monat addieren
            LblMonat.Text = (N2Monat(Monat2N(LblMonat.Text) + 1))
            iJahr = CInt(LblJahr.Text)
            iMonat = Monat2N(LblMonat.Text)  'ermittelt die Monatsnummer zu LblMonat.Text
        End If
        ' Refreshes sLand from the combo box before the holidays of the new month are set.
        sLand = CbLand.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndex = Weekday(CDate("1." & iMonat & "." & iJahr), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen(_anchorIndex) 'Die Felder löschen
        FarbeLoeschen()
        Kalendertage_Fuellen(_anchorIndex) 'Kalendertage hereinschreiben
        FeiertageSetzen(_anchorIndex) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as YearBackLabel_Click but for the second calendar. It uses iMonat1, iJahr1, the labels
    ''' ending in 1 and _anchorIndexSecond, and leaves the first grid untouched.
    ''' </summary>
    Private Sub YearBackLabelTwo_Click(sender As Object, e As EventArgs) Handles YearBackLabelTwo.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        'nun wird Jahr um 1 erniedrigt
        LblJahr1.Text = CStr(CInt(LblJahr1.Text) - 1)
        iJahr1 = CInt(LblJahr1.Text)
        If iJahr1 < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr1 = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr1.Text = "1583"
        End If
        iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        ' The counts span both calendars, so a change to either one recomputes them when both days
        ' are picked.
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' One year forward on the second calendar.
    ''' </summary>
    Private Sub YearForwardLabelTwo_Click(sender As Object, e As EventArgs) Handles YearForwardLabelTwo.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        LblJahr1.Text = CStr(CInt(LblJahr1.Text) + 1)
        iJahr1 = CInt(LblJahr1.Text)
        iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 100 years back on the second calendar, held at 1583 or later.
    ''' </summary>
    Private Sub Bt100Jz1_Click(sender As Object, e As EventArgs) Handles Bt100Jz1.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        'nun wird Jahr um 100 erniedrigt
        LblJahr1.Text = CStr(CInt(LblJahr1.Text) - 100)
        iJahr1 = CInt(LblJahr1.Text)
        If iJahr1 < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr1 = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr1.Text = "1583"
        End If
        iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 10 years back on the second calendar, held at 1583 or later.
    ''' </summary>
    Private Sub Bt10Jz1_Click(sender As Object, e As EventArgs) Handles Bt10Jz1.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        'nun wird Jahr um 10 erniedrigt
        LblJahr1.Text = CStr(CInt(LblJahr1.Text) - 10)
        iJahr1 = CInt(LblJahr1.Text)
        If iJahr1 < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
            iJahr1 = 1583 ' Notfalls auf 1583 zurücksetzen
            LblJahr1.Text = "1583"
        End If
        iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 10 years forward on the second calendar.
    ''' </summary>
    Private Sub Bt10Jv1_Click(sender As Object, e As EventArgs) Handles Bt10Jv1.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        LblJahr1.Text = CStr(CInt(LblJahr1.Text) + 10)
        iJahr1 = CInt(LblJahr1.Text)
        iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' 100 years forward on the second calendar.
    ''' </summary>
    Private Sub Bt100Jv1_Click(sender As Object, e As EventArgs) Handles Bt100Jv1.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        LblJahr1.Text = CStr(CInt(LblJahr1.Text) + 100)
        iJahr1 = CInt(LblJahr1.Text)
        iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' One month back on the second calendar. From Januar it wraps to Dezember of the previous
    ''' year, with the same floor of 1583 as the first calendar.
    ''' </summary>
    Private Sub PreviousMonthLabelTwo_Click(sender As Object, e As EventArgs) Handles PreviousMonthLabelTwo.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        If LblMonat1.Text = "Januar" Then
            'Monat zurücksetzen
            LblMonat1.Text = "Dezember"
            LblJahr1.Text = CStr(CInt(LblJahr1.Text) - 1)
            iJahr1 = CInt(LblJahr1.Text)
            If iJahr1 < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
                iJahr1 = 1583 ' Notfalls auf 1583 zurücksetzen
                LblJahr1.Text = "1583"
                LblMonat1.Text = "Januar"
            End If
            iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        Else
            'Zahl auf dem Monat subtrahieren
            LblMonat1.Text = (N2Monat(Monat2N(LblMonat1.Text) - 1))
            iJahr1 = CInt(LblJahr1.Text)
            If iJahr1 < 1583 Then 'Jahr kann nicht kleiner als 1583 werden.
                iJahr1 = 1583 ' Notfalls auf 1583 zurücksetzen
                LblJahr1.Text = "1583"
            End If
            iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        End If
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' One month forward on the second calendar. From Dezember it wraps to Januar of the next year.
    ''' </summary>
    Private Sub NextMonthLabelTwo_Click(sender As Object, e As EventArgs) Handles NextMonthLabelTwo.Click
        WorkdayCountLabel.Text = ""
        iMonat1 = 0
        AlleTageLightGray1()
        CalendarDaysLabel.Text = ""
        iJahr1 = 0
        If LblMonat1.Text = "Dezember" Then
            'Monat zurücksetzen
            LblMonat1.Text = "Januar"
            LblJahr1.Text = CStr(CInt(LblJahr1.Text) + 1)
            iJahr1 = CInt(LblJahr1.Text)
            iMonat1 = Monat2N(LblMonat1.Text)
            'ermittelt die Monatsnummer zu LblMonat1.Text
        Else
            'Zahl zum Monat addieren
            LblMonat1.Text = (N2Monat(Monat2N(LblMonat1.Text) + 1))
            iJahr1 = CInt(LblJahr1.Text)
            iMonat1 = Monat2N(LblMonat1.Text)  'ermittelt die Monatsnummer zu LblMonat1.Text
        End If
        ' Refreshes sLand from the combo box before the holidays of the second calendar are set.
        sLand = CbLand.Text
        'Startzeile bestimmen:
        'Datum auf den 1. des akt. Monats (in "Zahlen")
        _anchorIndexSecond = Weekday(CDate("1." & iMonat1 & "." & iJahr1), Microsoft.VisualBasic.FirstDayOfWeek.Monday) - 1
        FTLoeschen1(_anchorIndexSecond) 'Die Felder löschen
        FarbeLoeschen1()
        Kalendertage_Fuellen1(_anchorIndexSecond) 'Kalendertage hereinschreiben
        FeiertageSetzen1(_anchorIndexSecond) 'Feiertage eintragen
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    ''' <summary>
    ''' Marks the clicked cell as the picked day of the first calendar.
    ''' </summary>
    Private Sub T0_Click(sender As Object, e As EventArgs) Handles DayCell0.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        ' The cell's Tag must hold a grid index in the same numbering as the anchor-plus-day value
        ' that Form1_Load passes to AktTagSetzen.
        AktTagSetzen(CInt(DayCell0.Tag))
        ' Counts appear only once a day is picked in both calendars.
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    Private Sub T1_Click(sender As Object, e As EventArgs) Handles DayCell1.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell1.Tag))
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
    Private Sub T2_Click(sender As Object, e As EventArgs) Handles DayCell210.Click
        WorkdayCountLabel.Text = ""
        CalendarDaysLabel.Text = ""
        AktTagSetzen(CInt(DayCell210.Tag))
        If bolAktTag = True And bolAktTag1 = True Then
            KalendertageBerechnen()
            ArbeitstageBerechnen()
        End If
    End Sub
End Class
