' Runs a Windows Forms exercise page of ten percentage word problems, numbered 19 to 28. Each task
' handler writes its problem text into a matching label and disables its own button so it fires
' only once. Odd tasks then show an answer box, and even tasks show their solution button straight
' away. On Enter, an answer box compares its text with one fixed string; a wrong entry is replaced
' by the correct answer, the box is locked, and the solution button appears, which opens a
' worked-solution PDF. Two labels switch to other forms, and a calculator helper starts the system
' calculator and keeps it above other windows.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Public Class Proz02
    ''' <summary>
    ''' Win32 import used by Rechner_Click to change the calculator window's Z-order. The Boolean
    ''' result reports whether the call succeeded.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, _
Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click; each run replaces it with the newest
    ''' process.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' Win32 flag values for SetWindowPos: with both set, the X, Y, cx and cy arguments are
    ''' ignored, so only the Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Private Sub Aufgabe19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe19.Click
        ' Chr(10) line feeds split the label text into separate lines.
        Text1.Text = "Ein Hersteller stellt Radiogeräte zum Preis von jeweils 220 € her." & Chr(10) & "Im Fachgeschäft werden sie für jeweils 400,40 € angeboten." & Chr(10) & "Um wie viel Prozent hat sich ein Radio verteuert?                             Ergebnis:         %" & Chr(10) & "Tragen Sie das Ergebnis als gerundete ganze Zahl ein."
        ' Disabling the button keeps the task from being rewritten, and focusing the answer box
        ' lets the user type at once.
        Aufgabe19.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe20.Click
        ' Even tasks have no answer box, so their solution button is revealed immediately instead
        ' of after a wrong entry.
        Text2.Text = "In einer Klasse sind 16 Mädchen. Der Rest, 60%, sind Jungen.  Wie viel Schüler sind in der Klasse?   "
        Aufgabe20.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Aufgabe21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe21.Click
        Text3.Text = "Die Reparatur eines Autos kostet ohne 19 % Mehrwertsteuer 455 €." & Chr(10) & "Wie viel muss der Kunde bezahlen, wenn ihm die Werkstatt ein Skonto von 2 % bei Barzahlung gewährt?   Ergebnis:                 €" & Chr(10) & "Tragen Sie das Ergebnis auf 2 Stellen nach dem Komma genau ein."
        Aufgabe21.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    Private Sub Aufgabe22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe22.Click
        Text4.Text = "Nach langjähriger Beobachtung hat man festgestellt, dass Jungen" & Chr(10) & "mit 12 Jahren 84 % ihrer Endgröße erreicht haben. Ein 12-jähriger ist 158 cm groß." & Chr(10) & "Wie groß wird er als Erwachsener werden?                                                                  "
        Aufgabe22.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe23.Click
        Text5.Text = "Eine Milchsorte enthält 4,2 % Fett." & Chr(10) & "Wie viel g Fett sind in 35 l Milch enthalten, wenn 1 l Milch 1030 g wiegt?   Ergebnis:                 g"
        Aufgabe23.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub

    Private Sub Aufgabe24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe24.Click
        Text6.Text = "Im Sommerschlussverkauf sind alle Artikel 15 % billiger. Ein Kleid kostet jetzt 68,85 €." & Chr(10) & "Wie teuer war es vorher?                                                                                                  "
        Aufgabe24.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    Private Sub Aufgabe25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe25.Click
        Text7.Text = "Bei Barzahlung bekommt man häufig einen Preisnachlass (Skonto). Was muss ein Kunde bezahlen, " & Chr(10) & "wenn er auf einen Rechnungsbetrag von 886 € ein Skonto von 3 % bekommt?                                    Ergebnis:                €"
        Aufgabe25.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub

    Private Sub Aufgabe26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe26.Click
        Text8.Text = "Der Preis für einen Liter Milch ist von 0,88 € auf 1 € erhöht worden. Wie hoch ist die Erhöhung in Prozent?   "
        Aufgabe26.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    Private Sub Aufgabe27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe27.Click
        Text9.Text = "Der Bau eines Hauses hat sich um 3,5 %, das sind 6300 €, verteuert. " & Chr(10) & "Wie viel sollte das Haus ursprünglich kosten?                                       Ergebnis:               €"
        Aufgabe27.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub

    Private Sub Aufgabe28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe28.Click
        Text10.Text = "Ein Straßenbahnfahrschein für eine einfache Fahrt kostet 2 €. Ein Sammelfahrschein für 6 Fahrten kostet 10 €." & Chr(10) & "Wie viel Prozent kann man beim Kauf einer Sechserkarte sparen?                                                                           "
        Aufgabe28.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub

    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Enter starts a check: Keys.Enter is 13, so Chr(Keys.Enter) is the carriage return
        ' that KeyPress delivers for that key, and every other key is typed normally.
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Plain string comparison, not a number check: 400,40 / 220 = 1,82, an 82 % rise, so
            ' only the exact text "82" counts; "82 %", " 82" or "82,0" are treated as wrong.
            If Eintrag1.Text = "82" Then
                MsgBox("Richtig")
                ' Locking the box ends editing once the answer is accepted, and the solution
                ' button stays hidden on this path.
                Eintrag1.ReadOnly = True

            ElseIf Eintrag1.Text = "" Then
                ' A blank entry only warns and leaves the box editable, so nothing is revealed and
                ' no answer is filled in.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The correct answer overwrites the wrong entry before the box is locked, and only
                ' this failure path makes the solution button visible.
                Eintrag1.Text = "82"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If

    End Sub

    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' A comma is the decimal separator, so "530.62" fails. Worked value: 455 * 1,19 =
            ' 541,45, then * 0,98 = 530,621, rounded to 530,62.
            If Eintrag3.Text = "530,62" Then
                MsgBox("Richtig")
                ' Follows the same three-way flow as Eintrag1_Keypress: accept and lock, warn on
                ' empty, or overwrite, lock and reveal the solution.
                Eintrag3.ReadOnly = True

            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "530,62"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag5_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' 35 l × 1030 g = 36050 g, and 36050 × 0,042 = 1514,1 g; because the comparison is
            ' textual, "1514,10" or "1514.1" would be rejected.
            If Eintrag5.Text = "1514,1" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True

            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "1514,1"
                Eintrag5.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' 886 € minus 3 % is 886 × 0,97 = 859,42 €, which is the 26,58 € discount taken off.
            If Eintrag7.Text = "859,42" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True

            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "859,42"
                Eintrag7.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag9_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' A rise of 3,5 % equal to 6300 € gives 6300 / 0,035 = 180000 €; writing it with
            ' grouping, as "180.000", fails the exact comparison.
            If Eintrag9.Text = "180000" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True

            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "180000"
                Eintrag9.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Each solution handler passes one fixed PDF address to Process.Start; the handler numbers
        ' are offset from the task numbers by 18, so Loesung1 opens task 19's sheet and Loesung10
        ' opens task 28's.
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe19.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe20.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe21.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe22.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe23.pdf")

    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe24.pdf")
    End Sub

    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe25.pdf")
    End Sub

    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe26.pdf")
    End Sub

    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe27.pdf")
    End Sub

    Private Sub Loesung10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung10.Click
        Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe28.pdf")
    End Sub

 
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' The Proz03 default form instance is made visible before this form closes.
        Proz03.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the calculator and waits until it is idle for input, so that its main window is
    ''' likely to exist before its handle is read.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)

        ' The new process replaces any earlier one stored in p.
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()

        ' New IntPtr(-1) is HWND_TOPMOST, which places the calculator above all non-topmost
        ' windows; the zero position and size are ignored because of SWP_NOSIZE Or SWP_NOMOVE.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, _
        0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Same switch as Label22_Click: the Proz0 form instance is shown before this form closes.
        Proz0.Visible = True
        Me.Close()
    End Sub
End Class
