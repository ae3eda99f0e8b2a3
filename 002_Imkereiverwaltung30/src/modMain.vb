''' <summary>
''' Starts the Windows Forms message loop with SplashScreen2 as the main form; the program ends when
''' that form closes.
''' </summary>
Module modMain

    Public Sub Main()
        Application.Run(New SplashScreen2())
    End Sub

End Module
