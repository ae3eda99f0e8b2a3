' Keeps four lists of master data in step between the local OleDb database and a remote web
' service: the local Stand table, the Krankheitsbehandlung table, and two Artikel groups. Each
' list has a local loader that fills a BindingSource bound to a combo box, a grid or both, and an
' import that fetches the remote list over HTTP into a DataTable behind a second BindingSource.
' Exports walk the local and remote BindingSources in parallel by position and push each local
' value to the matching remote id, so both cursors must be positioned before the walk. The methods
' share the form's SQL, la, mCnn, DR, MyNewID and MerkID fields, and ProgressBar1.
Imports Imkereiverwaltung_3._0.modConnect
Imports System.Data.OleDb
Imports Imkereiverwaltung_3._0.modSubModule
Imports Imkereiverwaltung_3._0.modVariablen
Imports System.IO
Imports System.Net


Partial Public Class frmAppPro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the local stands into BSStand and the remote ones into BSGetStand, then compares the
    ''' counts. Only when the remote list is longer does it offer to append the surplus locally. For
    ''' example, with 3 local and 5 remote stands, diff is 2, and Neue_Stände_anlegen creates local
    ''' Nummer 4 and 5 from remote records 4 and 5. Equal or shorter remote lists change nothing.
    ''' </summary>
    Private Sub Standdaten_anzeigen()
        Call Daten_Stand_holen()
        ' Both lists must be filled before their counts are read; the import also leaves
        ' BSGetStand on its last row and hides ProgressBar1.
        Call Staende_importieren_aus_der_MYSQL(mKey)
        ' The import moved BSGetStand to its last row, so both cursors are reset to the start
        ' before the counts are compared.
        BSGetStand.MoveFirst()
        BSStand.MoveFirst()

        Dim diff As Integer

        Dim c1 As Integer = BSStand.Count
        Dim c2 As Integer = BSGetStand.Count
        diff = c2 - c1

        If c2 > c1 Then
            If MessageBox.Show("Standdifferenz ! " & vbLf & " Sollten die neuen Stände angelegt werden ?", _
                    "ACHTUNG !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Call Neue_Stände_anlegen(diff)
            Else
                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' Assumes that the first c1 remote records match the c1 existing local stands by position, and
    ''' copies only the records after them. For each one it inserts a Stand row and then four
    ''' Standwerte rows that point back to it.
    ''' </summary>
    Private Sub Neue_Stände_anlegen(ByVal diff As Integer)
        Dim c1 As Integer
        Dim i As Integer
        Dim anz As Integer
        Dim X1 As Short
        Dim Y1 As Short
        Dim z As Short
        Dim Adr1 As String

        c1 = BSStand.Count
        BSGetStand.MoveFirst()

        ' Moves the remote cursor from position 0 to position c1, the first record that has no
        ' local counterpart. This position exists because the caller only gets here when the
        ' remote count is larger.
        For i = 1 To c1
            BSGetStand.MoveNext()
        Next

        ' anz runs over the zero-based positions of the new records, so Nummer = anz + 1 is
        ' one-based. With c1 = 3 and diff = 2, anz takes 3 and 4 and the new stands get Nummer 4
        ' and 5.
        For anz = c1 To c1 + diff - 1
            Call Make_My_New_Id()
            ' The name is read before the MoveNext below, so each loop pass takes the record the
            ' cursor was left on.
            Adr1 = BSGetStand.Current("standname")

            ' Replace doubles every apostrophe, so a name containing one stays inside the quoted
            ' SQL literal.
            SQL = "INSERT INTO Stand(StandID,Nummer,Adresse1) VALUES ('" & MyNewID & "', '" & anz + 1 & "', '" & Replace(Adr1, "'", "''") & "')"
            Call execNQuery(SQL)
            BSGetStand.MoveNext()

            ' The stand's ID is kept in MerkID because each following Make_My_New_Id call is
            ' followed by a read of MyNewID for the next row's own key.
            MerkID = MyNewID

            ' The four Standwerte rows use fixed values: Richtung 1 at (10,190), 2 at (30,140), 3
            ' at (60,190) and 4 at (30,240).
            X1 = 10
            Y1 = 190
            z = 1
            Call Make_My_New_Id()
            SQL = "INSERT INTO Standwerte(ID,StandID,Richtung,WertX,WertY) VALUES ('" & MyNewID & "', '" & MerkID & "', '" & z & "', '" & X1 & "', '" & Y1 & "')"
            Call execNQuery(SQL)

            X1 = 30
            Y1 = 140
            z = 2
            Call Make_My_New_Id()
            SQL = "INSERT INTO Standwerte(ID,StandID,Richtung,WertX,WertY) VALUES ('" & MyNewID & "', '" & MerkID & "', '" & z & "', '" & X1 & "', '" & Y1 & "')"
            Call execNQuery(SQL)

            X1 = 60
            Y1 = 190
            z = 3
            Call Make_My_New_Id()
            SQL = "INSERT INTO Standwerte(ID,StandID,Richtung,WertX,WertY) VALUES ('" & MyNewID & "', '" & MerkID & "', '" & z & "', '" & X1 & "', '" & Y1 & "')"
            Call execNQuery(SQL)

            X1 = 30
            Y1 = 240
            z = 4
            Call Make_My_New_Id()
            SQL = "INSERT INTO Standwerte(ID,StandID,Richtung,WertX,WertY) VALUES ('" & MyNewID & "', '" & MerkID & "', '" & z & "', '" & X1 & "', '" & Y1 & "')"
            Call execNQuery(SQL)
        Next

        ' Reloads BSStand so it includes the rows just inserted. Both cursors then move to their
        ' last rows, where the newest stands are.
        Call Daten_Stand_holen()

        BSGetStand.MoveLast()
        BSStand.MoveLast()
    End Sub

    ''' <summary>
    ''' Binds the txtStand combo and the txtStandID box to the same BindingSource. Choosing an entry
    ''' moves BSStand's position, and txtStandID then shows that row's StandID. Display and value
    ''' members are both Adresse1, so the combo's selected value is the name and not the key.
    ''' </summary>
    Sub Combo_Stand_einlesen()
        SQL = "select StandID,Adresse1 from  Stand"
        la = New OleDbDataAdapter(SQL, mCnn)
        ' Fill leaves an already open connection open, so the Finally block closes it even when
        ' Fill throws.
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Stand")
        Finally
            mCnn.Close()
        End Try

        Dim dtStand As DataTable = ds.Tables("Stand")
        ' On Mono the combo's list binding to the old table throws when the source changes, so it is let go first.
        txtStand.DataSource = Nothing
        BSStand.DataSource = dtStand
        With txtStand
            .DataSource = BSStand
            .DisplayMember = "Adresse1"
            .ValueMember = "Adresse1"
        End With
        txtStand.DataBindings.Clear()
        ' Binds Text as well, so a name typed into the combo is written to the current Adresse1.
        txtStand.DataBindings.Add(New Windows.Forms.Binding("Text", BSStand, "Adresse1", True))


        txtStandID.DataBindings.Clear()
        txtStandID.DataBindings.Add(New Windows.Forms.Binding("Text", BSStand, "StandID", True))

    End Sub

    ''' <summary>
    ''' Runs the same query as Combo_Stand_einlesen but shows the result in DGVStand. Because the
    ''' grid and the combo share BSStand, selecting a grid row also moves the combo and txtStandID.
    ''' </summary>
    Sub Daten_Stand_holen()
        SQL = "select StandID,Adresse1 from  Stand"
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Stand")
        Finally
            mCnn.Close()
        End Try

        Dim dtStand As DataTable = ds.Tables("Stand")
        ' On Mono the combo that Combo_Stand_einlesen bound to BSStand throws when the source changes, so it is let go
        ' first (the user view binds it again).
        txtStand.DataSource = Nothing
        BSStand.DataSource = dtStand

        ' The grid columns are created when the grid is bound, so they can only be hidden and
        ' renamed after this line.
        DGVStand.DataSource = BSStand
        With Me.DGVStand
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Mono finds a grid column only by its exact name (StandID as selected).
            .Columns("StandID").Visible = False
            .Columns("Adresse1").HeaderText = "Stand"
            .Columns("Adresse1").Width = 250
        End With
    End Sub

    ''' <summary>
    ''' Reads the remote stand list as one flat text. Splitting it on separators and dropping empty
    ''' pieces gives a run of fields, taken four at a time as id, mkey, standid and standname. AnzDS
    ''' is the index of the last field, so 8 fields give AnzDS 7, loop values z = 0 and 4, two rows,
    ''' and a progress maximum of 7 \ 4 = 1. An empty reply gives AnzDS -1, a maximum of 0 and no
    ''' rows.
    ''' </summary>
    Private Sub Staende_importieren_aus_der_MYSQL(ByVal mKey As String)
        Dim request As WebRequest = WebRequest.Create(WebstringMain & "app/get_stand.php?mKey=" & mKey)
        ' If required by the server, set the credentials.
        request.Credentials = CredentialCache.DefaultCredentials
        ' Get the response.
        Dim response As WebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream As Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New StreamReader(dataStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd
        Dim str As String
        str = responseFromServer.ToString
        ' Clean up the streams.
        response.Close()
        'Fortschrittsbalken
        Dim Werte() As String

        Werte = str.Split(separators, StringSplitOptions.RemoveEmptyEntries)
        Dim AnzDS As Integer
        AnzDS = Werte.Length - 1
        ' The progress maximum uses integer division, so it equals the index of the last record
        ' the loop starts.
        Me.ProgressBar1.Maximum = AnzDS \ 4

        mDTStand = New DataTable
        mDTStand.Columns.Add("id", GetType(System.String))
        mDTStand.Columns.Add("mkey", GetType(System.String))
        mDTStand.Columns.Add("standid", GetType(System.String))
        mDTStand.Columns.Add("standname", GetType(System.String))

        ' If the field count is not a multiple of four, the last pass reads past the array's end.
        ' The exception is shown in a message box and that partial row is never added, because
        ' Rows.Add is not reached.
        For z As Integer = 0 To AnzDS Step 4
            Try
                DR = mDTStand.NewRow
                DR("id") = Werte(z)
                DR("mkey") = Werte(z + 1)
                DR("standid") = Werte(z + 2)
                DR("standname") = Werte(z + 3)


                mDTStand.Rows.Add(DR)
                ' Marks the rows as unchanged, so the table carries no pending inserts.
                mDTStand.AcceptChanges()

            Catch ex As Exception
                MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

            ' z is always a multiple of 4, so z / 4 is the exact record index, at most ProgressBar1.Maximum.
            Me.ProgressBar1.Value = z / 4
        Next

        ' The cursor ends on the last remote record, which is why Standdaten_anzeigen moves it
        ' back to the first one.
        BSGetStand.DataSource = mDTStand
        Me.DGVStandMYSQL.DataSource = BSGetStand
        BSGetStand.MoveLast()

        'Datengridview formatieren
        Try
            With Me.DGVStandMYSQL
                .Columns("id").Visible = False
                .Columns("standid").Visible = False
                .Columns("mkey").Visible = False
                .Columns("standname").Width = 300
                .Columns("standname").HeaderText = "Stand"
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            End With
        Catch ex As Exception
        End Try

        Me.ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' The local and remote lists are walked in parallel by position, as far as both reach. Local row i
    ''' overwrites remote record i, keyed by the remote id. Any exception ends the loop, and rows already
    ''' sent stay changed.
    ''' </summary>
    Private Sub Staende_exportieren_in_die_MYSQL()

        Dim AnzDS As Integer
        Dim i1 As Integer
        Dim btES As String
        Dim StandID As String

        ' Only positions present in both lists are sent. With 5 local and 3 remote stands, the
        ' loop runs 3 times and the last two local stands are not sent.
        AnzDS = Math.Min(BSStand.Count, BSGetStand.Count)

        'Datenpositionen des NK herstellen
        BSGetStand.MoveFirst()
        BSStand.MoveFirst()
        ' The waits run on the calling thread: one second here and half a second per row, so 10
        ' rows take about six seconds.
        Threading.Thread.Sleep(1000)

        Try
            For i1 = 1 To AnzDS Step 1
                btES = BSStand.Current("adresse1")
                StandID = BSStand.Current("Standid")
                System.Threading.Thread.Sleep(500)
                ' An empty name is sent as "?".
                If btES = "" Then
                    btES = "?"
                End If
                ' The remote id is stored as text and is converted to Integer here. A value that
                ' is not numeric throws, and the Catch below then ends the whole loop silently.
                Dim ID As Integer = BSGetStand.Current("id")
                ' Type code 3 marks a stand. The local StandID is passed as the third value.
                Call Daten_in_der_MySQL_Datenbank_ändern(btES, ID, StandID, 3)
                btES = ""

                BSGetStand.MoveNext()
                BSStand.MoveNext()

            Next

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Pushes the local stands to the remote list and then imports that list again, so
    ''' DGVStandMYSQL shows what the server now holds.
    ''' </summary>
    Private Sub Standdaten_in_MySQL_exportieren()
        Me.ProgressBar1.Visible = True
        ' The final Maximum is 10; the following import sets its own for the records it reads.
        Me.ProgressBar1.Maximum = 1

        Me.ProgressBar1.Maximum = 10
        Me.ProgressBar1.Value = 1

        Call Staende_exportieren_in_die_MYSQL()

        Call Staende_importieren_aus_der_MYSQL(mKey)

    End Sub

    ''' <summary>
    ''' This adapter is built from the connection string, so Fill opens and closes its own
    ''' connection. The mCnn calls around it do not affect it.
    ''' </summary>
    Private Sub Combo_Medikamente_einlesen()
        SQL = "select ID,Medikament from Krankheitsbehandlung"
        la = New OleDbDataAdapter(SQL, modConnect.mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Krankheitsbehandlung")
        Finally
            mCnn.Close()
        End Try

        Dim dtMedi As DataTable = ds.Tables("Krankheitsbehandlung")
        ' On Mono the combo's list binding to the old table throws when the source changes, so it is let go first.
        txtVarroaMedikament.DataSource = Nothing
        ' ID is bound to txtMedikamentID through the same BindingSource, so the text box follows
        ' the combo's current row.
        BSMedikament.DataSource = dtMedi

        With txtVarroaMedikament
            .DataSource = BSMedikament
            .DisplayMember = "Medikament"
            .ValueMember = "Medikament"
        End With

        txtVarroaMedikament.DataBindings.Clear()
        txtVarroaMedikament.DataBindings.Add("Text", BSMedikament, "Medikament")

        txtMedikamentID.DataBindings.Clear()
        txtMedikamentID.DataBindings.Add(New Windows.Forms.Binding("Text", BSMedikament, "ID", True))
    End Sub

    ''' <summary>
    ''' Works like the stand import, but in groups of three fields: id, mkey and medikament. Six
    ''' fields give z = 0 and 3; a field count that is not a multiple of three makes the last pass
    ''' throw and show a warning. The result is bound to DGVMedi, the same grid that the feed and
    ''' honey imports use, so the grid shows whichever import ran last.
    ''' </summary>
    Private Sub Medikamente_importieren_aus_der_MYSQL(ByVal mKey As String)
        Dim request As WebRequest = WebRequest.Create(WebstringMain & "app/get_medikamente.php?mKey=" & mKey)
        ' If required by the server, set the credentials.
        request.Credentials = CredentialCache.DefaultCredentials
        ' Get the response.
        Dim response As WebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream As Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New StreamReader(dataStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd
        Dim str As String
        str = responseFromServer.ToString
        ' Clean up the streams.
        response.Close()
        Dim Werte() As String

        Werte = str.Split(separators, StringSplitOptions.RemoveEmptyEntries)
        Dim AnzDS As Integer
        AnzDS = Werte.Length - 1

        mDTMed = New DataTable
        mDTMed.Columns.Add("id", GetType(System.String))
        mDTMed.Columns.Add("mkey", GetType(System.String))
        mDTMed.Columns.Add("medikament", GetType(System.String))

        For z As Integer = 0 To AnzDS Step 3
            Try
                DR = mDTMed.NewRow
                DR("id") = Werte(z)
                DR("mkey") = Werte(z + 1)
                DR("medikament") = Werte(z + 2)

                mDTMed.Rows.Add(DR)
                mDTMed.AcceptChanges()

            Catch ex As Exception
                MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

        Next

        BSGetMedi.DataSource = mDTMed
        Me.DGVMedi.DataSource = BSGetMedi

        'Datengridview formatieren
        Try
            With Me.DGVMedi
                ' Unlike the stand grid, the id and mkey columns are left visible here.
                .Columns("id").Visible = True
                .Columns("mkey").Visible = True
                .Columns("medikament").Width = 300
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            End With
        Catch ex As Exception
        End Try

        Me.ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' The button is disabled before the export runs, and nothing here enables it again.
    ''' </summary>
    Private Sub btnMedikamenteExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedikamenteExport.Click
        Me.btnMedikamenteExport.Enabled = False
        Call Medikamente_exportieren_in_die_MYSQL()
    End Sub

    ''' <summary>
    ''' Sends each local Medikament to the remote record at the same position, with type code 4. The
    ''' StandID passed here is not a local variable of this method.
    ''' </summary>
    Private Sub Medikamente_exportieren_in_die_MYSQL()

        'Datenpositionen des
        BSGetMedi.MoveFirst()
        BSMedikament.MoveFirst()
        Threading.Thread.Sleep(1000)
        Try
            ' One position is sent for each row that both lists have.
            For i1 As Integer = 1 To Math.Min(BSMedikament.Count, BSGetMedi.Count) Step 1
                Dim Medikamente As String = BSMedikament.Current("medikament")
                System.Threading.Thread.Sleep(500)
                ' An empty name is sent as "?".
                If Medikamente = "" Then
                    Medikamente = "?"
                End If
                ' A non-numeric remote id throws here and ends the loop through the silent Catch.
                Dim ID As Integer = BSGetMedi.Current("id")

                Call Daten_in_der_MySQL_Datenbank_ändern(Medikamente, ID, StandID, 4)
                Medikamente = ""

                BSGetMedi.MoveNext()
                BSMedikament.MoveNext()
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Loads every column of the Artikel rows in group 2, because the export also reads the fest
    ''' and flüssig columns. The combo shows and returns Artikelbezeichnung1, and txtFutterID
    ''' follows the current row's ID.
    ''' </summary>
    Private Sub Combo_Futtersorten_einlesen()
        SQL = "select * from Artikel WHERE Artikelgruppe ='2'"
        la = New OleDbDataAdapter(SQL, modConnect.mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dtFutter As DataTable = ds.Tables("Artikel")
        ' On Mono the combo's list binding to the old table throws when the source changes, so it is let go first.
        txtFuttersorte.DataSource = Nothing
        BSFutter.DataSource = dtFutter

        With txtFuttersorte
            .DataSource = BSFutter
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"

        End With

        txtFuttersorte.DataBindings.Clear()
        txtFuttersorte.DataBindings.Add("Text", BSFutter, "Artikelbezeichnung1")

        txtFutterID.DataBindings.Clear()
        txtFutterID.DataBindings.Add(New Windows.Forms.Binding("Text", BSFutter, "ID", True))
    End Sub

    ''' <summary>
    ''' Reads four fields per record (id, mkey, sorte and art) and shows them in DGVMedi, replacing
    ''' whatever that grid was bound to before.
    ''' </summary>
    Private Sub Futtersorten_importieren_aus_der_MYSQL(ByVal mKey As String)
        Dim request As WebRequest = WebRequest.Create(WebstringMain & "app/get_futter.php?mKey=" & mKey)
        ' If required by the server, set the credentials.
        request.Credentials = CredentialCache.DefaultCredentials
        ' Get the response.
        Dim response As WebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream As Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New StreamReader(dataStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd
        Dim str As String
        str = responseFromServer.ToString
        ' Clean up the streams.
        response.Close()
        Dim Werte() As String


        Werte = str.Split(separators, StringSplitOptions.RemoveEmptyEntries)
        Dim AnzDS As Integer
        AnzDS = Werte.Length - 1

        mDTFood = New DataTable
        mDTFood.Columns.Add("id", GetType(System.String))
        mDTFood.Columns.Add("mkey", GetType(System.String))
        mDTFood.Columns.Add("sorte", GetType(System.String))
        mDTFood.Columns.Add("art", GetType(System.String))


        ' Only records with all four fields complete are added. A short last group throws inside
        ' the Try, and that one row is dropped after the warning is shown.
        For z As Integer = 0 To AnzDS Step 4
            Try

                DR = mDTFood.NewRow
                DR("id") = Werte(z)
                DR("mkey") = Werte(z + 1)
                DR("sorte") = Werte(z + 2)
                DR("art") = Werte(z + 3)

                mDTFood.Rows.Add(DR)
                mDTFood.AcceptChanges()

            Catch ex As Exception
                MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

        Next

        BSGetFood.DataSource = mDTFood

        Me.DGVMedi.DataSource = BSGetFood

        'Datengridview formatieren
        Try
            With Me.DGVMedi
                .Columns("id").Visible = True
                .Columns("mkey").Visible = True
                .Columns("sorte").Width = 300

                .Columns("art").Width = 50
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            End With
        Catch ex As Exception
        End Try


        Me.ProgressBar1.Visible = False
    End Sub

    Private Sub btnFuttersortenExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuttersortenExport.Click
        Me.btnFuttersortenExport.Enabled = False
        Call Futtersorten_exportieren_in_die_MYSQL()
    End Sub

    ''' <summary>
    ''' Sends each local feed name with type code 2. In place of a StandID, it passes a one-letter
    ''' kind taken from the fest and flüssig flags.
    ''' </summary>
    Private Sub Futtersorten_exportieren_in_die_MYSQL()

        'Datenpositionen des
        BSGetFood.MoveFirst()
        BSFutter.MoveFirst()
        Threading.Thread.Sleep(1000)
        Try
            For i1 As Integer = 1 To Math.Min(BSFutter.Count, BSGetFood.Count) Step 1
                Dim Futtersorte As String = BSFutter.Current("artikelbezeichnung1")
                System.Threading.Thread.Sleep(500)
                If Futtersorte = "" Then
                    Futtersorte = "?"
                End If
                Dim ID As Integer = BSGetFood.Current("id")
                ' A DBNull or a value that cannot be converted to Boolean throws here, and that
                ' ends the loop through the Catch.
                Dim Futterfest As Boolean = BSFutter.Current("fest")
                Dim Futterfluessig As Boolean = BSFutter.Current("flüssig")
                ' The kind starts as "?", becomes "s" when fest is set and "l" when flüssig is
                ' set. When both flags are set, "l" wins because it is checked last.
                Dim sortenArt As String = "?"
                If Futterfest Then sortenArt = "s"
                If Futterfluessig Then sortenArt = "l"

                Call Daten_in_der_MySQL_Datenbank_ändern(Futtersorte, ID, sortenArt, 2)
                Futtersorte = ""

                BSGetFood.MoveNext()
                BSFutter.MoveNext()
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the other loaders, for Artikel rows in group 1. txtSorteID follows the
    ''' combo's current row because both are bound to BSHonig.
    ''' </summary>
    Sub Combo_Honigsorten_einlesen()
        SQL = "select ID,Artikelbezeichnung1  from  Artikel Where Artikelgruppe='1'"
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dtHonig As DataTable = ds.Tables("Artikel")
        ' On Mono the combo's list binding to the old table throws when the source changes, so it is let go first.
        txtSchleudersorte.DataSource = Nothing
        BSHonig.DataSource = dtHonig


        With txtSchleudersorte
            .DataSource = BSHonig
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With

        txtSchleudersorte.DataBindings.Clear()
        txtSchleudersorte.DataBindings.Add(New Windows.Forms.Binding("Text", BSHonig, "Artikelbezeichnung1", True))


        txtSorteID.DataBindings.Clear()
        txtSorteID.DataBindings.Add(New Windows.Forms.Binding("Text", BSHonig, "ID", True))

    End Sub

    ''' <summary>
    ''' Reads three fields per record (id, mkey and sorte). As with the other imports, a field count
    ''' that is not a multiple of three loses only the incomplete last record.
    ''' </summary>
    Private Sub Honigsorten_importieren_aus_der_MYSQL(ByVal mKey As String)
        Dim request As WebRequest = WebRequest.Create(WebstringMain & "app/get_honey.php?mKey=" & mKey)
        ' If required by the server, set the credentials.
        request.Credentials = CredentialCache.DefaultCredentials
        ' Get the response.
        Dim response As WebResponse = request.GetResponse()
        ' Get the stream containing content returned by the server.
        Dim dataStream As Stream = response.GetResponseStream()
        ' Open the stream using a StreamReader for easy access.
        Dim reader As New StreamReader(dataStream)
        ' Read the content.
        Dim responseFromServer As String = reader.ReadToEnd
        Dim str As String
        str = responseFromServer.ToString
        ' Clean up the streams.
        response.Close()
        Dim Werte() As String

        Werte = str.Split(separators, StringSplitOptions.RemoveEmptyEntries)
        Dim AnzDS As Integer
        AnzDS = Werte.Length - 1

        mDTHoney = New DataTable
        mDTHoney.Columns.Add("id", GetType(System.String))
        mDTHoney.Columns.Add("mkey", GetType(System.String))
        mDTHoney.Columns.Add("sorte", GetType(System.String))

        For z As Integer = 0 To AnzDS Step 3
            Try
                DR = mDTHoney.NewRow
                DR("id") = Werte(z)
                DR("mkey") = Werte(z + 1)
                DR("sorte") = Werte(z + 2)

                mDTHoney.Rows.Add(DR)
                mDTHoney.AcceptChanges()

            Catch ex As Exception
                MessageBox.Show(ex.Message, GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try

        Next

        BSGetHoney.DataSource = mDTHoney

        ' Rebinds the grid that the medication and feed imports also use.
        Me.DGVMedi.DataSource = BSGetHoney

        'Datengridview formatieren
        Try
            With Me.DGVMedi
                .Columns("id").Visible = True
                .Columns("mkey").Visible = True
                .Columns("sorte").Width = 300
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            End With
        Catch ex As Exception
        End Try

        Me.ProgressBar1.Visible = False
    End Sub

    Private Sub btnHonigsortenExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHonigsortenExport.Click
        Me.btnHonigsortenExport.Enabled = False
        Call Honigsorten_exportieren_in_die_MYSQL()
    End Sub

    ''' <summary>
    ''' Sends each local honey name with type code 1, walking both lists by position up to the
    ''' shorter one's length. Empty names are sent as "?", and any conversion error ends the walk
    ''' silently.
    ''' </summary>
    Private Sub Honigsorten_exportieren_in_die_MYSQL()

        'Datenpositionen des
        BSGetHoney.MoveFirst()
        BSHonig.MoveFirst()
        Threading.Thread.Sleep(1000)
        Try
            For i1 As Integer = 1 To Math.Min(BSHonig.Count, BSGetHoney.Count) Step 1
                Dim Honigsorte As String = BSHonig.Current("artikelbezeichnung1")
                System.Threading.Thread.Sleep(500)
                If Honigsorte = "" Then
                    Honigsorte = "?"
                End If
                Dim ID As Integer = BSGetHoney.Current("id")

                Call Daten_in_der_MySQL_Datenbank_ändern(Honigsorte, ID, StandID, 1)
                Honigsorte = ""

                BSGetHoney.MoveNext()
                BSHonig.MoveNext()
            Next
        Catch ex As Exception
        End Try


    End Sub

#Region " Component Designer generated code "

#End Region

#Region " Vom Windows Form-Designer generierter Code "

#End Region

End Class
