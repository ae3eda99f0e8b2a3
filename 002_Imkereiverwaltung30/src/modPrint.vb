' Recreates an empty Access database for print output with one table. Datenbank_PrintMDB_erstellen
' deletes any existing Print.mdb and creates a new file through late-bound ADOX. It then opens the
' shared conno connection to run CREATE TABLE and closes it again, so each call discards earlier
' print data.
Imports System.Data.OleDb
Module modPrint

    ''' <summary>
    ''' Path under My Documents, AppName and Output, computed once when the module is initialised; a
    ''' later change to AppName does not move it.
    ''' </summary>
    Public PrintMDB As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & AppName & "\Output\Print.mdb"
    ''' <summary>
    ''' Shared Jet connection to PrintMDB; it must be closed when Datenbank_PrintMDB_erstellen
    ''' starts, because OleDbConnection.Open throws if it is already open.
    ''' </summary>
    Public conno As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PrintMDB)

    Public Sub Datenbank_PrintMDB_erstellen()

        Dim ADOXCat As Object
        Dim TabelleNeu As String
        Dim FI As System.IO.FileInfo = New System.IO.FileInfo(PrintMDB)
        If FI.Exists Then System.IO.File.Delete(PrintMDB)
        ADOXCat = CreateObject("ADOX.Catalog")
        ADOXCat.Create("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PrintMDB)
        ' ADOX's own connection is closed before conno opens the same file.
        ADOXCat.ActiveConnection.Close()
        ADOXCat = Nothing
        conno.Open() 'connection opened

        TabelleNeu = "PrintTabelle"

        ' Dates are stored as Varchar(10) text, and coordinates, height and Flur as Varchar(15).
        ' ID is the only key and has no autonumber, so inserts must supply it.
        SQL = "CREATE TABLE " & TabelleNeu & _
        "(ID Integer PRIMARY KEY," & _
        " Imkernummer       Integer  DEFAULT 0," & _
        " StandID       Integer  DEFAULT 0," & _
        " Standname      Varchar(75) NULL," & _
        " VeterinärID       Integer  DEFAULT 0," & _
        " Veterinärname      Varchar(75) NULL," & _
        " Veterinärstrasse      Varchar(75) NULL," & _
        " Veterinäradresse      Varchar(75) NULL," & _
        " InspektorID       Integer  DEFAULT 0," & _
        " Inspektorname      Varchar(75) NULL," & _
        " Inspektorstrasse      Varchar(75) NULL," & _
        " Inspektoradresse      Varchar(75) NULL," & _
        " Jahr       Integer  DEFAULT 0," & _
        " Datum       Varchar(10) NULL," & _
        " Datum_Einwinterung       Varchar(10) NULL," & _
        "Anzahl_Einwinterung   Integer NULL," & _
         "Datum_Auswinterung       Varchar(10) NULL," & _
        "Anzahl_Auswinterung   Integer NULL," & _
       "Längengrad        Varchar(15) NULL," & _
        "Breitengrad        Varchar(15) NULL," & _
       "Höhe       Varchar(15) NULL," & _
        "Flur        Varchar(15) NULL)"

        Dim cmd As OleDbCommand = New OleDbCommand(SQL, conno)
        ' If ExecuteNonQuery throws, the Close below is skipped and conno stays open.
        cmd.ExecuteNonQuery()
        conno.Close() 'closes the connection.
    End Sub

End Module
