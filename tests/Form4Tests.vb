''' <summary>
''' Tests the Express English main menu by opening it the way the program does, clicking its buttons
''' and checking what the clicks start. xUnit builds a fresh instance for each test, so each test
''' gets its own menu, log file and placed files, and Dispose removes them afterwards. Place writes
''' small shell scripts named like the PDFs into the Chapters folder; when the menu starts one, it
''' appends its own name to the log. Started reads that log back, and WaitUntil keeps the window's
''' messages flowing so animations and clicks can progress.
''' </summary>
Public Class Form4Tests
    Implements IDisposable

    Private ReadOnly Chapters As String = IO.Path.Combine(Application.StartupPath, "Chapters")
    ''' <summary>
    ''' Evaluated before any Place call, so Dispose removes the folder only if this instance created
    ''' it.
    ''' </summary>
    Private ReadOnly MadeChapters As Boolean = Not IO.Directory.Exists(Chapters)
    ''' <summary>
    ''' GetTempFileName creates an empty file, so reading the log before any start yields zero lines
    ''' instead of failing.
    ''' </summary>
    Private ReadOnly Log As String = IO.Path.GetTempFileName()
    Private ReadOnly Placed As New List(Of String)
    Private ReadOnly Menu As Form = OpenMenu()

    ' Opens the main window as the program does, through My.Application's main-form creation.
    Friend Shared Function OpenMenu() As Form
        ' MyApplication is not public, so it is created and driven through reflection with
        ' non-public access allowed.
        Dim app = Activator.CreateInstance(GetType(Form4).Assembly.GetType("ExpressEnglish.My.MyApplication"), True)
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim main = CType(app.GetType().GetProperty("MainForm", hidden).GetValue(app), Form)
        main.Show()
        Return main
    End Function

    Friend Shared Sub Click(menu As Form, name As String)
        CType(menu.Controls(name), Button).PerformClick()
    End Sub

    ' Stand-in for the PDF viewer: an executable file at the path the code starts, which records its own start.
    Private Sub Place(name As String, Optional executable As Boolean = True)
        IO.Directory.CreateDirectory(Chapters)
        Dim path = IO.Path.Combine(Chapters, name)
        ' For example, Place("C3.pdf") writes a script whose run appends the line C3.pdf to the
        ' log.
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo " & name & " >> '" & Log & "'" & vbLf)
        Placed.Add(path)
        ' Waiting for chmod makes the file executable before any click tries to start it; a
        ' non-executable file makes the start fail.
        If executable Then Process.Start("chmod", "+x '" & path & "'").WaitForExit()
    End Sub

    ' Lets the window run, as a user waits, until the condition holds or 20 seconds have passed.
    Friend Shared Sub WaitUntil(condition As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(20)
        ' On timeout the loop simply returns, so the assertion that follows reports the failure.
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' The menu's animation ends when the Exit button appears.
    Friend Shared Sub WaitForMenu(menu As Form)
        WaitUntil(Function() menu.Controls("Button1").Visible)
    End Sub

    ' The starts recorded so far, waiting until there are as many as expected.
    Private Function Started(expected As Integer) As String()
        ' All lines are returned, so callers that place several files compare the whole list or
        ' its last entry.
        WaitUntil(Function() IO.File.ReadAllLines(Log).Length >= expected)
        Return IO.File.ReadAllLines(Log)
    End Function

    ' Clicks a button of the menu, closing each window that the click opens meanwhile; returns their titles.
    Private Function ClickPastDialogs(name As String) As List(Of String)
        Dim shown As New List(Of String)
        ' The timer is enabled before Click, so its ticks can run inside any message loop the
        ' click opens and close that window, letting Click return.
        Using closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        ' ToList copies the open forms because closing one changes
                                        ' Application.OpenForms during the loop.
                                        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(form) form IsNot Menu).ToList()
                                            shown.Add(dialog.Text)
                                            dialog.Close()
                                        Next
                                    End Sub
            Click(Menu, name)
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub StartOpensTheMenuWithItsArt()
        Assert.IsType(Of Form4)(Menu)
        Assert.Equal("Express English", Menu.Text)
        Assert.NotNull(Menu.BackgroundImage)
        Assert.NotNull(Menu.Icon)
    End Sub

    <Fact>
    Public Sub ChaptersSlideInThenTheFourButtonsAppear()
        Dim fourButtons = {"Cover", "Introduction", "Index", "Button1"}
        WaitUntil(Function() Menu.Controls("C1").Left = 170)
        ' C1 has arrived while C13 is still further right, which shows the chapters slide in one
        ' after another.
        Assert.True(Menu.Controls("C13").Left > 170)
        Assert.DoesNotContain(fourButtons, Function(name) Menu.Controls(name).Visible)
        WaitForMenu(Menu)
        Assert.All(Enumerable.Range(1, 13), Sub(n) Assert.Equal(170, Menu.Controls("C" & n).Left))
        Assert.All(fourButtons, Sub(name) Assert.True(Menu.Controls(name).Visible))
    End Sub

    <Fact>
    Public Sub ChapterButtonStartsItsOwnFileAndAnAbsentOneNothing()
        ' No C4.pdf exists, so the click must show no window.
        Assert.Empty(ClickPastDialogs("C4"))
        Place("C3.pdf")
        Click(Menu, "C3")
        Assert.Equal({"C3.pdf"}, Started(1))
    End Sub

    <Fact>
    Public Sub FailedStartShowsTheProgramsMessage()
        Place("C5.pdf", executable:=False)
        Assert.Equal({"ExpressEnglish"}, ClickPastDialogs("C5"))
        ' The book buttons are clicked only after the animation has made them visible.
        WaitForMenu(Menu)
        For Each book In {"Cover", "Introduction", "Index"}
            Place(book & ".pdf", executable:=False)
            Assert.Equal({"ExpressEnglish"}, ClickPastDialogs(book))
        Next
    End Sub

    <Fact>
    Public Sub FullCoverIntroductionAndIndexStartTheirFiles()
        WaitForMenu(Menu)
        For Each book In {"Full", "Cover", "Introduction", "Index"}
            Place(book & ".pdf")
            Click(Menu, book)
            ' Placed.Count grows from 1 to 4, so each pass waits for one more recorded start.
            Assert.Equal(book & ".pdf", Started(Placed.Count).Last())
        Next
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        ' Runs this test assembly under mono, whose entry point is ExitChild.Main.
        Dim child = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(Form4Tests).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Assert.True(child.WaitForExit(60000), "the window was still open")
        ' Code 0 shows that the program ended during the Exit click, before ExitChild could call
        ' Environment.Exit(1).
        Assert.Equal(0, child.ExitCode)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Dispose()
        Placed.ForEach(AddressOf IO.File.Delete)
        If MadeChapters AndAlso IO.Directory.Exists(Chapters) Then IO.Directory.Delete(Chapters)
        IO.File.Delete(Log)
    End Sub
End Class
