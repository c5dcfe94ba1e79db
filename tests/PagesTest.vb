Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Prozent_neu
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the five pages as a pupil does. Each test runs on a thread of its own, so it gets its own
''' default form instances (My.Forms), and clicks and key presses go through the controls' own
''' OnClick / OnKeyPress, which run the handlers wired by their Handles clauses.
''' </summary>
Public Class PagesTest

    ''' <summary>
    ''' Starts the built program as a separate process under mono and passes only if it is still
    ''' running after four seconds, so a crash or early exit during startup fails the test.
    ''' </summary>
    <Fact>
    Public Sub Program_starts_and_keeps_running()
        ' The assembly path is wrapped in quotes so a path with spaces reaches mono as one
        ' argument; UseShellExecute False makes Process.Start run mono directly.
        Dim app = Process.Start(New ProcessStartInfo("mono", """" & GetType(Proz0).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit(4000) returns True only when the process ended within the four seconds,
            ' so False here means it kept running.
            Assert.False(app.WaitForExit(4000), "the program stopped at once")
        Finally
            ' The HasExited check avoids calling Kill on a process that has already ended.
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    ''' <summary>
    ''' Each row gives a page, the number of its first Aufgabe control, and per task the control it
    ''' should reveal: an Eintrag box (the task text then contains "Ergebnis:") or a Loesung. For
    ''' example, in row Proz01 the fifth entry maps Aufgabe15 and Text5 to Eintrag6.
    ''' </summary>
    <Theory>
    <InlineData("Proz0", 1, "Eintrag1 Loesung2 Eintrag3 Loesung4 Eintrag5 Loesung6 Eintrag7 Loesung8 Eintrag9 Loesung10")>
    <InlineData("Proz01", 11, "Eintrag1 Loesung2 Eintrag3 Loesung4 Eintrag6 Loesung6 Eintrag8 Loesung8")>
    <InlineData("Proz02", 19, "Eintrag1 Loesung2 Eintrag3 Loesung4 Eintrag5 Loesung6 Eintrag7 Loesung8 Eintrag9 Loesung10")>
    <InlineData("Proz03", 29, "Eintrag1 Loesung2 Eintrag3 Loesung4 Eintrag5 Loesung6 Eintrag7 Loesung8 Eintrag10")>
    <InlineData("Proz04", 38, "Loesung1 Eintrag2 Loesung3 Eintrag5 Loesung5 Eintrag10")>
    Public Sub Opening_a_task_writes_its_text_and_offers_its_box_or_solution(page As String, firstTask As Integer, shown As String)
        RunUi(Sub()
                  Dim f = Show(page)
                  Dim targets = shown.Split(" "c)
                  For i = 0 To targets.Length - 1
                      ' Task i is Aufgabe(firstTask+i) but its text goes to Text(i+1), e.g. Proz02
                      ' with i=2 means Aufgabe21 and Text3.
                      Dim task = f.Controls("Aufgabe" & (firstTask + i))
                      Dim text = f.Controls("Text" & (i + 1))
                      ' The text is cleared first so the NotEqual check proves that the click
                      ' itself wrote it.
                      text.Text = ""
                      Click(task)
                      Assert.NotEqual("", text.Text)
                      Assert.Equal(targets(i).StartsWith("Eintrag"), text.Text.Contains("Ergebnis:"))
                      ' An opened task is disabled, so each task can be opened only once.
                      Assert.False(task.Enabled)
                      Assert.True(f.Controls(targets(i)).Visible, task.Name & " shows " & targets(i))
                  Next
              End Sub)
    End Sub

    ''' <summary>
    ''' Rows give page, task number, answer box, the right answer as the program formats it (decimal
    ''' comma), and the Loesung a wrong answer reveals. Box and solution numbers need not match the
    ''' task order, e.g. Proz03 task 37 uses Eintrag10 and Loesung9.
    ''' </summary>
    <Theory>
    <InlineData("Proz0", 1, "Eintrag1", "2235,20", "Loesung1")>
    <InlineData("Proz0", 3, "Eintrag3", "15", "Loesung3")>
    <InlineData("Proz0", 5, "Eintrag5", "127,42", "Loesung5")>
    <InlineData("Proz0", 7, "Eintrag7", "9,5", "Loesung7")>
    <InlineData("Proz0", 9, "Eintrag9", "95", "Loesung9")>
    <InlineData("Proz01", 11, "Eintrag1", "87,5", "Loesung1")>
    <InlineData("Proz01", 13, "Eintrag3", "5,25", "Loesung3")>
    <InlineData("Proz01", 15, "Eintrag6", "25", "Loesung5")>
    <InlineData("Proz01", 17, "Eintrag8", "94,5", "Loesung7")>
    <InlineData("Proz02", 19, "Eintrag1", "82", "Loesung1")>
    <InlineData("Proz02", 21, "Eintrag3", "530,62", "Loesung3")>
    <InlineData("Proz02", 23, "Eintrag5", "1514,1", "Loesung5")>
    <InlineData("Proz02", 25, "Eintrag7", "859,42", "Loesung7")>
    <InlineData("Proz02", 27, "Eintrag9", "180000", "Loesung9")>
    <InlineData("Proz03", 29, "Eintrag1", "290,4", "Loesung1")>
    <InlineData("Proz03", 31, "Eintrag3", "49,53", "Loesung3")>
    <InlineData("Proz03", 33, "Eintrag5", "0,32", "Loesung5")>
    <InlineData("Proz03", 35, "Eintrag7", "300", "Loesung7")>
    <InlineData("Proz03", 37, "Eintrag10", "13,33", "Loesung9")>
    <InlineData("Proz04", 39, "Eintrag2", "1800", "Loesung2")>
    <InlineData("Proz04", 41, "Eintrag5", "687,5", "Loesung4")>
    <InlineData("Proz04", 43, "Eintrag10", "363,20", "Loesung6")>
    Public Sub Enter_checks_the_answer(page As String, task As Integer, box As String, answer As String, solution As String)
        RunUi(Sub()
                  Dim f = Show(page)
                  Click(f.Controls("Aufgabe" & task))
                  Dim entry = DirectCast(f.Controls(box), RichTextBox)

                  ' Enter on an empty box must still show exactly one message box (checked in
                  ' PressEnter), leave the box empty and editable, and reveal nothing.
                  PressEnter(entry)
                  Assert.Equal("", entry.Text)
                  Assert.False(entry.ReadOnly, "an empty box stays editable")
                  Assert.False(f.Controls(solution).Visible)

                  ' "1" is wrong for every row; the asserts expect the box to be replaced by the
                  ' right answer and locked.
                  entry.Text = "1"
                  PressEnter(entry)
                  Assert.Equal(answer, entry.Text)
                  Assert.True(entry.ReadOnly)
                  Assert.True(f.Controls(solution).Visible, "a wrong answer offers " & solution)

                  ' Closing disposes the default instance, so Show gets a fresh form with the task
                  ' unopened for the right-answer pass.
                  f.Close()
                  f = Show(page)
                  Click(f.Controls("Aufgabe" & task))
                  entry = DirectCast(f.Controls(box), RichTextBox)
                  entry.Text = answer
                  PressEnter(entry)
                  Assert.Equal(answer, entry.Text)
                  Assert.True(entry.ReadOnly)
                  Assert.False(f.Controls(solution).Visible, "a right answer offers no " & solution)
              End Sub)
    End Sub

    <Fact>
    Public Sub More_walks_through_the_pages_and_back_returns_to_page_one()
        RunUi(Sub()
                  Dim pages = {"Proz0", "Proz01", "Proz02", "Proz03", "Proz04"}
                  Dim f = Show(pages(0))
                  For i = 1 To pages.Length - 1
                      Click(f.Controls("Label22"))
                      ' Closing a shown, non-modal form disposes it, so IsDisposed proves Label22
                      ' closed the current page.
                      Assert.True(f.IsDisposed, pages(i - 1) & " closes")
                      f = Page(pages(i))
                      Assert.True(f.Visible, pages(i) & " is shown")
                  Next
                  For i = 1 To pages.Length - 1
                      ' Page one is closed before each back click, so its Visible state afterwards
                      ' proves Label4 reopened it rather than it simply staying open.
                      Page(pages(0)).Close()
                      f = Show(pages(i))
                      Click(f.Controls("Label4"))
                      Assert.True(f.IsDisposed, pages(i) & " closes")
                      Assert.True(Page(pages(0)).Visible, "zurück from " & pages(i))
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub Calculator_button_starts_calc_from_the_path()
        Dim stubs = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the output directory to the nearest ancestor that has a "stubs" folder.
        Do Until Directory.Exists(Path.Combine(stubs, "stubs"))
            stubs = Path.GetDirectoryName(stubs)
        Loop
        ' The stubs folder is put first on the process-wide PATH so the click finds the stub
        ' calculator before any other, including on the UI thread.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(stubs, "stubs") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        RunUi(Sub()
                  Dim f = DirectCast(Show("Proz0"), Proz0)
                  Click(f.Rechner)
                  ' Reads the private field p by reflection to get the Process the click started.
                  Dim calc = DirectCast(GetType(Proz0).GetField("p", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                  Try
                      Assert.False(calc.WaitForExit(1000), "the calculator stopped at once")
                  Finally
                      If Not calc.HasExited Then calc.Kill()
                  End Try
              End Sub)

        ' A calc.exe that only hands on and exits, as on current Windows: the click must not fail
        ' when the launcher has exited before the program waits on it, which some of these clicks reach.
        Dim launcher = Path.Combine(Path.GetTempPath(), "calc-launcher")
        ' Second part: /bin/true exits at once, copied as calc.exe it behaves like a launcher that
        ' hands off and ends.
        Directory.CreateDirectory(launcher)
        File.Copy("/bin/true", Path.Combine(launcher, "calc.exe"), True)
        Environment.SetEnvironmentVariable("PATH", launcher & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        RunUi(Sub()
                  Dim f = DirectCast(Show("Proz0"), Proz0)
                  ' Repeated clicks make it likely that some click reaches the wait after the
                  ' launcher has already exited; any exception fails the test through RunUi.
                  For i = 1 To 300
                      Click(f.Rechner)
                  Next
              End Sub)
    End Sub

    ''' <summary>The form's default instance on this thread, as the program reaches it.</summary>
    Private Shared Function Page(name As String) As Form
        ' Looks up the My.Forms property by the page name, so tests can choose pages from strings;
        ' the getter supplies a new form when none exists or the previous one was disposed.
        Return DirectCast(GetType(Prozent_neu.My.MyProject.MyForms).GetProperty(name).GetValue(Prozent_neu.My.MyProject.Forms), Form)
    End Function

    Private Shared Function Show(name As String) As Form
        Dim f = Page(name)
        f.Show()
        Return f
    End Function

    Private Shared Sub Click(c As Control)
        ' OnClick is Protected, so it is invoked by reflection; it raises Click for labels too,
        ' which have no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Presses Enter in the box and answers the one message box that it shows.</summary>
    Private Shared Sub PressEnter(box As Control)
        Dim dialogs = 0
        ' A Windows Forms timer ticks on this thread, so its ticks run inside the message loop of
        ' the modal message box while OnKeyPress is still blocked in it.
        Dim answer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    ' Every 100 ms each open modal form is closed and counted;
                                    ' ToList copies the list before closing changes OpenForms.
                                    For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        dialogs += 1
                                        d.Close()
                                    Next
                                End Sub
        answer.Start()
        ' ChrW(13) is the carriage return a real Enter key produces.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
        ' Disposing the timer right after the handler returns stops later ticks from closing or
        ' counting other dialogs.
        answer.Dispose()
        Assert.Equal(1, dialogs)
    End Sub

    ''' <summary>Runs the body on a thread of its own and closes the forms it left open.</summary>
    Private Shared Sub RunUi(body As Action)
        ' The exception is caught here because one thrown on another thread would not reach xUnit.
        Dim failure As Exception = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     body()
                                 Catch ex As Exception
                                     failure = ex
                                 Finally
                                     ' Closing all forms the body left open stops them from
                                     ' carrying over into later tests.
                                     For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                         f.Close()
                                     Next
                                 End Try
                             End Sub)
        ' Windows Forms expects a single-threaded apartment thread for its forms and dialogs.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        ' Rethrows on the test thread, keeping the original exception and its stack trace as the
        ' inner exception.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub
End Class
