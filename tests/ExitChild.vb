' Run by ExitEndsTheProgram in a child process: opens the menu and clicks Exit. Only End leaves
' with code 0.
Module ExitChild
    Sub Main()
        Form4Tests.Click(Form4Tests.OpenMenu(), "Button1")
        Environment.Exit(1)
    End Sub
End Module
