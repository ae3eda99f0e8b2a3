' Wires the application framework events: startup calls Datenbank_anbinden before the main form is
' created, and any unhandled exception goes to LogMessage with its stack trace, aimed at
' IMK3ErrorLog.log in the executable's folder.
Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Datenbank_anbinden()
        End Sub
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' The application keeps running after the error instead of closing.
            e.ExitApplication = False
            Dim sMsg As String = e.Exception.Message & vbNewLine & vbNewLine & e.Exception.StackTrace
            LogMessage(sMsg, My.Application.Info.DirectoryPath & "\" & "IMK3ErrorLog.log")
        End Sub

    End Class
End Namespace
