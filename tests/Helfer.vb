<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does with the mouse and the keyboard, done on the program's real controls.
''' </summary>
Friend Module Helfer

    Public Sub Klick(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Each key goes through the box's KeyPress handlers; a key they let through is typed.</summary>
    Public Sub Tippe(ByVal tb As TextBox, ByVal sText As String)
        For Each ch As Char In sText
            Dim e As New KeyPressEventArgs(ch)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tb, {e})
            If e.KeyChar <> ChrW(0) Then tb.Text &= e.KeyChar
        Next
    End Sub

    ''' <summary>Runs aktion and answers each message box it opens with the button antwort (Mono's buttons read "Yes" and "No"); returns how many were asked.</summary>
    Public Function Antworte(ByVal antwort As DialogResult, ByVal aktion As Action) As Integer
        Dim iGefragt As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   Dim bt = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = antwort.ToString() OrElse b.DialogResult = antwort)
                                   If f.Modal AndAlso bt IsNot Nothing Then iGefragt += 1 : bt.PerformClick()
                               Next
                           End Sub
        t.Start()
        aktion()
        t.Stop()
        t.Dispose()
        Return iGefragt
    End Function

    Public Sub AlleFensterSchliessen()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            frm.Close()
        Next
    End Sub

    Public Function Zellen(ByVal f As Form1, ByVal bRechts As Boolean) As Label()
        Return f.Controls.OfType(Of Label).Where(Function(l) l.Tag IsNot Nothing AndAlso (l.Left >= f.Label4.Left) = bRechts).OrderBy(Function(l) CInt(l.Tag)).ToArray()
    End Function

    ''' <summary>The cell of day iTag of the shown month (not a grey day of a neighbouring month).</summary>
    Public Function Tag(ByVal f As Form1, ByVal bRechts As Boolean, ByVal iTag As Integer) As Label
        Return Zellen(f, bRechts).First(Function(l) l.Text = CStr(iTag) AndAlso l.ForeColor <> Color.Gray)
    End Function

    ''' <summary>Steps a calendar with its own year and month labels until it shows iMonat/iJahr.</summary>
    Public Sub Gehe(ByVal f As Form1, ByVal bRechts As Boolean, ByVal iMonat As Integer, ByVal iJahr As Integer)
        Dim lblJ As Label = If(bRechts, f.LblJahr1, f.LblJahr)
        Dim lblM As Label = If(bRechts, f.LblMonat1, f.LblMonat)
        Do While lblM.Text <> N2Monat(iMonat) : Klick(If(bRechts, f.NextMonthLabelTwo, f.NextMonthLabel)) : Loop
        Do While CInt(lblJ.Text) < iJahr : Klick(If(bRechts, f.YearForwardLabelTwo, f.YearForwardLabel)) : Loop
        Do While CInt(lblJ.Text) > iJahr : Klick(If(bRechts, f.YearBackLabelTwo, f.YearBackLabel)) : Loop
    End Sub

End Module
