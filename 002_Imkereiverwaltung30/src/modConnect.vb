Module modConnect

    ''' <summary>
    ''' The local database file beside the program. The values here are set by the field initialisers,
    ''' so they are valid on the first access, before any form or Terms exists.
    ''' </summary>
    Public MYAppPath As String = My.Application.Info.DirectoryPath & "\ImkerDB.mdb"

    ''' <summary>
    ''' Full path of the database in the cloud folder, from the registry. "" or "inaktiv" means the
    ''' local database is in use.
    ''' </summary>
    Public CloudPath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "CloudPath", "") & ""

    Private DBDatei As String = If(CloudPath = "" OrElse CloudPath = "inaktiv", MYAppPath, CloudPath)

    Public mCnnStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBDatei

    ''' <summary>
    ''' Creates the database in use from the shipped ImkerDB.sql (schema and seed rows) when the file
    ''' is missing; otherwise does nothing. A failed script removes the file again.
    ''' </summary>
    Public Sub Datenbank_anbinden()
        If My.Computer.FileSystem.FileExists(DBDatei) Then Exit Sub
        Dim Skript As String = IO.File.ReadAllText(My.Application.Info.DirectoryPath & "\ImkerDB.sql")
        IO.File.WriteAllBytes(DBDatei, New Byte() {})
        Dim cnn As New OleDb.OleDbConnection(mCnnStr)
        Try
            cnn.Open()
            Dim cmd As New OleDb.OleDbCommand(Skript, cnn)
            cmd.ExecuteNonQuery()
            cnn.Close()
        Catch ex As Exception
            cnn.Close()
            IO.File.Delete(DBDatei)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Closes the shared connection Terms.mCnn if it is open, so that the caller can open it again.
    ''' </summary>
    Public Sub CloseMyConnect()
        If Terms.mCnn IsNot Nothing AndAlso Terms.mCnn.State = ConnectionState.Open Then Terms.mCnn.Close()
    End Sub

End Module
