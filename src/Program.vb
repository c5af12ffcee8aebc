''' <summary>
''' Starts the program by running FormWaitBox as its main form until it closes.
''' </summary>
Module Program
    Sub Main()
        Application.Run(New FormWaitBox())
    End Sub
End Module
