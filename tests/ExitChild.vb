' Run by ExitEndsTheProgram in a child process: opens the menu, waits for its animation and clicks
' Exit. Only End leaves with code 0.
Module ExitChild
    Sub Main()
        Dim menu = Form4Tests.OpenMenu()
        Form4Tests.WaitForMenu(menu)
        Form4Tests.Click(menu, "Button1")
        Environment.Exit(1)
    End Sub
End Module
