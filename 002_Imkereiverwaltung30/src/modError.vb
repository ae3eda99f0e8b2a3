''' <summary>
''' Holds key strings read by the licensing module and writes error reports to text log files.
''' Zentrale_Fehlerbehandlung formats a procedure name, the error text and the triggering object
''' into a block and hands it to LogMessage with a fixed file in the program folder. LogMessage
''' appends a timestamp and the text to that file, or to a daily file when no name is given.
''' </summary>
Module modError
    ''' <summary>
    ''' Returned by modDialog.GetVerifyKey and compared with sevLock_VerifyDLL; a mismatch ends the
    ''' program.
    ''' </summary>
    Public verityKey As String = "XXX-XX-XXXXX"
    Public sumseKey As String = "XXXXXX-XXXXXX-XXXXXX-XXXXXX"
    Public mykey As String = "Imkereiverwaltung 3.0_Release_" & _
          "APPID-PLACEHOLDER"
    Private reserveText As String = "!!"
    Public Sub Zentrale_Fehlerbehandlung(ByVal Prozedur As String, ByVal Fehler As String, ByVal sender As Object)
        Dim msgerror As String = ""
        ' sender.ToString is called directly, so a Nothing sender raises NullReferenceException
        ' before anything is logged.
        msgerror = "Vorgang > " & Prozedur & vbLf & " Fehler > " & Fehler & vbLf & " Auslöser > " & sender.ToString & vbLf & vbLf
        LogMessage(msgerror, My.Application.Info.DirectoryPath & "\IMK3ErrorLog.log")
    End Sub
    Public Sub LogMessage(ByVal Message As String, Optional ByVal LogFileName As String = "")
        Dim oStreamWriter As System.IO.StreamWriter
        ' Without a name the file is IMK3ErrorLog plus the yyyy-MM-dd date in the startup folder,
        ' so each day gets its own file.
        If LogFileName.Length = 0 Then LogFileName = Application.StartupPath & _
            "\IMK3ErrorLog" & _
                     Format(Now, "yyyy-MM-dd") & _
                     ".log"
        ' Any exception from opening or writing is caught and dropped, so a logging failure never
        ' reaches the caller.
        Try
            ' Create or open the log file
            oStreamWriter = System.IO.File.AppendText(LogFileName)

            ' Append the time (to the second) and the message to the file
            oStreamWriter.WriteLine(Now)


            ' The extra vbCrLf leaves a blank line between entries.
            oStreamWriter.WriteLine(Message & vbCrLf)

            ' Close the file
            oStreamWriter.Close()

        Catch ex As Exception
        End Try
    End Sub

End Module
