''' <summary>
''' Loads the program's translation tables into shared binding sources and translates keys through
''' them. GetMeineSprache fills the menu-caption, term and message sources by reading whole tables
''' through mCnn. Get_ProgLanguage sets strProgLanguage from the registry, and each lookup reads the
''' column of that name from the row whose Name matches the key. Lookups depend on both having run.
''' A missing key or a DBNull cell returns the key unchanged.
''' </summary>
Module Terms

    Public NewLanguage As String

    ''' <summary>
    ''' Shared by the loaders here and by dbFieldExists; each user opens and closes it itself, so it
    ''' is expected to be closed between calls.
    ''' </summary>
    Public mCnn As New OleDb.OleDbConnection(mCnnStr)
    Dim la As OleDb.OleDbDataAdapter = Nothing
    Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand(SQL, mCnn)
    Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(command)

    Public WithEvents BindingSourceSprachen As BindingSource
    Public strLanguage As String
    Public strProgLanguage As String
    Public WithEvents BSMenuCaption As New BindingSource
    Public WithEvents BSMessage As New BindingSource
    Public WithEvents BSTerms As New BindingSource
    Public WithEvents BSMyAdress As New BindingSource
    Public WithEvents BSStock As New BindingSource

    Private Const LOCALE_USER_DEFAULT As Integer = 1024

    Private Declare Function GetLocaleInfo Lib "kernel32" Alias "GetLocaleInfoA" (ByVal Locale As Integer, ByVal LCType As Integer, ByVal lpLCData As String, ByVal cchData As Integer) As Integer

    ''' <summary>
    ''' GetValue returns "German" when the value is missing, but Nothing when the key is missing.
    ''' Nothing compares equal to "" in VB, so that case falls through to English. NewLanguage and
    ''' strProgLanguage both get the fallback; strProgLanguage names the column that the lookups
    ''' read.
    ''' </summary>
    Sub Get_ProgLanguage()

        strProgLanguage = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ProgLanguage", "German")
        If strProgLanguage > "" Then

            NewLanguage = strProgLanguage

        Else

            NewLanguage = "English"
            strProgLanguage = NewLanguage
        End If
    End Sub

    ''' <summary>
    ''' Each loader replaces the DataSource of its own binding source, so calling this again reloads
    ''' all three tables.
    ''' </summary>
    Sub GetMeineSprache()
        GetMeineSprache_MenuItems()
        GetMeineSprache_SprachBegriffe()
        GetMeineSprache_SprachMessages()
    End Sub

    Sub GetMeineSprache_MenuItems()

        ' OleDbConnection.Open throws on a connection that is already open, so an open one is
        ' closed first.
        If Not mCnn Is Nothing Then
            If (mCnn.State And ConnectionState.Open) = ConnectionState.Open Then mCnn.Close()
        End If
        SQL = "select * from SprachMenuItems"
        ' A new adapter replaces la on every call and runs against mCnn, which is opened
        ' explicitly just below.
        la = New OleDb.OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            ' Because mCnn is already open, Fill leaves it open; the Finally block closes it even
            ' when Fill throws, and the exception then reaches the caller.
            la.Fill(ds, "SprachMenuItems") 'Füllt die DataSet mit Daten.
        Finally
            mCnn.Close()
        End Try
        Dim DT As DataTable
        DT = ds.Tables("SprachMenuItems")

        ' Replacing DataSource resets the current position, which the lookups set again on every
        ' call.
        BSMenuCaption.DataSource = DT

        Dim iCount As Integer = BSMenuCaption.Count

    End Sub

    Sub GetMeineSprache_SprachBegriffe()

        If Not mCnn Is Nothing Then
            If (mCnn.State And ConnectionState.Open) = ConnectionState.Open Then mCnn.Close()
        End If
        SQL = "select * from SprachBegriffe"
        la = New OleDb.OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "SprachBegriffe") 'Füllt die DataSet mit Daten.
        Finally
            mCnn.Close()
        End Try
        Dim DT As DataTable
        DT = ds.Tables("SprachBegriffe")

        BSTerms.DataSource = DT

        Dim iCount As Integer = BSTerms.Count

    End Sub

    Sub GetMeineSprache_SprachMessages()

        If Not mCnn Is Nothing Then
            If (mCnn.State And ConnectionState.Open) = ConnectionState.Open Then mCnn.Close()
        End If
        SQL = "select * from SprachMessages"
        la = New OleDb.OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "SprachMessages") 'Füllt die DataSet mit Daten.
        Finally
            mCnn.Close()
        End Try
        Dim DT As DataTable
        DT = ds.Tables("SprachMessages")

        BSMessage.DataSource = DT

        Dim iCount As Integer = BSMessage.Count

    End Sub

    Public Function GetMenuCaption(ByVal strName As String) As String

        Try
            ' Find returns -1 when no row has this Name, and the key is then returned
            ' untranslated, e.g. GetMenuCaption("X") gives "X".
            Dim iPos As Integer = BSMenuCaption.Find("Name", strName)
            If iPos < 0 Then Return strName
            ' Setting Position changes the shared current row, which any control bound to
            ' BSMenuCaption also sees.
            BSMenuCaption.Position = iPos

            ' Current is the row at iPos indexed by the column named in strProgLanguage; with
            ' "English" the English column is read. A column that does not exist throws and lands
            ' in the Catch.
            If Not IsDBNull(BSMenuCaption.Current(strProgLanguage)) Then
                Return BSMenuCaption.Current(strProgLanguage)
            Else
                Return strName
            End If
        Catch ex As Exception
            ' After the message box the function ends without Return, so the caller receives
            ' Nothing.
            Msg = "Fehler beim Zugriff auf Tabelle SprachMenuItems"
            ' The caption is translated through GetTerm, so it depends on BSTerms being loaded.
            msgTopp = GetTerm("achtung")
            MessageBox.Show(Msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Public Function GetTerm(ByVal strName As String) As String

        Try
            Dim iPos As Integer = BSTerms.Find("Name", strName)
            If iPos < 0 Then Return strName
            BSTerms.Position = iPos

            If Not IsDBNull(BSTerms.Current(strProgLanguage)) Then
                Return BSTerms.Current(strProgLanguage)
            Else
                Return strName
            End If
        Catch ex As Exception
            Msg = "Fehler beim Zugriff auf Tabelle SprachBegriffe"
            ' A fixed caption is used here, because calling GetTerm from its own error handler
            ' could fail the same way again.
            msgTopp = "Achtung"
            MessageBox.Show(Msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Public Function GetMessage(ByVal strName As String) As String

        Try
            Dim iPos As Integer = BSMessage.Find("Name", strName)
            If iPos < 0 Then Return strName
            BSMessage.Position = iPos

            If Not IsDBNull(BSMessage.Current(strProgLanguage)) Then
                Return BSMessage.Current(strProgLanguage)
            Else
                Return strName
            End If
        Catch ex As Exception
            Msg = "Fehler beim Zugriff auf Tabelle SprachMessages"
            ' Same fallback rules as GetMenuCaption: a missing key or a DBNull cell returns the
            ' key itself.
            msgTopp = GetTerm("achtung")
            MessageBox.Show(Msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

End Module
