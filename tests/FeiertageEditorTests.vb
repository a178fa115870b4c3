''' <summary>
''' The holiday editor as the user reaches it: through the main window's menu, with the year file
''' in a folder of its own.
''' </summary>
Public Class FeiertageEditorTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new folder with a unique name, so year files never pass from one test to
    ''' the next; Dispose deletes it with its contents.
    ''' </summary>
    Private ReadOnly sOrdner As String = Path.Combine(Path.GetTempPath(), "Monatskalender.Tests." & Guid.NewGuid().ToString("N"))
    Private ReadOnly f As New Form1
    Private ReadOnly ed As frmFeiertage

    Public Sub New()
        Directory.CreateDirectory(sOrdner)
        ' sPfad is where the editor reads and writes the year files, so it must point at the
        ' folder before the editor opens.
        sPfad = sOrdner
        f.Show()
        ' The editor opens with the year the module holds; here a leap year unlike the one edited.
        ModMain.iJahr = 2028
        ' Single fails unless the menu click left exactly one editor open.
        f.FeiertageFürEinJahrEditierenToolStripMenuItem.PerformClick()
        ed = Application.OpenForms.OfType(Of frmFeiertage).Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Windows are closed before the folder is deleted.
        AlleFensterSchliessen()
        f.Dispose()
        Directory.Delete(sOrdner, True)
    End Sub

    Private Sub JahrEintippen(ByVal sJahr As String)
        ' The box is emptied first because Tippe appends each key it lets through.
        ed.YearTextBox.Text = ""
        Tippe(ed.YearTextBox, sJahr)
    End Sub

    <Fact>
    Public Sub EditedYearIsSavedToItsFileAndReadBack()
        Assert.Equal("D-SH  Schleswig-Holstein", ed.cbLand.Text)
        Assert.Equal("2028", ed.YearTextBox.Text)
        ed.cbLand.Text = "D-BY  Bayern"
        JahrEintippen("2027")
        Assert.Equal({"Januar", "01.01.2027", "Neujahrstag"}, {ed.lblMonat.Text, ed.lblD1.Text, ed.lblF1.Text})
        Assert.Equal({"06.01.2027", "Heilige Drei Könige"}, {ed.lblD6.Text, ed.lblF6.Text})
        Assert.Equal({"31.01.2027", ""}, {ed.lblD31.Text, ed.lblF31.Text})
        ' Leaving January asks one question, answered No here.
        Assert.Equal(1, Antworte(DialogResult.No, Sub() ed.btNext.PerformClick()))
        Assert.Equal({"Februar", "08.02.2027"}, {ed.lblMonat.Text, ed.lblD8.Text})
        ' A typed bar shows as a slash, since each line of the year file uses "|" to split its
        ' fields.
        Tippe(ed.lblF8, "Tag|X")
        Tippe(ed.lblF18, "Y|Z")
        Assert.Equal({"Tag/X", "Y/Z"}, {ed.lblF8.Text, ed.lblF18.Text})
        Assert.Equal(1, Antworte(DialogResult.Yes, Sub() ed.btNext.PerformClick()))
        Assert.Equal({"März", "01.03.2027"}, {ed.lblMonat.Text, ed.lblD1.Text})
        Tippe(ed.lblF1, "Frühling")
        Tippe(ed.lblA1, "j")
        ' Storing asks nothing and writes the year file.
        Assert.Equal(0, Antworte(DialogResult.No, Sub() ed.btStore.PerformClick()))

        Dim sDatei = Path.Combine(sOrdner, "Feiertage2027.fda")
        Dim zeilen = File.ReadAllLines(sDatei)
        ' The file holds 367 lines: one region header, one line per day of 2027 and a closing "||"
        ' line. So a day's index is its day of the year: 8 February is 31+8=39, 18 February is 49
        ' and 1 March is 31+28+1=60.
        Assert.Equal(367, zeilen.Length)
        Assert.StartsWith("D-BY  Bayern|", zeilen(0))
        Assert.Equal("01.01.2027|Neujahrstag|", zeilen(1))
        Assert.Equal("08.02.2027|Tag/X|", zeilen(39))
        Assert.Equal("18.02.2027|Y/Z|", zeilen(49))
        ' The lower-case j typed in the mark column is stored as J.
        Assert.Equal("01.03.2027|Frühling|J", zeilen(60))
        Assert.Equal({"31.12.2027||", "||"}, {zeilen(365), zeilen(366)})

        ' Another year, then this one again: the file is read, and saving it again changes nothing.
        JahrEintippen("2029")
        Assert.Equal("01.01.2029", ed.lblD1.Text)
        ' Typing 2027 again reads the stored file, so the edits come back in the editor.
        JahrEintippen("2027")
        Assert.Equal({"Januar", "01.01.2027", "Neujahrstag", "16"}, {ed.lblMonat.Text, ed.lblD1.Text, ed.lblF1.Text, ed.HolidayCountLabel.Text})
        Antworte(DialogResult.No, Sub() ed.btNext.PerformClick())
        Assert.Equal("Tag/X", ed.lblF8.Text)
        ed.btNext.PerformClick()
        Assert.Equal({"Frühling", "J"}, {ed.lblF1.Text, ed.lblA1.Text})
        ed.btStore.PerformClick()
        ' Storing the loaded year again writes the same lines.
        Assert.Equal(zeilen, File.ReadAllLines(sDatei))
    End Sub

    <Fact>
    Public Sub ChoosingARegionReadsTheSavedFileOfTheYearInTheBox()
        ed.cbLand.Text = "D-BY  Bayern"
        JahrEintippen("2027")
        ' 2028 is the year the editor opened with; typing it back still loads that year.
        JahrEintippen("2028")
        Assert.Equal({"01.01.2028", "06.01.2028", "Heilige Drei Könige"}, {ed.lblD1.Text, ed.lblD6.Text, ed.lblF6.Text})
        ed.btStore.PerformClick()
        Dim sDatei = Path.Combine(sOrdner, "Feiertage2028.fda")
        Dim zeilen = File.ReadAllLines(sDatei)
        ' Index 6 is 6 January, one line after the region header.
        Assert.Equal("06.01.2028|Heilige Drei Könige|", zeilen(6))
        Tippe(ed.lblF28, "x")
        ' Leaving February after an edit asks one question; the answer No keeps the file on disk
        ' as it was.
        Assert.Equal(1, Antworte(DialogResult.No, Sub() ed.btNext.PerformClick()))
        ' The file as an earlier save left it, unlike the table in the editor.
        zeilen(6) = "06.01.2028|Dreikönigstag|J"
        File.WriteAllLines(sDatei, zeilen)
        ' Changing the region reloads the file of the year in the box. The editor shows the name
        ' and mark from the file, not the table it had, and goes back to January.
        ed.cbLand.Text = "D-SH  Schleswig-Holstein"
        Assert.Equal({"Januar", "01.01.2028", "Dreikönigstag", "J"}, {ed.lblMonat.Text, ed.lblD1.Text, ed.lblF6.Text, ed.lblA6.Text})
    End Sub

    <Fact>
    Public Sub MarkColumnTakesOneJOnDaysWithADateAndNamesTakeNoBar()
        ed.cbLand.Text = "D-BY  Bayern"
        JahrEintippen("2027")
        Antworte(DialogResult.No, Sub() ed.btNext.PerformClick())
        ' February 2027 has no 29th, so that row has no date and its mark stays empty.
        Tippe(ed.lblA29, "j")
        Assert.Equal("", ed.lblA29.Text)
        ' The mark column holds at most one character, so the second j is refused.
        Tippe(ed.lblA2, "jj")
        Assert.Equal("J", ed.lblA2.Text)
        ' Space and Enter leave an existing J unchanged.
        Tippe(ed.lblA2, " " & vbCr)
        Assert.Equal("J", ed.lblA2.Text)
        ' Any other first character is accepted, and a j after it is refused.
        Tippe(ed.lblA20, "xj")
        Assert.Equal("x", ed.lblA20.Text)
        ' A space on an empty mark leaves it empty.
        Tippe(ed.lblA9, " ")
        Assert.Equal("", ed.lblA9.Text)
        Tippe(ed.lblF20, "a|b")
        Assert.Equal("a/b", ed.lblF20.Text)
    End Sub

End Class
