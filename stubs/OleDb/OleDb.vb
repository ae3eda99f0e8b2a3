' Stand-in for System.Data.OleDb with the Jet 4.0 provider (Access), which Mono does not implement.
' It hands on to Mono.Data.Sqlite and has only the members the program calls. It translates only what
' Jet takes and SQLite does not: ALTER COLUMN, booleans written as -1/True/CheckState into BIT
' columns, German decimal commas into numeric columns, and non-text parameters into text columns.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Private ReadOnly mStr As String
        Friend Sqlite As SqliteConnection

        ''' <summary>
        ''' This constructor leaves the connection string Nothing, and this stub has no
        ''' ConnectionString property to set it later, so DataSource stays empty; OleDbConnection
        ''' has a settable ConnectionString.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mStr = connectionString
        End Sub

        ''' <summary>The path after "Data Source=", without quotes.</summary>
        Public ReadOnly Property DataSource As String
            Get
                Return Regex.Match(If(mStr, ""), "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim().Trim(""""c, "'"c)
            End Get
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>Opening an open connection does nothing. A missing file is an error, as in Jet.</summary>
        Public Sub Open()
            ' OleDbConnection throws InvalidOperationException when Open is called on an open
            ' connection; this stub returns quietly instead.
            If Sqlite IsNot Nothing Then Return
            Dim Pfad As String = DataSource
            If IO.Path.DirectorySeparatorChar = "/"c Then Pfad = Pfad.Replace("\"c, "/"c)
            Dim db As New SqliteConnection("Data Source=" & Pfad & ";FailIfMissing=True")
            Try
                db.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message & " (" & Pfad & ")", ex)
            End Try
            Sqlite = db
        End Sub

        Public Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ''' <summary>
        ''' "Tables" gives TABLE_NAME, TABLE_TYPE; "Columns" (restriction 2 = table) gives TABLE_NAME,
        ''' COLUMN_NAME, ORDINAL_POSITION, CHARACTER_MAXIMUM_LENGTH (n of a declared Char/Varchar(n), else DBNull).
        ''' </summary>
        Public Function GetSchema(ByVal collectionName As String, Optional ByVal restrictionValues As String() = Nothing) As DataTable
            ' This stub lets GetSchema run on a closed connection by opening it and closing it
            ' again afterwards, whereas OleDbConnection throws InvalidOperationException unless
            ' the connection is already open.
            Dim Schliessen As Boolean = Sqlite Is Nothing
            Open()
            Try
                Dim dt As New DataTable(collectionName)
                dt.Columns.Add("TABLE_NAME")
                If String.Equals(collectionName, "Columns", StringComparison.OrdinalIgnoreCase) Then
                    dt.Columns.Add("COLUMN_NAME")
                    dt.Columns.Add("ORDINAL_POSITION", GetType(Long))
                    dt.Columns.Add("CHARACTER_MAXIMUM_LENGTH", GetType(Long))
                    Dim Nr As Long = 0
                    ' Columns needs a table name as the third restriction; without restrictions
                    ' this throws here, whereas OleDbConnection then lists the columns of every
                    ' table.
                    For Each s In OleDbCommand.Spalten(Sqlite, restrictionValues(2))
                        Nr += 1
                        Dim m As Match = Regex.Match(s(1), "CHAR\w*\s*\(\s*(\d+)", RegexOptions.IgnoreCase)
                        dt.Rows.Add(restrictionValues(2), s(0), Nr, If(m.Success, CObj(CLng(m.Groups(1).Value)), DBNull.Value))
                    Next
                Else
                    dt.Columns.Add("TABLE_TYPE")
                    ' Only user tables are listed, each with TABLE_TYPE "TABLE", and any
                    ' restrictions are ignored; the Jet provider also applies the restrictions and
                    ' reports system tables and views under other TABLE_TYPE values.
                    Using r = New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' ORDER BY name", Sqlite).ExecuteReader()
                        While r.Read()
                            dt.Rows.Add(r.GetString(0), "TABLE")
                        End While
                    End Using
                End If
                Return dt
            Finally
                If Schliessen Then Close()
            End Try
        End Function
    End Class

    ''' <summary>OleDb binds by position; the names are ignored.</summary>
    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        ''' <summary>
        ''' Here AddWithValue returns nothing, while OleDbParameterCollection.AddWithValue returns
        ''' the new OleDbParameter; no type, size or direction can be set on a value in this stub.
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly mSql As String
        Friend ReadOnly Verbindung As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Private Shared ReadOnly Zeichen As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|""[^""]*""|[^\W\d]\w*|\d+(?:\.\d+)?|\S")
        Private Shared ReadOnly Zahl As New Regex("^\d+(\.\d+)?$")
        Private Shared ReadOnly Dezimal As New Regex("^\s*[-+]?\d*,\d+\s*$")
        Private Shared ReadOnly SpalteAendern As New Regex("^\s*ALTER\s+TABLE\s+\[?([^\]\s]+)\]?\s+ALTER\s+COLUMN\s+\[?([^\]\s]+)\]?\s+(.*?)[\s;]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            mSql = cmdText
            Verbindung = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Try
                Using c = Befehl()
                    Return If(c Is Nothing, 0, c.ExecuteNonQuery())
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        ''' <summary>For Using; the SQLite command lives only while it runs, so nothing is held.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>The SQLite command for the translated text; Nothing when the statement is already done (ALTER COLUMN).</summary>
        Friend Function Befehl() As SqliteCommand
            Dim db As SqliteConnection = Verbindung.Sqlite
            If db Is Nothing Then Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
            Dim Werte As New List(Of Object)(Parameters)
            Dim sql As String = Uebersetzen(db, Werte)
            If sql Is Nothing Then Return Nothing
            Dim c As New SqliteCommand(sql, db)
            For Each w In Werte
                c.Parameters.Add(New SqliteParameter With {.Value = If(w, DBNull.Value)})
            Next
            Return c
        End Function

        ''' <summary>
        ''' Pairs each column of the statement's table with the literal or ? that it is set to or compared
        ''' with (col = x, INSERT column list and VALUES) and makes the value what Jet would store.
        ''' Scripts of several statements and other SQL go as they are.
        ''' </summary>
        Private Function Uebersetzen(ByVal db As SqliteConnection, ByVal Werte As List(Of Object)) As String
            Dim sql As String = If(mSql, "")
            Dim a As Match = SpalteAendern.Match(sql)
            If a.Success Then
                Spalte_aendern(db, a.Groups(1).Value, a.Groups(2).Value, a.Groups(3).Value)
                Return Nothing
            End If
            Dim tm As MatchCollection = Zeichen.Matches(sql)
            Dim t As List(Of String) = tm.Cast(Of Match).Select(Function(x) x.Value).ToList()
            t.Add("")
            Dim Anweisung As String = UCase(t(0))
            Dim k As Integer = t.IndexOf(";")
            ' A script of several statements goes to SQLite whole, and SQLite runs it statement by
            ' statement; Jet refuses any text after the end of the first statement, so this stub
            ' accepts batches that the real provider rejects.
            If (k >= 0 AndAlso k < t.Count - 2) OrElse Not {"SELECT", "INSERT", "UPDATE", "DELETE"}.Contains(Anweisung) Then Return sql
            Dim i As Integer = t.FindIndex(Function(x) {"FROM", "INTO", "UPDATE"}.Contains(UCase(x)))
            If i < 0 Then Return sql
            Dim Typen As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim Namen As New List(Of String)
            For Each s In Spalten(db, Name(t(i + 1)))
                Typen(s(0)) = s(1)
                Namen.Add(s(0))
            Next
            Dim Paare As New List(Of KeyValuePair(Of String, Integer))
            For j = 0 To t.Count - 2
                If Not Typen.ContainsKey(Name(t(j))) Then Continue For
                Dim w As Integer = j + 1
                While t(w) = ")" : w += 1 : End While
                If t(w) <> "=" Then Continue For
                w += 1
                While t(w) = "(" : w += 1 : End While
                Paare.Add(New KeyValuePair(Of String, Integer)(Name(t(j)), w))
            Next
            Dim v As Integer = t.FindIndex(Function(x) UCase(x) = "VALUES")
            If Anweisung = "INSERT" AndAlso v > 0 AndAlso t(v + 1) = "(" Then
                If t(i + 2) = "(" Then Namen = t.GetRange(i + 3, v - i - 3).Where(Function(x) x <> "," AndAlso x <> ")").Select(Function(x) Name(x)).ToList()
                Dim n As Integer = 0, Tiefe As Integer = 0, Anfang As Integer = v + 2
                For j = v + 2 To t.Count - 1
                    If Tiefe = 0 AndAlso (t(j) = "," OrElse t(j) = ")") Then
                        If n < Namen.Count AndAlso (j - Anfang = 1 OrElse (j - Anfang = 2 AndAlso t(Anfang) = "-")) Then Paare.Add(New KeyValuePair(Of String, Integer)(Namen(n), Anfang))
                        n += 1
                        Anfang = j + 1
                        If t(j) = ")" Then Exit For
                    ElseIf t(j) = "(" Then
                        Tiefe += 1
                    ElseIf t(j) = ")" Then
                        Tiefe -= 1
                    End If
                Next
            End If
            Dim Fragen As List(Of Integer) = Enumerable.Range(0, t.Count).Where(Function(x) t(x) = "?").ToList()
            For Each p In Paare.Where(Function(x) Typen.ContainsKey(x.Key)).OrderByDescending(Function(x) x.Value)
                Dim w As Integer = p.Value, Ende As Integer = p.Value
                Dim Text As String = t(w)
                If Text = "?" Then
                    Dim n As Integer = Fragen.IndexOf(w)
                    If n < Werte.Count Then Werte(n) = If(Angleichen(Art(Typen(p.Key)), Werte(n)), Werte(n))
                    Continue For
                ElseIf Text = "-" AndAlso Zahl.IsMatch(t(w + 1)) Then
                    Ende = w + 1
                    Text = "-" & t(w + 1)
                ElseIf Text.StartsWith("'") Then
                    Text = Text.Substring(1, Text.Length - 2).Replace("''", "'")
                ElseIf Not (Zahl.IsMatch(Text) OrElse UCase(Text) = "TRUE" OrElse UCase(Text) = "FALSE") Then
                    Continue For
                End If
                Dim Neu As Object = Angleichen(Art(Typen(p.Key)), Text)
                If Neu Is Nothing Then Continue For
                Dim Von As Integer = tm(w).Index
                sql = sql.Substring(0, Von) & CType(Neu, IConvertible).ToString(CultureInfo.InvariantCulture) & sql.Substring(tm(Ende).Index + tm(Ende).Length)
            Next
            Return sql
        End Function

        ''' <summary>The value Jet would store in a column of this kind, or Nothing when it stays as it is.</summary>
        Private Shared Function Angleichen(ByVal Art As Char, ByVal v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            Select Case Art
                Case "B"c
                    Try
                        Return If(CBool(v), 1, 0)
                    Catch ex As Exception
                        Return Nothing
                    End Try
                Case "I"c, "D"c
                    If TypeOf v Is String AndAlso Dezimal.IsMatch(CStr(v)) Then Return Double.Parse(CStr(v).Replace(","c, "."c), CultureInfo.InvariantCulture)
                Case "S"c
                    If Not TypeOf v Is String Then Return CStr(v)
            End Select
            Return Nothing
        End Function

        ''' <summary>B(oolean), I(nteger), D(ouble), S(tring) or O(ther) for a declared column type.</summary>
        Friend Shared Function Art(ByVal Typ As String) As Char
            Typ = UCase(Typ)
            If Typ = "" OrElse Typ.Contains("BLOB") Then Return "O"c
            If Regex.IsMatch(Typ, "^(BIT|BOOL|YESNO|LOGICAL)") Then Return "B"c
            If Typ.Contains("INT") OrElse Typ.Contains("COUNTER") OrElse Typ = "LONG" Then Return "I"c
            ' DATE and TIME columns count as text, so Fill gives String values for them where the
            ' Jet provider gives DateTime. A CURRENCY or DECIMAL column falls through to D and
            ' comes back as Double instead of Decimal.
            If Regex.IsMatch(Typ, "CHAR|TEXT|CLOB|MEMO|NOTE|DATE|TIME") Then Return "S"c
            Return "D"c
        End Function

        ''' <summary>Name and declared type of each column of the table, in order (none if it does not exist).</summary>
        Friend Shared Function Spalten(ByVal db As SqliteConnection, ByVal Tabelle As String) As List(Of String())
            Dim Liste As New List(Of String())
            Using r = New SqliteCommand("PRAGMA table_info([" & Tabelle & "])", db).ExecuteReader()
                While r.Read()
                    Liste.Add({CStr(r("name")), CStr(r("type"))})
                End While
            End Using
            Return Liste
        End Function

        Private Shared Function Name(ByVal x As String) As String
            Return x.Trim("["c, "]"c, """"c)
        End Function

        ''' <summary>
        ''' ALTER COLUMN: SQLite has none, so the table is rebuilt from its CREATE text with the column's
        ''' type replaced (collation, defaults, rows, indexes stay). The same type again does nothing.
        ''' </summary>
        Private Shared Sub Spalte_aendern(ByVal db As SqliteConnection, ByVal Tabelle As String, ByVal Spalte As String, ByVal Typ As String)
            Dim c As New SqliteCommand("SELECT name, sql FROM sqlite_master WHERE type = 'table' AND name = ? COLLATE NOCASE", db)
            c.Parameters.Add(New SqliteParameter With {.Value = Tabelle})
            Dim Alt As String = ""
            Using r = c.ExecuteReader()
                If r.Read() Then Tabelle = r.GetString(0) : Alt = r.GetString(1)
            End Using
            Dim m As Match = Regex.Match(Alt, "[(,]\s*[\[""`]?" & Regex.Escape(Spalte) & "[\]""`]?\s+(\w+(\s*\([\d\s,]*\))?)", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("ALTER COLUMN: Feld '" & Spalte & "' in Tabelle '" & Tabelle & "' nicht gefunden.")
            If Regex.Replace(UCase(m.Groups(1).Value), "\s", "") = Regex.Replace(UCase(Typ), "\s", "") Then Return
            Dim Schritte As New List(Of String) From {
                "ALTER TABLE [" & Tabelle & "] RENAME TO [" & Tabelle & "_alt]",
                Alt.Substring(0, m.Groups(1).Index) & Typ & Alt.Substring(m.Groups(1).Index + m.Groups(1).Length),
                "INSERT INTO [" & Tabelle & "] SELECT * FROM [" & Tabelle & "_alt]",
                "DROP TABLE [" & Tabelle & "_alt]"}
            c = New SqliteCommand("SELECT sql FROM sqlite_master WHERE type IN ('index', 'trigger') AND sql IS NOT NULL AND tbl_name = ?", db)
            c.Parameters.Add(New SqliteParameter With {.Value = Tabelle})
            Using r = c.ExecuteReader()
                While r.Read()
                    Schritte.Add(r.GetString(0))
                End While
            End Using
            Using tr = db.BeginTransaction()
                For Each s In Schritte
                    Call New SqliteCommand(s, db).ExecuteNonQuery()
                Next
                tr.Commit()
            End Using
        End Sub
    End Class

    Public Class OleDbDataAdapter

        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        ''' <summary>
        ''' Adds (or appends to) the table srcTable with the result's columns typed by their declared types
        ''' (Integer, Double, Boolean, String), also when there are no rows. A statement without result
        ''' only runs. A closed connection is opened and closed again.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim conn As OleDbConnection = SelectCommand.Verbindung
            Dim Schliessen As Boolean = conn.State = ConnectionState.Closed
            conn.Open()
            Try
                Using c = SelectCommand.Befehl()
                    If c Is Nothing Then Return 0
                    Using r = c.ExecuteReader()
                        If r.FieldCount = 0 Then Return 0
                        Dim dt As DataTable = If(dataSet.Tables.Contains(srcTable), dataSet.Tables(srcTable), dataSet.Tables.Add(srcTable))
                        Dim Arten(r.FieldCount - 1) As Char
                        For i = 0 To r.FieldCount - 1
                            Arten(i) = OleDbCommand.Art(r.GetDataTypeName(i))
                            If Not dt.Columns.Contains(r.GetName(i)) Then dt.Columns.Add(r.GetName(i), Typ(Arten(i)))
                        Next
                        Dim n As Integer = 0
                        While r.Read()
                            Dim z As DataRow = dt.NewRow()
                            For i = 0 To r.FieldCount - 1
                                z(r.GetName(i)) = Lesen(r, i, Arten(i))
                            Next
                            dt.Rows.Add(z)
                            n += 1
                        End While
                        Return n
                    End Using
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            Finally
                If Schliessen Then conn.Close()
            End Try
        End Function

        Private Shared Function Typ(ByVal Art As Char) As Type
            Select Case Art
                Case "B"c : Return GetType(Boolean)
                Case "I"c : Return GetType(Integer)
                Case "D"c : Return GetType(Double)
                Case "S"c : Return GetType(String)
            End Select
            Return GetType(Object)
        End Function

        ''' <summary>Reads the stored value itself (Mono.Data.Sqlite would turn REAL into Single and 'True' into False).</summary>
        Private Shared Function Lesen(ByVal r As SqliteDataReader, ByVal i As Integer, ByVal Art As Char) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            Try
                Select Case Art
                    Case "S"c : Return r.GetString(i)
                    Case "I"c : Return CInt(r.GetInt64(i))
                    Case "D"c : Return r.GetDouble(i)
                    Case "B"c : Return r.GetInt64(i) <> 0
                End Select
                Return r.GetValue(i)
            Catch ex As Exception
                ' Stored otherwise than declared, e.g. text in a number column.
                Dim v As Object
                Try
                    v = r.GetString(i)
                Catch ex2 As InvalidCastException
                    v = r.GetDouble(i)
                End Try
                Try
                    Return CTypeDynamic(v, Typ(Art))
                Catch ex2 As Exception
                    Return DBNull.Value
                End Try
            End Try
        End Function
    End Class

    Public Class OleDbException
        Inherits DbException

        ''' <summary>
        ''' This exception keeps only the message and the inner exception; it has no Errors
        ''' collection, which OleDbException fills with the provider's error records.
        ''' </summary>
        Friend Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
