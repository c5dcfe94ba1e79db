' Runs a page of percentage word problems, tasks 29 to 37, where each task button writes its
' problem into a text box, disables itself and reveals either an answer box or a solution button.
' An answer box checks the typed result against a fixed string when Enter is pressed. Once the
' answer is settled, the box locks, and after a wrong answer it also reveals the matching solution
' button, which opens a worked solution document. Two labels move to other forms by showing them
' and closing this one. A calculator helper starts the system calculator and pins it above other
' windows through the Win32 SetWindowPos call.
Imports System.Runtime.InteropServices

Public Class Proz03

    ''' <summary>
    ''' Worked numbers: 39.6 kg are 12 %, so 1 % is 3.3 kg and the crate held 330 kg. The remaining
    ''' 88 % are 290.4 kg, which Eintrag1_Keypress expects as "290,4".
    ''' </summary>
    Private Sub Aufgabe29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe29.Click
        Text1.Text = "In einer Obstkiste sind 12 % der Früchte verdorben. Der Verkäufer muss deswegen 39,6 kg wegwerfen." & Chr(10) & _
            "Wie viel kg kann er noch verkaufen?                                                                                                           Ergebnis:               kg"
        ' Disabling the button lets each task be opened only once. Focus then moves to the answer
        ' box just shown, so the learner can type at once.
        Aufgabe29.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Task 30 has no answer box; its solution button is shown right away instead.
    ''' </summary>
    Private Sub Aufgabe30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe30.Click
        Text2.Text = "In Deutschland gibt es 136 000 km² Wald, das sind 29 % der Gesamtfläche." & Chr(10) & _
            "Wie groß ist die Gesamtfläche Deutschlands?                                                   "
        Aufgabe30.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    Private Sub Aufgabe31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe31.Click
        ' Worked numbers: 52.3 / 1.056 = 49.526…, and rounding to two places gives the "49,53"
        ' that Eintrag3_Keypress expects.
        Text3.Text = "Deutschland hat 1963 für 52,3 Milliarden DM Waren importiert. Das sind 5,6 % mehr als 1962." & Chr(10) & _
            "Für wie viel DM hat Deutschland 1962 Waren importiert?                                                              Ergebnis:                Mrd " _
            & Chr(10) & "Tragen Sie das Ergebnis auf 2 Stellen nach dem Komma gerundet ein."
        Aufgabe31.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    ''' <summary>
    ''' Like task 30, this task shows its solution button directly.
    ''' </summary>
    Private Sub Aufgabe32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe32.Click
        Text4.Text = "Beim Kauf eines Grundstücks muss man 7 % Grunderwerbssteuer an das Finanzamt bezahlen." & Chr(10) & _
            "Wie viel Grunderwerbssteuer muss ein Käufer bezahlen, wenn das Grundstück 13 410 € kostet?   "
        Aufgabe32.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    ''' <summary>
    ''' Worked numbers: 40 / 12400 × 100 = 0.3226…, which rounds to the "0,32" that
    ''' Eintrag5_Keypress expects.
    ''' </summary>
    Private Sub Aufgabe33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe33.Click
        Text5.Text = "Ein Bauer versichert seine Ernte gegen Hagelschäden. Den Wert der Ernte gibt er mit " & Chr(10) & _
            "12 400 € an. Für diesen Betrag muss man 40 € Versicherungsbeitrag bezahlen." & Chr(10) & _
            "Wie viel Prozent sind das?                                                                                                   Ergebnis:            %" & Chr(10) & _
            "Tragen Sie das Ergebnis auf 2 Stellen nach dem Komma gerundet ein."
        Aufgabe33.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe34.Click
        Text6.Text = "Ein Immobilienmakler verlangt vom Käufer einer Eigentumswohnung eine " & Chr(10) & _
            "Provision von 5700 €, das sind 3 % des Kaufpreises. Wie viel kostet die Wohnung?    "
        Aufgabe34.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    ''' <summary>
    ''' Worked numbers: 200 g at 10 % hold 20 g fat. At 4 % those 20 g make 500 g in total, so 300 g
    ''' of water are added, expected as "300" with no unit.
    ''' </summary>
    Private Sub Aufgabe35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe35.Click
        Text7.Text = "Die Milch in einer 200 g Dose hat einen Fettgehalt von 10%." & _
            "Wie viel g Wasser muss man hinzugeben," & Chr(10) & _
            "um einen Fettgehalt von 4 % zu erhalten?                                                                                                         Ergebnis:            g"
        Aufgabe35.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    ''' <summary>
    ''' Reset to zero when task 36 is opened.
    ''' </summary>
    Dim zaehler As Integer
    Private Sub Aufgabe36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe36.Click
        Text8.Text = "Ein Angestellter verdient im Monat 1700 € brutto. Netto verbleiben ihm 1160 €." & Chr(10) & _
            "a) Wie hoch sind seine Abzüge in Prozent?                                                            " & Chr(10) & _
            "b) Wie viel müsste er bei gleichem Prozentsatz brutto verdienen, damit ihm netto 1700 € ausbezahlt werden?   "
        Aufgabe36.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
        zaehler = 0
    End Sub
    ''' <summary>
    ''' Worked numbers: there are 9 parts in all. Alcohol is 0.4 + 0.8 = 1.2 parts, and 1.2 / 9 =
    ''' 13.33…%, expected as "13,33" by Eintrag10_Keypress.
    ''' </summary>
    Private Sub Aufgabe37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe37.Click
        Text9.Text = "Ein Mixgetränk besteht aus 3 Teilen Orangensaft, 2 Teilen Ananassaft, 2 Teilen Mineralwasser, " & Chr(10) _
        & "1 Tei 40%iger Gin und 1 Teil 80%iger Rum." & Chr(10) & _
        "Wie viel Prozent Alkohol hat das fertige Getränk?                                                                                  Ergebnis:               %" & Chr(10) & "Tragen Sie das Ergebnis auf 2 Stellen nach dem Komma gerundet ein."
        Aufgabe37.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()

    End Sub
    ''' <summary>
    ''' Only the Enter key triggers a check, and the comparison is an exact string match. The
    ''' decimal comma is required, and "290.4", surrounding spaces or an added unit all count as
    ''' wrong. Empty input only prompts and leaves the box editable. A correct answer locks the box
    ''' without showing the solution button. A wrong one overwrites the text with the right value,
    ''' locks the box and reveals Loesung1.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            If (Eintrag1.Text = "290,4") Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "290,4"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check as Eintrag1_Keypress. Only the exact text "49,53" passes, so "49,5" or the
    ''' unrounded "49,526" are treated as wrong.
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            If (Eintrag3.Text = "49,53") Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "49,53"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check pattern. Only "0,32" passes, so ",32" or "0,320" are treated as wrong and
    ''' replaced.
    ''' </summary>
    Private Sub Eintrag5_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            If (Eintrag5.Text = "0,32") Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else

                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "0,32"
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check pattern with a whole number. Typing "300 g" fails because the unit is part of the
    ''' compared text.
    ''' </summary>
    Private Sub Eintrag7_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            If (Eintrag7.Text = "300") Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "300"
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This box belongs to task 37 but reveals Loesung9, whose click opens the task 37 solution.
    ''' The control numbers of text, entry and solution boxes do not line up one to one, so check
    ''' all three when changing a task.
    ''' </summary>
    Private Sub Eintrag10_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            If (Eintrag10.Text = "13,33") Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "13,33"
                Eintrag10.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the shell, so the system's default handler opens the
    ''' document. For tasks with an answer box, this button only appears after a wrong answer.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe29.pdf")
    End Sub
    ''' <summary>
    ''' Loesung2, 4, 6 and 8 are shown directly by their task buttons, since those tasks have no
    ''' answer box.
    ''' </summary>
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe30.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe31.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe32.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe33.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe34.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe35.pdf")
    End Sub
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe36.pdf")
    End Sub
    ''' <summary>
    ''' Opens the solution for task 37, the last task on this page.
    ''' </summary>
    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Prozent/Proz_Aufgabe37.pdf")
    End Sub

    ''' <summary>
    ''' The next page is made visible before this form closes, so the switch happens without a
    ''' moment with no page shown.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Proz04.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Flags for SetWindowPos that make it ignore the position and size arguments, so only the
    ''' Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Win32 declaration. SetLastError keeps the native error code so it can be read after a failed
    ''' call.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, _
        ByVal hWndInsertAfter As IntPtr, _
        ByVal X As Integer, _
        ByVal Y As Integer, _
        ByVal cx As Integer, _
        ByVal cy As Integer, _
        ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Holds the most recently started calculator process and is replaced on each start.
    ''' </summary>
    Dim p As Process

    ''' <summary>
    ''' WaitForInputIdle blocks until the calculator is ready for input, so MainWindowHandle has a
    ''' window to pass on. New IntPtr(-1) is HWND_TOPMOST, and with the zero coordinates ignored
    ''' through the flags, the calculator stays on top of this form without moving.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub
    ''' <summary>
    ''' Goes back to the Proz0 form in the same way Label22 goes forward: it shows the other form
    ''' first, then closes this one.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Proz0.Visible = True
        Me.Close()
    End Sub
End Class
