' Shows percentage word problems 38 to 43 on one form and checks some of the answers. Each
' exercise button writes its problem text into a label and disables itself. It then reveals either
' a solution button or an answer box, and moves focus there. Answer boxes compare the entry with a
' fixed string when Enter is pressed. A wrong entry is overwritten with the expected answer and
' the solution button is revealed. Solution buttons open a PDF through the shell, and Label4
' returns to the Proz0 form.
Imports System.Runtime.InteropServices

Public Class Proz04


    ''' <summary>
    ''' SetLastError lets a failed call be inspected afterwards through Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click, so its window handle can be read
    ''' after start-up.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 flag telling SetWindowPos to ignore the size arguments.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    ''' <summary>
    ''' Win32 flag telling SetWindowPos to ignore the position arguments.
    ''' </summary>
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Set to 0 when exercise 39, 41 or 42 is opened, and to 1 when box 2 or box 5 receives a wrong
    ''' answer.
    ''' </summary>
    Dim a As Integer



    ''' <summary>
    ''' Disabling the button means each problem can be opened only once per form instance. Focus
    ''' moves to the newly shown control so Enter or Space can act on it directly.
    ''' </summary>
    Private Sub Aufgabe38_Click(sender As Object, e As EventArgs) Handles Aufgabe38.Click
        Text1.Text = "Ein Händler gibt beim Kauf einer Maschine 15% Rabatt auf den Listenpreis." & vbLf & "Der Kunde muss nach Abzug von 3% Skonto noch 1319,20 € bezahlen." & vbLf & "Wie hoch war der Listenpreis?                                                                            "
        Aufgabe38.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub

    Private Sub Aufgabe39_Click(sender As Object, e As EventArgs) Handles Aufgabe39.Click
        ' Part b already shows its result, 153 000 €, which equals the expected part-a answer
        ' times the profit: 1800 × 85.
        Text2.Text = "In einer Zeitung wirbt eine Firma für ein Produkt. Die Zeitung hat 90 000 Bezieher." & vbLf & "Man schätzt, dass 50% der Bezieher die Anzeige lesen und 4% davon das Produkt kaufen.        " & vbLf & "a) Mit wie viel Käufern kann die Firma rechnen?                                                                           Ergebnis:             " & vbLf & "b) Wie hoch ist der Gesamtgewinn, wenn die Firma 85 € Gewinn pro Produkt macht? Ergebnis: 153 000 €"
        Aufgabe39.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
        a = 0

    End Sub
    Private Sub Aufgabe40_Click(sender As Object, e As EventArgs) Handles Aufgabe40.Click
        Text3.Text = "Ein Händler gibt 10% Rabatt auf den Listenpreis, ein anderer" & vbLf & "7% Rabatt und zusätzlich 3% Skonto." & vbLf & "Wie viel Prozent muss der Kunde beim günstigeren Händler bezahlen?      "
        Aufgabe40.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()

    End Sub

    Private Sub Aufgabe41_Click(sender As Object, e As EventArgs) Handles Aufgabe41.Click
        ' The printed part-b result follows from 0,40 / 2,75 × 100 ≈ 14,55.
        Text4.Text = "Der größte je gemessene Mensch war 2,75 m, der kleinste 0,40 m." & vbLf & "a) Wie viel Prozent betrug die Länge des Großen von der Länge des Kleinen?   Ergebnis:               %" & vbLf & "b) Wie viel Prozent betrug die Länge des Kleinen von der Länge des Großen? Ergebnis: 14,55 %"
        Aufgabe41.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe42_Click(sender As Object, e As EventArgs) Handles Aufgabe42.Click
        Text5.Text = "Ein Bauer versichert seine Ernte mit 50 000 € gegen Hagelschaden." & vbLf & "a) Wie hoch ist seine Jahresprämie bei einem Prozentsatz von 7,5 %? " & vbLf & "b) Seine Feuerversicherung verlangt 0,4 % der Versicherungssumme als Prämie. " & vbLf & "Die Prämie beträgt 120 €. Wie hoch ist die Versicherungssumme?                           " & vbLf & "c) Für  seine Hausratversicherung über 32 000 € muss er 80 € bezahlen. " & vbLf & "Wie hoch ist der Prozentsatz?"
        Aufgabe42.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe43_Click(sender As Object, e As EventArgs) Handles Aufgabe43.Click
        Text6.Text = "Für eine Kfz-Haftpflichtversicherung muss der Versicherungsnehmer noch 40 % von " & vbLf & "ursprünglich 726,40 € bezahlen. Nach einem Schadensfall muss er 55 % bezahlen." & vbLf & "Bis zu welcher Schadenshöhe lohnt es sich, den Schaden selbst zu bezahlen, wenn er " & vbLf & "1 Jahr 55 %, 2 Jahre 50 % und 3 Jahre 45 % bezahlen muss, um wieder in den " & vbLf & "ursprünglichen Tarif zu kommen?                                                                                            Ergebnis:               €"
        Aufgabe43.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()

    End Sub
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter (character 13) triggers the check, so other keys go into the box as normal
        ' typing.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            ' The check is an exact text match, derived as 90 000 × 50 % × 4 % = 1800. Entries
            ' such as "1 800" or "1800,0" therefore count as wrong.
            If Eintrag2.Text = "1800" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' The expected value replaces the wrong entry and the box is locked. The solution
                ' button is then shown so the worked solution can be opened.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "1800"
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
                a = 1
            End If
        End If
    End Sub
    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            ' The expected text uses a decimal comma, from 2,75 / 0,40 × 100 = 687,5. An entry of
            ' "687.5" is therefore treated as wrong.
            If Eintrag5.Text = "687,5" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "687,5"
                Eintrag5.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
                a = 1
            End If
        End If
    End Sub
    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            ' The match is exact, so both decimals are required: "363,2" does not match "363,20".
            If Eintrag10.Text = "363,20" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "363,20"
                Eintrag10.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()

            End If
        End If
    End Sub
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start hands the address to the shell, which opens it in the default program for
        ' that link type.
        Process.Start("https://www.exercise-site.example/Prozent/Proz_Aufgabe38.pdf")
    End Sub


    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.exercise-site.example/Prozent/Proz_Aufgabe39.pdf")

    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.exercise-site.example/Prozent/Proz_Aufgabe40.pdf")

    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.exercise-site.example/Prozent/Proz_Aufgabe41.pdf")

    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.exercise-site.example/Prozent/Proz_Aufgabe42.pdf")

    End Sub


    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.exercise-site.example/Prozent/Proz_Aufgabe43.pdf")

    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)

        ' Process.Start returns the started process, which is kept in p.
        p = Process.Start("calc.exe")
        ' Waiting until the calculator's message loop is idle gives its main window time to exist,
        ' so MainWindowHandle is filled in.
        p.WaitForInputIdle()
        ' An IntPtr of -1 is the Win32 HWND_TOPMOST value, which keeps the calculator above other
        ' windows. Both flags are set, so the zero position and size arguments are ignored.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub


    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' The Proz0 form is made visible before this form closes.
        Proz0.Visible = True
        Me.Close()
    End Sub


End Class
