' Partial form class for one apiary site (Stand): loads the Stand table into BSStand, binds its
' fields to text boxes, check boxes and nine quality spinners, and keeps a plant list, a colony
' button grid and a site picture in step with the selected row. Moving in BSStand raises
' PositionChanged, which reloads the site's colonies and rebuilds their buttons.
' DGVStand_SelectionChanged formats the premium, loads the picture and refreshes whichever of the
' plant or quality panels is visible. The methods share the class fields StandID, SQL, la and msg,
' so each one sets StandID from BSStand before it uses it. Edits to bound text boxes set
' ChangeStand and enable saving, and writes go to the database before Get_Stand_Daten reloads the
' table at the same position.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Text

Partial Public Class frmStandMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches to the plant panel and hides the picture path controls. It first reloads the plant
    ''' catalogue, then loads the plants of the current site. Both btnPflanzen and
    ''' DGVStand_SelectionChanged (while the plant panel is showing) call it, so the list follows
    ''' the selected site.
    ''' </summary>
    Private Sub Pflanzen_Anzeigen()
        Call Combo_Einlesen_Pflanzensorten()
        StandID = (BSStand.Current("StandID"))
        Call Load_Pflanzen_des_Standes(StandID)
        GroupStandPflanzen.Visible = True
        GroupBoxStandQualität.Visible = False
        btnQualität.Visible = True
        btnPflanzen.Visible = False
        lblBildpfad.Visible = False
        txtBildpfad.Visible = False
    End Sub

    ''' <summary>
    ''' Reads the whole Pflanzen table into BSPflanzenSorten. The combo and the pollen, nectar and
    ''' ID boxes share that binding source, so picking a plant in the combo moves its current row
    ''' and fills the boxes that Stand_Pflanzen_Einfügen later reads. The method runs again after
    ''' each catalogue edit (btnNeu) and each Pflanzen_Anzeigen. For that reason every binding is
    ''' cleared before it is added: a second binding on the same property raises an
    ''' ArgumentException.
    ''' </summary>
    Private Sub Combo_Einlesen_Pflanzensorten()
        la = New OleDb.OleDbDataAdapter("select * from Pflanzen", mCnnStr)
        Terms.mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Pflanzen")
        Finally
            ' The Finally closes the connection even when Fill throws; the exception still reaches
            ' the caller.
            Terms.mCnn.Close()
        End Try
        Dim dt As DataTable = ds.Tables("Pflanzen")
        ComboBoxPflanzen.DataSource = Nothing ' Mono: die sichtbare Combo liest die neue Tabelle sonst mit den Spalten der alten
        BSPflanzenSorten.DataSource = dt
        With ComboBoxPflanzen
            .DataSource = BSPflanzenSorten
            .DisplayMember = "Pflanze"
            .ValueMember = "Pflanze"
        End With
        txtPPollen.DataBindings.Clear()
        txtPPollen.DataBindings.Add("Text", BSPflanzenSorten, "Pollen")
        txtPNektar.DataBindings.Clear()
        txtPNektar.DataBindings.Add("Text", BSPflanzenSorten, "Nektar")
        txtPflanzenID.DataBindings.Clear()
        txtPflanzenID.DataBindings.Add("Text", BSPflanzenSorten, "ID")
    End Sub

    ''' <summary>
    ''' Loads only the StandPflanzen rows of the given site; the integer ID is appended to the SQL
    ''' text. The grid then takes its column headers from the plant labels, so Set_Labels_Standdaten
    ''' must have run first. Each named column must exist in the table, otherwise Columns(...)
    ''' returns Nothing and the following property access throws.
    ''' </summary>
    Private Sub Load_Pflanzen_des_Standes(ID As Integer)
        la = New OleDb.OleDbDataAdapter("select * from StandPflanzen Where StandID= " & ID, mCnnStr)
        Terms.mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "StandPflanzen")
        Finally
            Terms.mCnn.Close()
        End Try
        Dim dt As DataTable = ds.Tables("StandPflanzen")
        BSStandPflanzen.Position = 0 ' Mono: hinter dem Ende der neuen, kürzeren Liste wirft das Neubinden
        BSStandPflanzen.DataSource = dt
        DGVPflanzen.DataSource = BSStandPflanzen
        With DGVPflanzen
            .Columns("ID").Visible = False
            .Columns("StandID").Visible = False
            .Columns("PflanzenID").Visible = False
            .Columns("Pflanze").Width = 170
            .Columns("Pflanze").HeaderText = lblPPflanze.Text
            .Columns("Pollen").Width = 50
            .Columns("Pollen").HeaderText = lblPPollen.Text
            .Columns("Nektar").Width = 50
            .Columns("Nektar").HeaderText = lblPNektar.Text
            .Columns("Entfernung").Width = 50
            .Columns("Entfernung").HeaderText = lblPEntfernung.Text
            .Columns("Anteil").Width = 50
            .Columns("Anteil").HeaderText = lblProzentAnteil.Text
        End With
        ' The total is worked out again after every reload, so lblProzent always matches the list
        ' just shown.
        Call Prozente_Anteil_Ausrechnen()
    End Sub

    ''' <summary>
    ''' Walks BSStandPflanzen from first to last and adds up the Anteil column. Example: shares 40,
    ''' 35 and 30 give 105, so the label reads "105 %" in red; exactly 100 stays green. An empty
    ''' list skips the loop and shows "0 %". The walk moves the binding source, so afterwards the
    ''' current row is the last one. A null Anteil cannot be converted to Short and throws.
    ''' </summary>
    Private Sub Prozente_Anteil_Ausrechnen()
        Dim Count As Short
        Dim counter As Short
        Dim Anteil As Short = 0
        Dim Summe_Anteil As Short = 0
        Count = BSStandPflanzen.Count
        With BSStandPflanzen
            .MoveFirst()
            For counter = 1 To Count
                Anteil = .Current("Anteil")
                Summe_Anteil = Summe_Anteil + Anteil
                .MoveNext()
            Next
        End With
        lblProzent.ForeColor = Color.Green
        If Summe_Anteil > 100 Then lblProzent.ForeColor = Color.Red
        lblProzent.Text = CStr(Summe_Anteil) + " %"
    End Sub

    ''' <summary>
    ''' Reports whether the plant in txtPflanzenID already belongs to the site. The incoming value
    ''' of ja is overwritten at once, so the result depends only on the list. It returns True at the
    ''' first matching row, which is left as the current row; with no match the current row ends at
    ''' the last one.
    ''' </summary>
    Private Function Gibt_es_die_Pflanze_schon(ja As Boolean) As Boolean
        Dim Count As Short
        Dim counter As Short
        Count = BSStandPflanzen.Count
        ja = False ' Annahme: Pflanze ist nicht vorhanden
        With BSStandPflanzen
            .MoveFirst()
            For counter = 1 To Count
                Try
                    ' Object compared with String uses VB's late-bound rules, so a numeric
                    ' PflanzenID of 7 equals the text "7".
                    If ((.Current("PflanzenID")) = txtPflanzenID.Text) Then
                        ja = True : Return ja
                    Else
                        ja = False
                    End If
                Catch ex As Exception
                    ' A row that cannot be compared is skipped and the search goes on with the
                    ' next one.
                    ja = False
                End Try
                .MoveNext()
            Next
        End With
        Return ja
    End Function

    ''' <summary>
    ''' Adds the plant selected in the combo to the current site. An empty distance or share is
    ''' first set to "0". A plant that is already listed for the site is rejected with a message and
    ''' nothing is written. Make_My_New_Id is called before the duplicate check, whatever the
    ''' outcome.
    ''' </summary>
    Private Sub Stand_Pflanzen_Einfügen()
        StandID = BSStand.Current("StandID")
        Call Make_My_New_Id()
        If txtPEntfernung.Text = "" Then txtPEntfernung.Text = "0"
        If txtAnteil.Text = "" Then txtAnteil.Text = "0"
        If Gibt_es_die_Pflanze_schon(True) = True Then
            msg = ComboBoxPflanzen.Text & " " & Terms.GetMessage("msgbereitsvorhanden")
            msgTopp = Terms.GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Every value is put in single quotes, and quotes inside the text are doubled, so a name
        ' such as O'Brien goes in as 'O''Brien'.
        SQL = "INSERT INTO StandPflanzen (ID,StandID,PflanzenID,Pflanze,Pollen,Nektar,Entfernung,Anteil) VALUES (" & _
        "'" & MyNewID & "', " & _
        "'" & StandID & "', " & _
        "'" & Replace(txtPflanzenID.Text, "'", "''") & "', " & _
        "'" & Replace(ComboBoxPflanzen.Text, "'", "''") & "', " & _
        "'" & Replace(txtPPollen.Text, "'", "''") & "', " & _
        "'" & Replace(txtPNektar.Text, "'", "''") & "', " & _
        "'" & Replace(txtPEntfernung.Text, "'", "''") & "', " & _
        "'" & Replace(txtAnteil.Text, "'", "''") & "')"
        Debug.Print(SQL)
        Call execNQuery(SQL)
        ' The reload also recomputes the percentage total. MoveLast then selects the last row of
        ' the new list.
        Call Load_Pflanzen_des_Standes(StandID)
        BSStandPflanzen.MoveLast()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deletes the current plant row by its ID and reloads the list for the StandID field as it was
    ''' last set. With an empty list Current is Nothing, the late-bound lookup throws, and the Catch
    ''' ends the method without any change.
    ''' </summary>
    Private Sub StandPflanzen_löschen()
        Try
            MerkID = (BSStandPflanzen.Current("ID"))
            SQL = "DELETE FROM StandPflanzen WHERE ID = " & MerkID
            Call execNQuery(SQL)
            Call Load_Pflanzen_des_Standes(StandID)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub btnAb_Click(sender As Object, e As EventArgs) Handles btnAb.Click
        Call StandPflanzen_löschen()
    End Sub

    Private Sub btnZu_Click(sender As Object, e As EventArgs) Handles btnZu.Click
        Call Stand_Pflanzen_Einfügen()
    End Sub

    Private Sub btnQualität_Click(sender As Object, e As EventArgs) Handles btnQualität.Click
        Call Qualität_anzeigen()
    End Sub

    ''' <summary>
    ''' Reverse of Pflanzen_Anzeigen for the panels and buttons. The picture path label and box stay
    ''' as they were.
    ''' </summary>
    Private Sub Qualität_anzeigen()
        GroupStandPflanzen.Visible = False
        GroupBoxStandQualität.Visible = True
        btnQualität.Visible = False
        btnPflanzen.Visible = True
    End Sub

    ''' <summary>
    ''' Sets every caption from Terms.GetTerm by key. Both grids copy their column headers from
    ''' these labels, so this must run before Get_Stand_Daten_DGV and Load_Pflanzen_des_Standes.
    ''' </summary>
    Private Sub Set_Labels_Standdaten()
        lblNummer.Text = Terms.GetTerm("nr")
        lblAdresse1.Text = Terms.GetTerm("adresse1")
        lblAdresse2.Text = Terms.GetTerm("adresse2")
        lblStrasse.Text = Terms.GetTerm("strasse")
        lblPlz.Text = Terms.GetTerm("plz")
        lblOrt.Text = Terms.GetTerm("ort")
        lblBemerkungStand.Text = Terms.GetTerm("bemerkung")
        lblBeschreibung.Text = Terms.GetTerm("beschreibung")
        lblTracht.Text = Terms.GetTerm("tracht")
        lblEntfernung.Text = Terms.GetTerm("entfernung")
        lblDatum.Text = Terms.GetTerm("datum")
        lblBildpfad.Text = Terms.GetTerm("bildpfad")
        lblVetID.Text = Terms.GetTerm("veterinär")
        lblAnfahrt.Text = Terms.GetTerm("anfahrt")
        lblGelände.Text = Terms.GetTerm("gelaende")
        lblWasserentfernung.Text = Terms.GetTerm("wasserentfernung")
        lblBaumbestand.Text = Terms.GetTerm("Baumbestand")
        lblBlumenbestand.Text = Terms.GetTerm("Blumenbestand")
        lblPollenversorgung.Text = Terms.GetTerm("Pollenversorgung")
        lblNektarversorgung.Text = Terms.GetTerm("Nektarversorgung")
        lblPrämie_je_Volk.Text = Terms.GetTerm("Bestäubungsprämie")
        lblVölkerzahlMax.Text = Terms.GetTerm("VölkerzahlMax")
        lblKurzbez.Text = Terms.GetTerm("kurzbez")

        lblPPflanze.Text = Terms.GetTerm("Pflanze")
        lblPPollen.Text = Terms.GetTerm("Pollen")
        lblPNektar.Text = Terms.GetTerm("Nektar")
        ' This caption is only shown until Prozente_Anteil_Ausrechnen overwrites it with the
        ' summed share.
        lblProzent.Text = Terms.GetTerm("proz")
        lblProzentAnteil.Text = Terms.GetTerm("prozanteil")
        'Register Daten
        lblVerpaechter.Text = Terms.GetTerm("verpaechter")
        lblFahrtkosten.Text = Terms.GetTerm("fahrtkosten")
        lblArbeitskosten.Text = Terms.GetTerm("arbeitskosten")
        chkBelegstelle.Text = Terms.GetTerm("belegstelle")
        chkBiog.Text = Terms.GetTerm("bio")
        chkWander.Text = Terms.GetTerm("wanderstand")
        chkAnfPKW.Text = Terms.GetTerm("anfahrtpkw")
        'Tooltips
        ToolTip1.SetToolTip(btnQualität, Terms.GetTerm("qualitaet"))
        ToolTip1.SetToolTip(btnPflanzen, Terms.GetTerm("pflanzenbestand"))
        ToolTip1.SetToolTip(btnSave, Terms.GetTerm("save"))
        ToolTip1.SetToolTip(btnWichtung, Terms.GetTerm("Wichtungsfaktor"))
        btnNeu.Text = Terms.GetTerm("neu")
    End Sub

    ''' <summary>
    ''' Empties the site fields for a new entry. Each assignment raises the TextChanged handlers
    ''' wired to that box, so ChangeStand is set and saving is enabled. Clearing txtBildpfad also
    ''' clears the picture.
    ''' </summary>
    Private Sub Set_Textfelder_Stand_leeren()
        txtAdresse1.Text = ""
        txtAdresse2.Text = ""
        txtStrasse.Text = ""
        txtPlz.Text = ""
        txtOrt.Text = ""
        txtBemerkungStand.Text = ""
        txtBeschreibung.Text = ""
        txtTracht.Text = ""
        txtEntfernung.Text = ""
        txtDatum.Text = ""
        txtBildpfad.Text = ""
        txtVetID.Text = ""
        ' txtDatum is cleared and then set again to today's date, converted to text by the current
        ' culture.
        txtDatum.Text = Date.Today
        txtAnfahrt.Text = ""
        txtGelände.Text = ""
        txtWasserentfernung.Text = ""
        txtBaumbestand.Text = ""
        txtBlumenbestand.Text = ""
        txtPollenversorgung.Text = ""
        txtNektarversorgung.Text = ""
        txtPrämiejeVolk.Text = ""
        txtVölkerzahlMax.Text = ""
        txtVeterinär.Text = ""
        txtKurzbez.Text = ""
    End Sub

    ''' <summary>
    ''' Fills the inspector combo from the addresses marked as bee inspectors, showing and returning
    ''' Name1. The hidden helper box is bound to the same source's ID, so choosing a name exposes
    ''' that person's ID. Any error leaves the combo as it was.
    ''' </summary>
    Private Sub Combo_Einlesen_Inspektor()
        Try
            Call Get_Inspektor()
            With txtInspektor
                .DataSource = BSInspektor
                .DisplayMember = "Name1"
                .ValueMember = "Name1"
            End With
            txtInspektorHelpID.DataBindings.Clear()
            txtInspektorHelpID.DataBindings.Add(New System.Windows.Forms.Binding("Text", BSInspektor, "ID", True))
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Only Adressen rows whose Bieneninspektor flag is True are loaded into BSInspektor.
    ''' </summary>
    Private Sub Get_Inspektor()
        la = New OleDb.OleDbDataAdapter("select * from Adressen WHERE Bieneninspektor=True", mCnnStr)
        Terms.mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Bieneninspektor")
        Finally
            Terms.mCnn.Close()
        End Try
        Dim dt As DataTable = ds.Tables("Bieneninspektor")
        BSInspektor.DataSource = dt
    End Sub

    ''' <summary>
    ''' Same pattern as Combo_Einlesen_Inspektor, using addresses flagged as veterinarians and the
    ''' helper box txtVETIDHelp.
    ''' </summary>
    Private Sub Combo_Einlesen_Veterinär()
        Try
            Call Get_Veterinäre()
            With txtVeterinär
                .DataSource = BindingSourceVeterinär
                .DisplayMember = "Name1"
                .ValueMember = "Name1"
            End With
            txtVETIDHelp.DataBindings.Clear()
            txtVETIDHelp.DataBindings.Add(New System.Windows.Forms.Binding("Text", BindingSourceVeterinär, "ID", True))
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Only Adressen rows whose Veterinär flag is True are loaded into BindingSourceVeterinär.
    ''' </summary>
    Private Sub Get_Veterinäre()
        la = New OleDb.OleDbDataAdapter("select * from Adressen WHERE Veterinär=True", mCnnStr)
        Terms.mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Veterinär")
        Finally
            Terms.mCnn.Close()
        End Try
        Dim dt As DataTable = ds.Tables("Veterinär")
        BindingSourceVeterinär.DataSource = dt
    End Sub

    Private Sub DGVStand_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVStand.CellClick
        ' ClickID is the StandID that DGVStand_SelectionChanged stored from the current row.
        LbLID.Text = ClickID
        Call Control_Delete_Button(True)
        NEU = False
        Call Text_Check(Controls, NEU)
    End Sub

    ''' <summary>
    ''' Runs on every row change in the site grid. It stores the site ID, shows the premium as
    ''' currency, loads the site picture without raising the path's change handler, and refreshes
    ''' the panel that is currently visible.
    ''' </summary>
    Private Sub DGVStand_SelectionChanged(sender As Object, e As EventArgs) Handles DGVStand.SelectionChanged
        If BSStand.Current Is Nothing Then Exit Sub
        ClickID = (BSStand.Current("StandID"))
        LbLID.Text = ClickID
        Try
            ' Val reads only up to the first non-digit, so Val("12,50") is 12 and the text is
            ' formatted, and CDec then reads the same text under the current culture. Val("0,5")
            ' is 0, so that value keeps its plain text. If the conversion fails, the box shows
            ' "0".
            If txtPrämiejeVolk.Text = "" Then txtPrämiejeVolk.Text = "0,0"
            If Val(txtPrämiejeVolk.Text) > 0.0 Then
                Dim Wert As Decimal = CDec(txtPrämiejeVolk.Text)
                txtPrämiejeVolk.Text = Wert.ToString("C")
            End If
        Catch ex As Exception
            txtPrämiejeVolk.Text = "0"
        End Try

        Try
            Dim NeuerPfad As String = BSStand.Current("Bild").ToString
            ' The path is assigned without txtBildpfad_TextChanged, so selecting a row neither
            ' loads the picture twice nor marks the site as changed.
            RemoveHandler txtBildpfad.TextChanged, AddressOf txtBildpfad_TextChanged
            txtBildpfad.Text = NeuerPfad
            AddHandler txtBildpfad.TextChanged, AddressOf txtBildpfad_TextChanged
            ' Any non-empty path is loaded. If the file is missing or unreadable, FromFile throws
            ' before PictureBox1_Bild_Setzen runs, so the empty Catch leaves the old picture in
            ' place.
            If txtBildpfad.Text > "" Then
                PictureBox1_Bild_Setzen(Image.FromFile(txtBildpfad.Text))
            Else : PictureBox1_Bild_Setzen(Nothing)
            End If
        Catch ex As Exception
        End Try

        ' Only the visible panel is refreshed, the plant list or the quality smileys.
        If GroupStandPflanzen.Visible = True Then
            Call Pflanzen_Anzeigen()
        Else
            Call Smileys_zuordnen()
        End If
    End Sub

    Private Sub chkBelegstelle_Click(sender As Object, e As EventArgs) Handles chkBelegstelle.Click
        Call Updaten_Standdaten_Nur_Belegstelle()
    End Sub

    ''' <summary>
    ''' Writes only the Belegstelle flag of the current site. CheckState becomes its integer value
    ''' in quotes (0 unchecked, 1 checked, 2 indeterminate). The Click event comes after the check
    ''' box has toggled, so the new state is what gets saved. The reload keeps the grid position.
    ''' </summary>
    Private Sub Updaten_Standdaten_Nur_Belegstelle()
        StandID = BSStand.Current("StandID")
        SQL = "UPDATE Stand SET Belegstelle= '" & chkBelegstelle.CheckState & "' WHERE StandID = " & StandID
        Debug.Print(SQL)
        Call execNQuery(SQL)
        Call Get_Stand_Daten()
    End Sub

#Region "Texte verändert"
    '============ Text Verändert ==================

    Private Sub Text_Stand_geändert()
        ' Every text handler below comes here: the flag records unsaved site edits and the save
        ' button is enabled.
        ChangeStand = True
        Call Control_Save_Button(True)
    End Sub

    Private Sub txtAdresse1_TextChanged(sender As Object, e As EventArgs) Handles txtAdresse1.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtAdresse2_TextChanged(sender As Object, e As EventArgs) Handles txtAdresse2.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtStrasse_TextChanged(sender As Object, e As EventArgs) Handles txtStrasse.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtOrt_TextChanged(sender As Object, e As EventArgs) Handles txtOrt.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtBemerkungStand_TextChanged(sender As Object, e As EventArgs) Handles txtBemerkungStand.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtBeschreibung_TextChanged(sender As Object, e As EventArgs) Handles txtBeschreibung.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtTracht_TextChanged(sender As Object, e As EventArgs) Handles txtTracht.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtEntfernung_TextChanged(sender As Object, e As EventArgs) Handles txtEntfernung.TextChanged
        Call Text_Stand_geändert()
    End Sub

    Private Sub txtBildpfad_TextChanged(sender As Object, e As EventArgs) Handles txtBildpfad.TextChanged
        ' With Resume Next, a failed FromFile skips only that statement and leaves the old
        ' picture. The site is still marked as changed.
        On Error Resume Next
        If txtBildpfad.Text > "" Then
            PictureBox1_Bild_Setzen(Image.FromFile(txtBildpfad.Text))
            PictureBox1.Visible = True
        Else : PictureBox1_Bild_Setzen(Nothing)
        End If
        Text_Stand_geändert()
        On Error GoTo 0
    End Sub

    Private Sub txtVetID_TextChanged(sender As Object, e As EventArgs) Handles txtVetID.TextChanged
        Call Text_Stand_geändert()
    End Sub
#End Region

#Region "VÖLKER"

    ''' <summary>
    ''' Loads the current site's colonies that are not marked inactive, ordered by VolkID, into
    ''' BindingSourceVölker. MaxVölker takes their count and drives the button loop, and the status
    ''' bar shows the same number. On any error the method exits and keeps the previous list and
    ''' count. The connection is closed again in Finally.
    ''' </summary>
    Public Sub Get_Völker()
        Try
            Call CloseMyConnect()
            StandID = BSStand.Current("StandID")
            'Statt aktiv=True wird jetzt inaktiv=false verwendet: weil aktiv alle völker die momentan da stehen erfasst. inaktiv=false jedoch erfasst alle völker die nicht gelöscht sind dh aktiv=true oder false
            la = New OleDb.OleDbDataAdapter("select * from Stockkarten WHERE inaktiv = False AND STANDID =" & StandID & " Order by VolkID", mCnnStr)
            Terms.mCnn.Open()
            Dim ds As New DataSet
            la.Fill(ds, "Stockkarten")
            Terms.mCnn.Close()
            Dim dt As DataTable = ds.Tables("Stockkarten")
            BindingSourceVölker.DataSource = dt
            MaxVölker = BindingSourceVölker.Count
            ToolStripStatusLabel1.Text = CStr(MaxVölker) & " " & Terms.GetTerm("bienenvölker")
        Catch ex As Exception
            Exit Sub
        Finally
            Terms.mCnn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds one button per colony, starting at X 10 and Y 600. The size is 100 with fewer than 10
    ''' colonies, 70 from 11 to 19, and 55 otherwise, including exactly 10. Before each button is
    ''' placed, X is checked against the form width minus 210. Example: width 1000 and size 100 give
    ''' X values 10 to 710, then 810 wraps to a new row, so there are 8 buttons per row. Get_Völker
    ''' must run first, because the loop trusts MaxVölker to match the list.
    ''' </summary>
    Public Sub Buttons_für_Völker_erstellen()
        Dim XP As Short
        Dim YP As Short = 600
        Dim YWidth As Short
        Dim XWidth As Short
        XP = 10
        Dim Könignummer As Short = 0
        BindingSourceVölker.MoveFirst()
        Call Alle_Völkerbuttons_löschen()
        mButtonList.Clear()
        Dim MyButton As System.Windows.Forms.Button
        Dim msg As String
        For i As Integer = 1 To MaxVölker
            MyButton = New System.Windows.Forms.Button
            ' The Tag holds the colony ID that Übergabe passes on to the stock card.
            MyButton.Tag = BindingSourceVölker.Current("VolkID")
            msg = ""
            msg += BindingSourceVölker.Current("Beutenkennung").ToString.PadRight(12)
            MyButton.Text = msg + vbLf & "Kö : " & BindingSourceVölker.Current("Zeichennummer")
            YWidth = 55
            XWidth = 55
            ' These three checks choose the button size and, with more than 10 colonies, make the
            ' form 800 high.
            If MaxVölker < 10 Then YWidth = 100 : XWidth = 100
            If MaxVölker > 10 And MaxVölker < 20 Then YWidth = 70 : XWidth = 70
            If MaxVölker > 10 Then Me.Height = 800
            MyButton.Size = New Size(XWidth, YWidth)
            If XP > Me.Width - 210 Then XP = 10 : YP = YP + YWidth
            MyButton.Location = New Point(XP, YP)
            XP = XP + XWidth
            ' txtHelpVolkID is bound to BindingSourceVölker, so it carries the VolkID of the row
            ' being processed.
            If txtHelpVolkID.Text > "" Then VolkID = txtHelpVolkID.Text
            ' Val of a null colour plus "" is 0, so a colony without a colour uses the first queen
            ' image.
            Könignummer = Val(BindingSourceVölker.Current("Zeichenfarbe") & "")
            MyButton.Image = frmImage.Königinnen_48_2.Images.Item(Könignummer)
            MyButton.TextAlign = ContentAlignment.BottomLeft
            MyButton.ImageAlign = ContentAlignment.TopCenter
            AddHandler MyButton.Click, AddressOf Übergabe
            AddHandler MyButton.MouseDown, AddressOf Übergabe
            Controls.Add(MyButton)
            mButtonList.Add(MyButton)
            BindingSourceVölker.MoveNext()
        Next
        Exit Sub
    End Sub

    ''' <summary>
    ''' Uses the late-bound sender: the first three characters of the button text go to msgTopp and
    ''' its Tag becomes VolkIDMerk and the form's Tag. KommeVomStand is set before the stock card
    ''' opens as a modal dialog.
    ''' </summary>
    Private Sub Übergabe(ByVal sender As Object, ByVal e As EventArgs)
        msgTopp = Mid(sender.Text, 1, 3)
        VolkIDMerk = sender.tag
        Me.Tag = VolkIDMerk
        KommeVomStand = True
        frmStockkarte.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removes each tracked button from the form and disposes it; the caller clears mButtonList
    ''' afterwards. An exception stops the loop and leaves the remaining buttons.
    ''' </summary>
    Private Sub Alle_Völkerbuttons_löschen()
        Try
            Dim MyButton As Button
            For Each MyButton In mButtonList
                Controls.Remove(MyButton)
                MyButton.Dispose()
            Next
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

#End Region

#Region "Google Maps"
    Private Sub btnMaps_Click(sender As Object, e As EventArgs) Handles btnMaps.Click
        ' The shared StandID is set before the coordinate dialog opens.
        StandID = BSStand.Current("StandID")
        frmStandKoordinaten.ShowDialog()
    End Sub
#End Region

#Region "Bild"
    ''' <summary>
    ''' Swaps in the new image and then disposes the old one. This frees the file that
    ''' Image.FromFile keeps open. Passing the image already shown does not dispose it, and Nothing
    ''' clears the box.
    ''' </summary>
    Private Sub PictureBox1_Bild_Setzen(neu As Image)
        Dim alt As Image = PictureBox1.Image
        PictureBox1.Image = neu
        If alt IsNot Nothing AndAlso alt IsNot neu Then alt.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user choose a JPEG, GIF or BMP file. Assigning its path raises
    ''' txtBildpfad_TextChanged, which loads the picture and marks the site as changed. The path in
    ''' the box is then saved, even when the dialog is cancelled.
    ''' </summary>
    Private Sub Bild_Einfügen()
        PictureBox1.Visible = True
        Dim OFD As New OpenFileDialog
        OFD.InitialDirectory = My.Application.Info.DirectoryPath
        OFD.Filter = "JPEG Images (*.jpg,*.jpeg)|*.jpg;*.jpeg|" & _
            "Gif Images (*.gif)|*.gif|" & _
            "Bitmaps (*.bmp)|*.bmp"
        OFD.FilterIndex = 1
        OFD.RestoreDirectory = True
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                txtBildpfad.Text = OFD.FileName.ToString

            Catch ex As Exception
                MessageBox.Show("Cannot read file, Original error: " & ex.Message)
            Finally

            End Try
        End If
        Call Updaten_Bildpfad_einfügen()
    End Sub

#End Region

#Region "Stand Daten"
    ''' <summary>
    ''' Reloads the sites and binds them to the grid. All columns are hidden first, then a fixed set
    ''' is shown with headers taken from the labels.
    ''' </summary>
    Private Sub Get_Stand_Daten_DGV()
        Call Get_Stand_Daten()
        DGVStand.DataSource = BSStand
        With DGVStand
            For Each Spalte As DataGridViewColumn In .Columns
                Spalte.Visible = False
            Next
            .Columns("Nummer").Visible = True
            .Columns("Nummer").HeaderText = lblNummer.Text
            .Columns("Nummer").Width = 50
            .Columns("Adresse1").Visible = True
            .Columns("Adresse1").HeaderText = lblAdresse1.Text
            .Columns("Adresse1").Width = 200
            .Columns("Adresse2").Visible = True
            .Columns("Adresse2").HeaderText = lblAdresse2.Text
            .Columns("Strasse").Visible = True
            .Columns("Strasse").HeaderText = lblStrasse.Text
            .Columns("Plz").Visible = True
            .Columns("Plz").HeaderText = lblPlz.Text
            .Columns("Ort").Visible = True
            .Columns("Ort").HeaderText = lblOrt.Text
            .Columns("Kurzbez").Visible = True
            .Columns("Kurzbez").HeaderText = lblKurzbez.Text
            .Columns("Tracht").Visible = True
            .Columns("Tracht").HeaderText = lblTracht.Text
        End With
    End Sub

    ' Liest die Stände neu ein, die Position bleibt erhalten
    Private Sub Get_Stand_Daten()
        Dim Position As Integer = BSStand.Position
        la = New OleDb.OleDbDataAdapter("select * from Stand", mCnnStr)
        Dim ds As New DataSet
        ' Fill opens and closes the adapter's connection by itself. Replacing DataSource raises
        ' PositionChanged, which BSStand_PositionChanged ignores until the row is valid.
        la.Fill(ds, "Stand")
        BSStand.DataSource = ds.Tables("Stand")
        ' If the reloaded list is shorter, the binding source moves the position to its last row.
        BSStand.Position = Position
    End Sub

    ''' <summary>
    ''' Binds every site field to BSStand with formatting enabled. The lambda clears existing
    ''' bindings first, so the method can run more than once.
    ''' </summary>
    Private Sub Daten_Anbinden_Textfelder()
        Dim Binden = Sub(ct As Control, Eigenschaft As String, Quelle As BindingSource, Spalte As String)
                         ct.DataBindings.Clear()
                         ct.DataBindings.Add(Eigenschaft, Quelle, Spalte, True)
                     End Sub
        Binden(txtStandID, "Text", BSStand, "StandID")
        Binden(txtNummer, "Text", BSStand, "Nummer")
        Binden(txtAdresse1, "Text", BSStand, "Adresse1")
        Binden(txtAdresse2, "Text", BSStand, "Adresse2")
        Binden(txtStrasse, "Text", BSStand, "Strasse")
        Binden(txtPlz, "Text", BSStand, "Plz")
        Binden(txtOrt, "Text", BSStand, "Ort")
        Binden(txtBemerkungStand, "Text", BSStand, "Bemerkung")
        Binden(txtBeschreibung, "Text", BSStand, "Beschreibung")
        Binden(txtTracht, "Text", BSStand, "Tracht")
        Binden(txtEntfernung, "Text", BSStand, "Entfernungkm")
        Binden(txtDatum, "Text", BSStand, "Anlagedatum")
        Binden(txtVetID, "Text", BSStand, "VetID")
        Binden(txtVeterinär, "Text", BSStand, "Veterinär")
        Binden(txtKurzbez, "Text", BSStand, "Kurzbez")
        Binden(txtAnfahrt, "Text", BSStand, "Anfahrt")
        Binden(txtGelände, "Text", BSStand, "Gelände")
        Binden(txtWasserentfernung, "Text", BSStand, "Wasserentfernung")
        Binden(txtBaumbestand, "Text", BSStand, "Baumbestand")
        Binden(txtBlumenbestand, "Text", BSStand, "Blumenbestand")
        Binden(txtPollenversorgung, "Text", BSStand, "Pollenversorgung")
        Binden(txtNektarversorgung, "Text", BSStand, "Nektarversorgung")
        ' Die Prämie wird als Währung angezeigt (DGVStand_SelectionChanged) und nur beim Speichern gelesen
        txtPrämiejeVolk.DataBindings.Clear()
        txtPrämiejeVolk.DataBindings.Add("Text", BSStand, "Prämie_je_Volk", True, DataSourceUpdateMode.Never)
        Binden(txtVölkerzahlMax, "Text", BSStand, "VölkerzahlMax")
        Binden(chkAnfPKW, "Checked", BSStand, "PKW")
        Binden(chkBelegstelle, "Checked", BSStand, "Belegstelle")
        Binden(chkBiog, "Checked", BSStand, "BioGeeignet")
        Binden(chkWander, "Checked", BSStand, "Wanderstand")
        Binden(txtInspektor, "Text", BSStand, "Bieneninspektor")
        Binden(txtInspektorID, "Text", BSStand, "BieneninspektorID")
        ' Column names are in the same order as Q_Felder, so index n binds spinner txtQ(n+1) to
        ' Q(n); both hold nine entries.
        Dim Q() As String = {"QAnfahrt", "QGelände", "QWasserentfernung", "QBaumbestand", "QBlumenbestand", "QPollenversorgung", "QNektarversorgung", "QPrämie", "QVölkerzahl"}
        For n As Integer = 0 To 8
            Binden(Q_Felder()(n), "Value", BSStand, Q(n))
        Next
        Binden(txtQ10, "Text", BSStand, "QInsgesamt")
        ' These helpers follow the colony list rather than the site.
        Binden(txtHelpVolkID, "Text", BindingSourceVölker, "VolkID")
        Binden(txtHelpBeutenkennung, "Text", BindingSourceVölker, "Beutenkennung")
        Binden(txtZeichennummer, "Text", BindingSourceVölker, "Zeichennummer")
        Call Smileys_zuordnen()
    End Sub

    Private Sub BSStand_PositionChanged(sender As Object, e As EventArgs) Handles BSStand.PositionChanged
        ' Mono meldet PositionChanged schon in InitializeComponent und beim Neuladen mit alter Position,
        ' ohne gültigen Datensatz; ebenso eine neue leere Zeile
        If BSStand.Position < 0 OrElse BSStand.Position >= BSStand.Count Then Exit Sub
        If BSStand.Current Is Nothing OrElse IsDBNull(BSStand.Current("StandID")) Then Exit Sub
        ' Colonies are reloaded before the buttons are built, because the buttons rely on
        ' MaxVölker.
        Call Get_Völker()
        Call Buttons_für_Völker_erstellen()
    End Sub
#End Region

#Region "Qualität"
    ''' <summary>
    ''' Returns a new array on each call. Its order matches the Q column names, the smiley boxes and
    ''' the parameters of the quality UPDATE.
    ''' </summary>
    Private Function Q_Felder() As NumericUpDown()
        Return {txtQ1, txtQ2, txtQ3, txtQ4, txtQ5, txtQ6, txtQ7, txtQ8, txtQ9}
    End Function

    ' Jeder Wert 0..3 zeigt sein Smiley; txtQ10 erhält die Summe, PICQInsgesamt das Smiley des Mittelwerts
    Private Sub Smileys_zuordnen()
        Dim Bilder() As PictureBox = {PicQAnfahrt, PicQGelände, PicQWasser, PicQBaum, PicQBlumen, PicQPollen, PicQNektar, PicQPrämie, PicQVölker}
        Dim Summe As Integer = 0
        For n As Integer = 0 To 8
            ' The spinner value is used directly as the image index.
            Bilder(n).Image = frmImage.Smiley.Images(CInt(Q_Felder()(n).Value))
            Summe += Q_Felder()(n).Value
        Next
        txtQ10.Text = CStr(Summe)
        ' Example: ratings 3,3,2,2,1,1,0,3,2 add up to 17; 17/9 is about 1.89, which rounds to
        ' smiley 2. An integer sum divided by 9 never ends in exactly .5.
        PICQInsgesamt.Image = frmImage.Smiley.Images(CInt(Math.Round(Summe / 9)))
    End Sub

    Private Sub txtQ1_Click(sender As Object, e As EventArgs) Handles txtQ1.Click, txtQ2.Click, txtQ3.Click, txtQ4.Click, txtQ5.Click, txtQ6.Click, txtQ7.Click, txtQ8.Click, txtQ9.Click, _
        txtQ1.ValueChanged, txtQ2.ValueChanged, txtQ3.ValueChanged, txtQ4.ValueChanged, txtQ5.ValueChanged, txtQ6.ValueChanged, txtQ7.ValueChanged, txtQ8.ValueChanged, txtQ9.ValueChanged
        ' ValueChanged also fires when the bindings update the spinners during navigation, so the
        ' smileys follow the selected site.
        Call Smileys_zuordnen()
        ' Nur eine Eingabe (nicht das Blättern) gibt das Speichern frei
        If sender.ContainsFocus Then btnSave.Enabled = True
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        StandID = BSStand.Current("StandID")
        ' OleDb parameters are positional: the nine ratings as Integer, then the total from txtQ10
        ' via Val, then StandID for the WHERE clause.
        Befehl_mit_Werten("UPDATE Stand SET QAnfahrt=?, QGelände=?, QWasserentfernung=?, QBaumbestand=?, QBlumenbestand=?, QPollenversorgung=?, QNektarversorgung=?, QPrämie=?, QVölkerzahl=?, QInsgesamt=? WHERE StandID=?", _
                         Q_Felder().Select(Function(q) CObj(CInt(q.Value))).Concat({CObj(Val(txtQ10.Text)), StandID}).ToArray())
        Call Get_Stand_Daten()
        ' Saving is disabled until the next rating entry.
        btnSave.Enabled = False
    End Sub

    Private Sub btnWichtung_Click(sender As Object, e As EventArgs) Handles btnWichtung.Click
        ' Anteil der Summe an der höchsten möglichen Summe (9 x 3)
        MessageBox.Show(lblAnfahrt.Text & " ... " & lblVölkerzahlMax.Text & ": " & txtQ10.Text & " / 27 = " & Format(Val(txtQ10.Text) / 27, "0 %"), _
                        Terms.GetTerm("Wichtungsfaktor"), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

    Private Sub btnPflanzen_Click(sender As Object, e As EventArgs) Handles btnPflanzen.Click
        Call Pflanzen_Anzeigen()
    End Sub

    Private Sub btnNeu_Click(sender As Object, e As EventArgs) Handles btnNeu.Click
        frmBlühzeiten.ShowDialog()
        ' The catalogue is reloaded so that plants added in the dialog appear in the combo.
        Call Combo_Einlesen_Pflanzensorten()
    End Sub

    Private Sub btnBild_Click(sender As Object, e As EventArgs) Handles btnBild.Click
        Call Bild_Einfügen()
    End Sub

    Private Sub Updaten_Bildpfad_einfügen()
        StandID = BSStand.Current("StandID")
        ' The path and StandID go in as positional parameters; the reload keeps the grid position.
        Befehl_mit_Werten("UPDATE Stand SET Bild=? WHERE StandID=?", txtBildpfad.Text, StandID)
        Call Get_Stand_Daten()
    End Sub

    Private Sub btnAdressen_Click(sender As Object, e As EventArgs) Handles btnAdressen.Click
        ' The shared StandID is set before the lessor dialog opens.
        StandID = BSStand.Current("StandID")
        frmStandVerpaechter.ShowDialog()
    End Sub

    Private Sub btnMaps_MouseEnter(sender As Object, e As EventArgs) Handles btnMaps.MouseEnter
        ' Koordinaten des Standes als Tooltip, wie beim Verpächter
        Toolmsg = ""
        Try
            ' With OleDb the parameter name is ignored; only the order of the ? placeholders
            ' counts.
            la = New OleDb.OleDbDataAdapter("select * from StandKoordinaten WHERE StandID=?", mCnnStr)
            la.SelectCommand.Parameters.AddWithValue("@StandID", BSStand.Current("StandID"))
            Dim ds As New DataSet
            la.Fill(ds, "StandKoordinaten")
            BSKoordinate.DataSource = ds.Tables("StandKoordinaten")
            Toolmsg = CStr(BSKoordinate.Current("Breitengrad")) & Chr(10) & CStr(BSKoordinate.Current("Längengrad")) & Chr(10) & _
                      CStr(BSKoordinate.Current("Meereshoehe")) & Chr(10) & CStr(BSKoordinate.Current("Fluradresse"))
        Catch ex As Exception
            ' No coordinate row (Current is Nothing) or a null field makes the lookup throw, and
            ' the tooltip then shows only " ?".
            Toolmsg = Toolmsg & " ?"
        End Try
        ToolTip1.SetToolTip(btnMaps, Toolmsg)
    End Sub

End Class
