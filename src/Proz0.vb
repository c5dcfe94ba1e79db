''' <summary>
''' Runs a percentage-arithmetic exercise form with ten word problems, each revealed by its own
''' control, which then disables itself so the text is set once. Odd-numbered tasks show an answer
''' box that is checked on Enter against a fixed string. Even-numbered tasks have no answer box and
''' show their solution link at once. Solution links open PDF addresses through Process.Start, a
''' label switches back to the Proz01 form, and a calculator button starts the system calculator and
''' pins it on top through a Win32 call. The only state kept between events is the calculator
''' process from the last click.
''' </summary>
Public Class Proz0
    ''' <summary>
    ''' Holds the calculator process from the most recent Rechner click; each click overwrites it.
    ''' </summary>
    Private p As Process

    ''' <summary>
    ''' Flags for SetWindowPos: together they make the call ignore its position and size arguments,
    ''' which is why Rechner_Click can pass zeros and change only the z-order.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2

    ''' <summary>
    ''' Win32 declaration; the Boolean result is not checked by the caller.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" Alias _
          "SetWindowPos" (
               ByVal hWnd As IntPtr,
               ByVal hWndInsertAfter As IntPtr,
               ByVal X As Int32,
               ByVal Y As Int32,
               ByVal cx As Int32,
               ByVal cy As Int32,
               ByVal uFlags As UInt32) _
          As Boolean

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Expected answer is 2540 € less 12%: 2540 × 0,88 = 2235,20, the exact string
        ' Eintrag1_Keypress compares against.
        Text1.Text = "Ein Verein nimmt bei seinem Sommerfest 2540 € ein. Er muss davon 12% Vergnügungssteuer bezahlen.   Ergebnis:                    €" & vbLf &
            "Welcher Betrag verbleibt dem Verein?"
        ' Disabling the control makes the reveal one-shot, so focus moves to a freshly shown
        ' answer box.
        Aufgabe1.Enabled = False

        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    ''' <summary>
    ''' Even-numbered tasks have no answer box; the solution link becomes usable right away.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Text2.Text = "Auf einer Rechnung steht: Schweinebraten 18,40 €,  Brot 2,00 €, Getränk 2,40 €.     " & vbLf &
            "Wie viel muss der Gast bezahlen, wenn er 10% Trinkgeld geben will?"
        Aufgabe2.Enabled = False

        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        ' 3 of 20 pupils is 3/20 = 0,15, i.e. 15%, which Eintrag3_Keypress expects as "15" with no
        ' percent sign.
        Text3.Text = "Von den 20 Schülern einer Klasse sind 3 krank. Wie viel Prozent der Schüler sind das?   Ergebnis:          %"
        Aufgabe3.Enabled = False

        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Text4.Text = "In einer Klasse sind 8 Mädchen, das sind 25% der Schüler. Wie viel Schüler sind insgesamt in der Klasse?   "
        Aufgabe4.Enabled = False

        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        ' 138,50 € less 8% is 138,50 × 0,92 = 127,42, matching the string in Eintrag5_Keypress.
        Text5.Text = "Ein Metzger gibt auf einen Fleischverkauf von 138,50 € einen Rabatt von 8%.    Ergebnis:               €" & vbLf &
            "Wie viel muss der Kunde bezahlen? "
        Aufgabe5.Enabled = False

        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Text6.Text = "Nach einer Klassenarbeit gibt es folgende Ergebnisse:2 Schüler eine 1, " & vbLf &
            "8 Schüler eine 2, 10 Schüler eine 3, 8 Schüler eine 4 und 4 Schüler eine 5." & vbLf &
            "Wie viel Prozent haben mindestens eine 4 erreicht?                                           "
        Aufgabe6.Enabled = False

        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        ' The basket is 5% of 10 kg = 0,5 kg, so the apples weigh 9,5 kg, matched as "9,5".
        Text7.Text = "Ein Korb Äpfel wiegt 10 kg. Das Korbgewicht beträgt 5% des Gesamtgewichts." & vbLf & "Wie viel kg wiegen die Äpfel?                                                                                 Ergebnis:            kg"
        Aufgabe7.Enabled = False

        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Text8.Text = "Bei der Produktion von Schrauben entstehen üblicherweise 1,5 % Ausschuss." & vbLf & "Wie viel Schrauben wurden produziert, wenn 147 unbrauchbar waren?             "
        Aufgabe8.Enabled = False

        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        ' 38 of 40 is 0,95, expected as "95".
        Text9.Text = "In einer Klasse sind 40 Schüler. Davon werden 38 versetzt. Wie viel Prozent sind das?    Ergebnis:         %"
        Aufgabe9.Enabled = False

        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub

    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        Text10.Text = "12,5 % einer Geldsumme entsprechen 11 €. Wie hoch ist die Gesamtsumme?   "
        Aufgabe10.Enabled = False

        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub

    ''' <summary>
    ''' Only Enter (character 13) triggers a check; other keys type normally. The comparison is an
    ''' exact string match, so "2235,2", "2235.20" or an added "€" count as wrong and are replaced
    ''' with the stored answer. Only a truly empty box is treated as no answer; spaces alone count
    ''' as a wrong entry.
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag1.Text = "2235,20" Then
                MsgBox("Richtig")
                ' A correct answer locks the box but leaves the solution link hidden.
                Eintrag1.ReadOnly = True
            Else
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' On a wrong answer the box receives the correct string and is locked, and
                    ' only then does the solution link for this task appear.
                    Eintrag1.Text = "2235,20"
                    Eintrag1.ReadOnly = True

                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1_Keypress, expecting "15".
    ''' </summary>
    Private Sub Eintrag3_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag3.Text = "15" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            Else
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag3.Text = "15"
                    Eintrag3.ReadOnly = True

                    Loesung3.Visible = True
                    Loesung3.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1_Keypress, expecting "127,42"; the decimal comma is required.
    ''' </summary>
    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "127,42" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            Else
                If Eintrag5.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag5.Text = "127,42"
                    Eintrag5.ReadOnly = True

                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1_Keypress, expecting "9,5".
    ''' </summary>
    Private Sub Eintrag7_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag7.Text = "9,5" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            Else
                If Eintrag7.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag7.Text = "9,5"
                    Eintrag7.ReadOnly = True

                    Loesung7.Visible = True
                    Loesung7.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1_Keypress, expecting "95".
    ''' </summary>
    Private Sub Eintrag9_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag9.Text = "95" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            Else
                If Eintrag9.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag9.Text = "95"
                    Eintrag9.ReadOnly = True

                    Loesung9.Visible = True
                    Loesung9.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Hands the PDF address to Process.Start, which opens it with the system's handler for
        ' that address; nothing here checks the result.
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe1.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe2.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe3.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe4.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe5.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe6.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe7.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe8.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe9.pdf")
    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        Process.Start("https://www.beispielschule.example/Prozent/Proz_Aufgabe10.pdf")
    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' Proz01 is made visible before this form closes, so another form is on screen when this
        ' one goes away.
        My.Forms.Proz01.Visible = True
        Close()
    End Sub

    ''' <summary>
    ''' Starts the system calculator and keeps it above this maximized form while the pupil works.
    ''' Where calc.exe is only a launcher that has already exited, the calculator opens as it is.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click
        ' Every click starts another calculator and replaces the process held in p.
        p = Process.Start("calc.exe")
        ' WaitForInputIdle has to come first because MainWindowHandle has no window until the
        ' calculator is ready; the -1 passed as hWndInsertAfter is the Win32 topmost marker, which
        ' places the window above all non-topmost windows.
        Try
            ' müssen warten bis Anwendung im Bereitschaftsmodus ist
            p.WaitForInputIdle()
            ' Fenster nach vorne bringen
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
            ' An exited launcher has no window to wait for or to bring to the front.
        End Try
    End Sub
End Class
