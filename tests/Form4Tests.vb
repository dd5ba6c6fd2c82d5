Public Class Form4Tests
    Implements IDisposable

    Private ReadOnly Chapters As String = IO.Path.Combine(Application.StartupPath, "Chapters")
    Private ReadOnly MadeChapters As Boolean = Not IO.Directory.Exists(Chapters)
    Private ReadOnly Log As String = IO.Path.GetTempFileName()
    Private ReadOnly Placed As New List(Of String)
    Private ReadOnly Menu As Form = OpenMenu()

    ' Opens the main window as the program does, through My.Application's main-form creation.
    Friend Shared Function OpenMenu() As Form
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
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo " & name & " >> '" & Log & "'" & vbLf)
        Placed.Add(path)
        If executable Then Process.Start("chmod", "+x '" & path & "'").WaitForExit()
    End Sub

    ' The starts recorded so far, waiting until there are as many as expected.
    Private Function Started(expected As Integer) As String()
        Dim until = Date.Now.AddSeconds(10)
        Do
            Dim lines = IO.File.ReadAllLines(Log)
            If lines.Length >= expected OrElse Date.Now > until Then Return lines
            Threading.Thread.Sleep(50)
        Loop
    End Function

    ' Clicks a button of the menu, closing each window that the click opens meanwhile; returns their titles.
    Private Function ClickPastDialogs(name As String) As List(Of String)
        Dim shown As New List(Of String)
        Using closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub()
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
    Public Sub FailedStartShowsTheProgramsMessage()
        Place("C5.pdf", executable:=False)
        Assert.Equal({"ExpressEnglish"}, ClickPastDialogs("C5"))
    End Sub

    <Fact>
    Public Sub StartOpensTheMenuWithItsArt()
        Assert.IsType(Of Form4)(Menu)
        Assert.Equal("Express English", Menu.Text)
        Assert.NotNull(Menu.BackgroundImage)
        Assert.NotNull(Menu.Icon)
    End Sub

    <Fact>
    Public Sub ChapterButtonStartsItsOwnFileAndAnAbsentOneNothing()
        Assert.Empty(ClickPastDialogs("C4"))
        Place("C3.pdf")
        Click(Menu, "C3")
        Assert.Equal({"C3.pdf"}, Started(1))
    End Sub

    <Fact>
    Public Sub FullCoverIntroductionAndIndexStartTheirFiles()
        For Each book In {"Full", "Cover", "Introduction", "Index"}
            Place(book & ".pdf")
            Click(Menu, book)
            Assert.Equal(book & ".pdf", Started(Placed.Count).Last())
        Next
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim child = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(Form4Tests).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Assert.True(child.WaitForExit(60000), "the window was still open")
        Assert.Equal(0, child.ExitCode)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Dispose()
        Placed.ForEach(AddressOf IO.File.Delete)
        If MadeChapters AndAlso IO.Directory.Exists(Chapters) Then IO.Directory.Delete(Chapters)
        IO.File.Delete(Log)
    End Sub
End Class
