''' <summary>
''' Does the measuring program's part: opens the help window as its own window.
''' </summary>
Module Program

    Sub Main()
        Application.Run(New PELDEBEX.使用法())
    End Sub

End Module
