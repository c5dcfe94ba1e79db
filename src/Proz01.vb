' Drives a percentage-exercise form in which each task button writes its problem into a label and
' disables itself, so each problem is shown only once. For tasks 11, 13, 15 and 17 it reveals an
' answer box. On Enter, that box compares the typed text with a fixed string. A correct answer
' locks the box, while a wrong one is overwritten with the expected value and locked, and the
' matching solution button appears. The other tasks reveal their solution button at once, and
' solution buttons open a PDF through the shell.
Imports System.Runtime.InteropServices

Public Class Proz01


    Private Sub Aufgabe11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe11.Click
        ' The expected answer is 3500 × 2.5 % = 87.5 m³, the yearly growth that can be cut without
        ' shrinking the stock; Eintrag1_Keypress checks it as "87,5".
        Text1.Text = "In einem Wald stehen 3500 m³ Holz. Jährlich kommen 2,5 % dazu." & Chr(10) & "Wie viel m³ Holz können geschlagen werden, wenn der Bestand erhalten bleiben soll?   Ergebnis:              m³"
        ' Disabling the button means the problem text is written and the answer box revealed only
        ' once per form instance.
        Aufgabe11.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe12.Click
        ' This task has no answer box, so its solution button becomes visible right away and takes
        ' focus.
        Text2.Text = "Für einen Kühlschrank zahlt der Käufer eine Anzahlung von 315 €. Das sind 35 % des Kaufpreises.   " & Chr(10) & "Wie teuer ist der Kühlschrank?"
        Aufgabe12.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Aufgabe13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe13.Click
        ' Only part a) is checked: 7 % of 75 kg = 5.25 kg, entered as "5,25". Part b) already
        ' shows its result in the text.
        Text3.Text = "Ein  Erwachsener hat eine Blutmenge von 7 % seines Körpergewichts." & Chr(10) & _
                      "a) Wie viel kg  Blut hat ein Erwachsener mit 75 kg Körpergewicht?                         Ergebnis:            kg" & Chr(10) & _
                      "b) Ein Autofahrer wird bestraft, wenn sein Blutalkoholgehalt 0,5 ‰ beträgt. " & Chr(10) & _
                      "Welcher Alkoholmenge in g entspricht dies bei einem Körpergewicht von 75 kg?     Ergebnis: 2,625 g "

        Aufgabe13.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        ' Resets the field that Eintrag3_Keypress sets to 1 when it fills in the answer for the
        ' user.
        a = 0
    End Sub

    Private Sub Aufgabe14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe14.Click
        Text4.Text = "An einem Unternehmen sind Herr Schmitz mit 35 000 € und Herr Meier mit " & Chr(10) & _
                          "52 500 € beteiligt. Das Unternehmen macht einen Gewinn von 10 000 €. " & Chr(10) & _
                          "Wie viel von dem Gewinn erhält Herr Schmitz?                                               "
        Aufgabe14.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe15.Click
        ' Expected 25: the raise of 195 − 156 = 39 € over the old 156 € is 0.25, which is 25 %.
        Text5.Text = "Die Miete für ein Zimmer wird von 156 € auf 195 € erhöht. Wie hoch ist die Erhöhung in Prozent?   Ergebnis:        %" & Chr(10) & _
                     "Tragen Sie das Ergebnis als gerundete ganze Zahl ein."
        Aufgabe15.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub

    Private Sub Aufgabe16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe16.Click
        Text6.Text = "Nach einer Mieterhöhung von 7,5 % muss der Mieter 71,25 € mehr bezahlen. Wie hoch war die alte Miete?   "

        Aufgabe16.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    Private Sub Aufgabe17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe17.Click
        ' Expected 94.5: the room holds 15 × 10 × 3 = 450 m³, and 21 % of 450 is 94.5, checked as
        ' "94,5".
        Text7.Text = "Luft besteht zu 21 % aus Sauerstoff. Wie viel m³ Sauerstoff befinden sich in einem Raum " & Chr(10) & _
                     "mit einer Länge von 15 m, einer Breite von 10 m und einer Höhe von 3 m?                             Ergebnis:            m³"
        Aufgabe17.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub

    Private Sub Aufgabe18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe18.Click
        Text8.Text = "Ein Theater verlangt folgende Preise:" & Chr(10) & _
                     "                                                  Erwachsene    Schüler" & Chr(10) & _
                     "-------------------------------------------------------------------- " & Chr(10) & _
                     "Reihe 1 - 10                                     18€              14€    " & Chr(10) & _
                     "Reihe 11 - 20                                   12€                9€    " & Chr(10) & _
                     "Reihe 21 - 30                                     8€           5,50€    " & Chr(10) & _
                     "Empore                                              5€           2,50€   " & Chr(10) & _
                     "Wie viel Prozent zahlt ein Schüler, der in Reihe 11 - 20 sitzt, gegenüber einem Erwachsenen weniger?   "
        Aufgabe18.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Reacts only to Enter (Chr(13)); every other key passes to the text box unchanged.
        If e.KeyChar = Chr(13) Then
            ' The comparison is an exact string match with a decimal comma, so "87.5", "87,50" or
            ' added spaces count as wrong and get replaced.
            If Eintrag1.Text = "87,5" Then
                MsgBox("Richtig", MsgBoxStyle.OkOnly)
                Eintrag1.ReadOnly = True
            Else
                ' Empty input only prompts; the box stays editable so the user can still answer.
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly)
                    ' Writing the expected value and locking the box ends the task; only on this
                    ' path does the solution button for task 11 appear.
                    Eintrag1.Text = "87,5"
                    Eintrag1.ReadOnly = True
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag3.Text = "5,25" Then
                MsgBox("Richtig", MsgBoxStyle.OkOnly)
                Eintrag3.ReadOnly = True
            Else
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly)
                    Eintrag3.Text = "5,25"
                    Eintrag3.ReadOnly = True
                    Loesung3.Visible = True
                    Loesung3.Focus()
                    ' Records that the value for task 13 had to be filled in; Aufgabe13_Click sets
                    ' it back to 0.
                    a = 1
                End If
            End If
        End If
    End Sub

    Private Sub Eintrag6_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The task text asks for a rounded whole number, and only "25" matches; "25,0" or "25
            ' %" take the wrong-answer path.
            If Eintrag6.Text = "25" Then
                MsgBox("Richtig", MsgBoxStyle.OkOnly)
                Eintrag6.ReadOnly = True
            Else
                If Eintrag6.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly)
                    Eintrag6.Text = "25"
                    Eintrag6.ReadOnly = True
                    ' The wrong-answer path for task 15 reveals Loesung5, while Loesung6 belongs
                    ' to task 16 and is shown by Aufgabe16_Click.
                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub Eintrag8_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag8.Text = "94,5" Then
                MsgBox("Richtig", MsgBoxStyle.OkOnly)
                Eintrag8.ReadOnly = True
            Else
                If Eintrag8.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly)
                    Eintrag8.Text = "94,5"
                    Eintrag8.ReadOnly = True
                    ' Task 17's answer box reveals Loesung7; Loesung8 belongs to task 18 and is
                    ' shown by Aufgabe18_Click.
                    Loesung7.Visible = True
                    Loesung7.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Process.Start with an address hands it to the shell's default handler, and each solution
        ' button opens the PDF named after its task number.
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe11.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe12.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe13.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe14.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe15.pdf")
    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe16.pdf")
    End Sub

    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe17.pdf")
    End Sub

    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Prozent/Proz_Aufgabe18.pdf")
    End Sub


    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' Shows the default instance of Proz02 first, then closes this form.
        Proz02.Visible = True
        Close()
    End Sub

    ''' <summary>
    ''' Holds the calculator process started in Rechner_Click so its main window handle can be read
    ''' afterwards.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' With both flags passed to SetWindowPos, the X, Y, cx and cy arguments are ignored and only
    ''' the window's z-order is changed.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Win32 SetWindowPos from user32.dll, declared with IntPtr window handles and an unsigned flag
    ''' word.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean

    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        ' Waits until the calculator is idle for input so that MainWindowHandle refers to a
        ' created window before it is passed on.
        p.WaitForInputIdle()
        ' The zero position and size arguments have no effect because of SWP_NOSIZE and
        ' SWP_NOMOVE; only the insert-after handle is applied.
        SetWindowPos(p.MainWindowHandle, New System.IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

    ''' <summary>
    ''' Set to 0 when task 13 is opened and to 1 when its answer had to be filled in.
    ''' </summary>
    Private a As Integer

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Same pattern as Label22_Click: makes the default instance of Proz0 visible, then closes
        ' this form.
        Proz0.Visible = True
        Close()

    End Sub
End Class
