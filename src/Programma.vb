''' <summary>
''' Runs the message loop on Form1's default instance until that window closes.
''' </summary>
Module Programma
    Sub Main()
        Application.Run(Form1)
    End Sub
End Module
