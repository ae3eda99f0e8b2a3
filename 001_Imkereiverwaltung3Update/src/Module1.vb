''' <summary>
''' Starts a new frmMain, whose Load handler does all of the file replacement.
''' </summary>
Module Module1
    Public frmMain As New frmMain

    Public Sub main()
        Application.Run(New frmMain)
    End Sub
End Module
