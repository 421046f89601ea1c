''' <summary>
''' Run as a process of its own by the end test: starts the form as the program does and clicks
''' 종료. Exit code 0 comes from End; 3 means the process outlived the click.
''' </summary>
Module EndProcess
    Sub Main()
        Harness.Click(Harness.Window.btnEnd)
        Environment.Exit(3)
    End Sub
End Module
