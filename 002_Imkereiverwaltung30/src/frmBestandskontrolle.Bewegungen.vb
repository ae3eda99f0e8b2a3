Partial Public Class frmBestandskontrolle
    Inherits Form
#Region "Stände Beutenstände updaten"
    ''' <summary>
    ''' Writes the edited wintering data back to the StandBestandskontrolle row that is current in
    ''' BSJahrWerte, using the selected tab's caption as the year. It then reloads that year's
    ''' values for StandID. NEU is reset and Text_Check runs only if nothing inside the Try threw,
    ''' because the Catch leaves the sub early.
    ''' </summary>
    Private Sub Updaten_Stand_Bestandskontrolle()
        Dim AWintert, EWintert As Integer
        Dim EWDate, AWDate As String
        Try
            ClickID = BSJahrWerte.Current.Item("ID")
            Jahr = TabControl1.SelectedTab.Text
            EWDate = Hochkomma(txtDatumEingewintert.Text)
            AWDate = Hochkomma(txtDatumAusgewintert.Text)
            ' An empty count is written back into the text box as "0", so the user sees the value
            ' that gets stored. The Integer assignment below then succeeds instead of failing on
            ' "".
            If txtAnzahlEingewintert.Text = "" Then txtAnzahlEingewintert.Text = "0"
            If txtAnzahlAusgewintert.Text = "" Then txtAnzahlAusgewintert.Text = "0"
            ' The implicit String-to-Integer conversion throws on text such as "12a". The Catch
            ' shows the message, and the database is left as it was.
            EWintert = txtAnzahlEingewintert.Text
            AWintert = txtAnzahlAusgewintert.Text

            ' Every value, numbers included, is placed inside single quotes. Only the ID in the
            ' WHERE clause is left unquoted. Datum, StandID, VeterinärID and InspektorID are taken
            ' as they currently stand, not read from the form here.
            SQL = "UPDATE StandBestandskontrolle SET StandID= '" & StandID & _
                             "',VeterinärID = '" & VeterinärID & _
                             "',InspektorID = '" & InspektorID & _
                             "', Jahr= '" & Jahr & _
                             "',Datum= '" & datum & _
                             "',Datum_Einwinterung= '" & EWDate & _
                             "',Anzahl_Einwinterung= '" & EWintert & _
                             "',Datum_Auswinterung= '" & AWDate & _
                             "',Anzahl_Auswinterung= '" & AWintert & _
                             "' WHERE ID = " & ClickID

            ' The grid is refreshed only after the statement has run, so the reload shows the
            ' stored state.
            execNQuery(SQL)
            Get_Jahreswerte_StandBestandskontrolle(TabControl1.SelectedTab.Text, StandID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        NEU = False
        Text_Check(Controls, NEU)
    End Sub

    ''' <summary>
    ''' Saves the incoming-movement fields. In new mode it inserts a row. Otherwise it hands the
    ''' work to Updaten_Stand_Bewegung_Zugang, which edits the row selected in BSJahrBewegungZu.
    ''' NEUBewegungZu is set by TSZuNeu_Click and cleared by DGVBewegungZu_CellClick.
    ''' </summary>
    Private Sub Speichern_Stand_Bewegung_Zugang()
        Dim Stand, Datum, Zugang, Herkunft, Grund As String
        Dim Anzahl As Integer
        ' With no year record in BSJahrWerte, nothing is saved, not even an update, and the save
        ' button stays enabled.
        If BSJahrWerte.Count = 0 Then Exit Sub
        If NEUBewegungZu = False Then Updaten_Stand_Bewegung_Zugang() : Exit Sub
        Jahr = TabControl1.SelectedTab.Text
        Stand = Hochkomma(lblStandbezeichnung.Text)
        Datum = Hochkomma(txtDatumZugang.Text)
        If txtAnzahl_Zugang.Text = "" Then txtAnzahl_Zugang.Text = "0"
        Try
            ' CInt raises for non-numeric text, for example "abc". The message is shown and no
            ' insert happens. Empty text was already turned into "0" above, so "" becomes 0 rather
            ' than an error.
            Anzahl = Hochkomma(CInt(txtAnzahl_Zugang.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Zugang = Hochkomma(txtZugang.Text)
        ' Empty text fields are stored as "?" rather than as empty strings. The same placeholder
        ' is used in the update paths.
        If Zugang = "" Then Zugang = "?"
        Herkunft = Hochkomma(txtHerkunft_Zugang.Text)
        If Herkunft = "" Then Herkunft = "?"
        Grund = Hochkomma(txtGrund_Zugang.Text)
        If Grund = "" Then Grund = "?"

        ' Make_My_New_Id must run before the statement is built, because the insert uses MyNewID
        ' as the row ID.
        Make_My_New_Id()
        ' Only the incoming columns are filled. The outgoing columns Abgang, Ziel and Zielstand
        ' are left out of this insert.
        SQL = "INSERT INTO StandBestandsBewegungen(ID,StandID,Stand,Jahr,Datum,Anzahl,Zugang,Herkunft,Grund) " & _
                             "VALUES ('" & MyNewID & "', '" & StandID & "', '" & Stand & "', '" & Jahr & "', '" & Datum & "', '" & Anzahl & "', '" & Zugang & "', '" & Herkunft & "', '" & Grund & "')"
        execNQuery(SQL)
        ' Clearing the flag means a second click on save without TSZuNeu goes down the update path
        ' instead of inserting again.
        NEUBewegungZu = False
        Get_Jahreswerte_Bewegung_Zugang(TabControl1.SelectedTab.Text, StandID)
        TSZuSave.Enabled = False
    End Sub

    'Abgang speichern
    Private Sub Speichern_Stand_Bewegung_Abgang()
        ' Same flow as the incoming save, with the outgoing fields. The outgoing fields are
        ' Abgang, Ziel and Zielstand, with the reason in txtGrund_Abgang.
        Dim Stand, Datum, Abgang, Ziel, Zielstand, Grund As String
        Dim Anzahl As Integer
        If BSJahrWerte.Count = 0 Then Exit Sub
        If NEUBewegungAb = False Then Updaten_Stand_Bewegung_Abgang() : Exit Sub
        Jahr = TabControl1.SelectedTab.Text
        Stand = Hochkomma(lblStandbezeichnung.Text)
        Datum = Hochkomma(txtDatumAbgang.Text)
        If txtAnzahl_Abgang.Text = "" Then txtAnzahl_Abgang.Text = "0"
        Try
            ' Here the count goes through an implicit conversion instead of CInt and Hochkomma.
            ' Non-numeric text still throws into the Catch and stops the save.
            Anzahl = txtAnzahl_Abgang.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Abgang = Hochkomma(txtAbgang.Text)
        If Abgang = "" Then Abgang = "?"
        Ziel = Hochkomma(txtZiel_Abgang.Text)
        If Ziel = "" Then Ziel = "?"
        Zielstand = Hochkomma(txtZielStand_Abgang.Text)
        If Zielstand = "" Then Zielstand = "?"
        Grund = Hochkomma(txtGrund_Abgang.Text)
        If Grund = "" Then Grund = "?"

        Make_My_New_Id()
        ' Only the outgoing columns are written. Zugang and Herkunft are not part of this insert.
        SQL = "INSERT INTO StandBestandsBewegungen(ID,StandID,Stand,Jahr,Datum,Anzahl,Abgang,Ziel,Zielstand,Grund) " & _
                             "VALUES ('" & MyNewID & "', '" & StandID & "', '" & Stand & "', '" & Jahr & "', '" & Datum & "', '" & Anzahl & "', '" & Abgang & "', '" & Ziel & "', '" & Zielstand & "', '" & Grund & "')"
        execNQuery(SQL)
        NEUBewegungAb = False
        Get_Jahreswerte_Bewegung_Abgang(TabControl1.SelectedTab.Text, StandID)
        TSAbSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Updates the row that is current in BSJahrBewegungZu. After DGVBewegungZu_CellClick, that is
    ''' the row whose values are bound into the text boxes. StandID and Jahr of the row are not
    ''' changed.
    ''' </summary>
    Private Sub Updaten_Stand_Bewegung_Zugang()
        Dim Datum, Zugang, Herkunft, Grund As String
        Dim Anzahl As Integer
        ' This line runs outside the Try. MerkID is a shared field that the delete handlers also
        ' overwrite.
        MerkID = BSJahrBewegungZu.Current.Item("ID")
        Try
            Datum = Hochkomma(txtDatumZugang.Text)
            If txtAnzahl_Zugang.Text = "" Then txtAnzahl_Zugang.Text = "0"
            Anzahl = Hochkomma(CInt(txtAnzahl_Zugang.Text))
            Zugang = Hochkomma(txtZugang.Text)
            If Zugang = "" Then Zugang = "?"
            Herkunft = Hochkomma(txtHerkunft_Zugang.Text)
            If Herkunft = "" Then Herkunft = "?"
            Grund = Hochkomma(txtGrund_Zugang.Text)
            If Grund = "" Then Grund = "?"

            ' Any exception from building or running the statement lands in the Catch. In that
            ' case NEUBewegungZu and the save button are left unchanged, so the user can correct
            ' the input and save again.
            SQL = "UPDATE StandBestandsBewegungen SET Datum= '" & Datum & "',Anzahl = '" & Anzahl & "',Zugang = '" & Zugang & "', Herkunft= '" & Herkunft & "', Grund= '" & Grund & "' WHERE ID = " & MerkID
            execNQuery(SQL)
            Get_Jahreswerte_Bewegung_Zugang(TabControl1.SelectedTab.Text, StandID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        NEUBewegungZu = False
        TSZuSave.Enabled = False
    End Sub
    ''' <summary>
    ''' Mirror of the incoming update for the outgoing fields. The row comes from BSJahrBewegungAb,
    ''' and the count is converted implicitly as in the outgoing insert.
    ''' </summary>
    Private Sub Updaten_Stand_Bewegung_Abgang()
        Dim Datum, Abgang, Ziel, Zielstand, Grund As String
        Dim Anzahl As Integer
        MerkID = BSJahrBewegungAb.Current.Item("ID")
        Try
            Datum = Hochkomma(txtDatumAbgang.Text)
            If txtAnzahl_Abgang.Text = "" Then txtAnzahl_Abgang.Text = "0"
            Anzahl = txtAnzahl_Abgang.Text
            Abgang = Hochkomma(txtAbgang.Text)
            If Abgang = "" Then Abgang = "?"
            Ziel = Hochkomma(txtZiel_Abgang.Text)
            If Ziel = "" Then Ziel = "?"
            Zielstand = Hochkomma(txtZielStand_Abgang.Text)
            If Zielstand = "" Then Zielstand = "?"
            Grund = Hochkomma(txtGrund_Abgang.Text)
            If Grund = "" Then Grund = "?"

            SQL = "UPDATE StandBestandsBewegungen SET Datum= '" & Datum & "',Anzahl = '" & Anzahl & "',Abgang = '" & Abgang & "', Ziel= '" & Ziel & "', ZielStand= '" & Zielstand & "', Grund= '" & Grund & "' WHERE ID = " & MerkID
            execNQuery(SQL)
            Get_Jahreswerte_Bewegung_Abgang(TabControl1.SelectedTab.Text, StandID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        NEUBewegungAb = False
        TSAbSave.Enabled = False
    End Sub

    ''' <summary>
    ''' This Cancel button removes the selected incoming movement from the database, after a Yes/No
    ''' confirmation.
    ''' </summary>
    Private Sub TSZuCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSZuCancel.Click
        Try
            msgTopp = Terms.GetMessage("msgpositioncancel")
            msg = Terms.GetMessage("msgposistionwaehlen")
            ' The ID is read from the first grid cell of the current row. With no current row or
            ' an empty cell, the call throws and the Catch shows the exception text.
            MerkID = DGVBewegungZu.CurrentRow.Cells(0).Value.ToString
            ' Val returns 0 for text that doesn't start with a number, so "" and "x" both count as
            ' no selection. In that case only the information message is shown.
            If Val(MerkID) = 0 Then
                MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            SQL = "DELETE FROM StandBestandsBewegungen WHERE ID = " & MerkID
            ' msg is reused. It first holds the selection hint, then the confirmation question.
            msg = Terms.GetTerm("datensatzloeschen")

            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                execNQuery(SQL)
            Else
                Exit Sub
            End If
            ' The list is reloaded only after a confirmed delete, because choosing No leaves the
            ' sub first.
            Get_Jahreswerte_Bewegung_Zugang(TabControl1.SelectedTab.Text, StandID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same delete flow for the outgoing list. Since both lists write to StandBestandsBewegungen,
    ''' only the grid and the reload call differ.
    ''' </summary>
    Private Sub TSAbCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSAbCancel.Click
        Try
            msgTopp = Terms.GetMessage("msgpositioncancel")
            msg = Terms.GetMessage("msgposistionwaehlen")
            MerkID = DGVBewegungAb.CurrentRow.Cells(0).Value.ToString
            If Val(MerkID) = 0 Then
                MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            SQL = "DELETE FROM StandBestandsBewegungen WHERE ID = " & MerkID
            msg = Terms.GetTerm("datensatzloeschen")

            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                execNQuery(SQL)
            Else
                Exit Sub
            End If
            Get_Jahreswerte_Bewegung_Abgang(TabControl1.SelectedTab.Text, StandID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the incoming section into new mode, so the next save inserts instead of updating. The
    ''' Azure background marks the fields being entered. txtDatumZugang is not cleared, so the
    ''' previous date carries over into the new record.
    ''' </summary>
    Private Sub TSZuNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSZuNeu.Click
        NEUBewegungZu = True
        txtAnzahl_Zugang.Text = ""
        txtAnzahl_Zugang.BackColor = Color.Azure
        txtAnzahl_Zugang.ForeColor = Color.Black
        txtZugang.Text = ""
        txtZugang.BackColor = Color.Azure
        txtZugang.ForeColor = Color.Black
        txtHerkunft_Zugang.Text = ""
        txtHerkunft_Zugang.BackColor = Color.Azure
        txtHerkunft_Zugang.ForeColor = Color.Black
        txtGrund_Zugang.Text = ""
        txtGrund_Zugang.BackColor = Color.Azure
        txtGrund_Zugang.ForeColor = Color.Black
        ' If the text boxes are still bound from a grid click, clearing them here may also push
        ' the empty values into the bound row of BSJahrBewegungZu. The database changes only on
        ' save.
        TSZuSave.Enabled = True
    End Sub
    ''' <summary>
    ''' The colors go back to LightGoldenrodYellow whether or not the save succeeded. An early exit
    ''' inside the save routine is not reported to this handler.
    ''' </summary>
    Private Sub TSZuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSZuSave.Click
        Speichern_Stand_Bewegung_Zugang()
        txtAnzahl_Zugang.BackColor = Color.LightGoldenrodYellow
        txtAnzahl_Zugang.ForeColor = Color.Black
        txtZugang.BackColor = Color.LightGoldenrodYellow
        txtZugang.ForeColor = Color.Black
        txtHerkunft_Zugang.BackColor = Color.LightGoldenrodYellow
        txtHerkunft_Zugang.ForeColor = Color.Black
        txtGrund_Zugang.BackColor = Color.LightGoldenrodYellow
        txtGrund_Zugang.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Outgoing counterpart of TSZuNeu_Click. It clears the fields, colors them Azure and enables
    ''' saving. txtDatumAbgang keeps its current text.
    ''' </summary>
    Private Sub TSAbNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSAbNeu.Click
        NEUBewegungAb = True
        txtAnzahl_Abgang.Text = ""
        txtAnzahl_Abgang.BackColor = Color.Azure
        txtAnzahl_Abgang.ForeColor = Color.Black
        txtAbgang.Text = ""
        txtAbgang.BackColor = Color.Azure
        txtAbgang.ForeColor = Color.Black
        txtZiel_Abgang.Text = ""
        txtZiel_Abgang.BackColor = Color.Azure
        txtZiel_Abgang.ForeColor = Color.Black
        txtZielStand_Abgang.Text = ""
        txtZielStand_Abgang.BackColor = Color.Azure
        txtZielStand_Abgang.ForeColor = Color.Black
        txtGrund_Abgang.Text = ""
        txtGrund_Abgang.BackColor = Color.Azure
        txtGrund_Abgang.ForeColor = Color.Black
        TSAbSave.Enabled = True
    End Sub
    ''' <summary>
    ''' Calls the save routine and then always restores the normal field colors, just as
    ''' TSZuSave_Click does.
    ''' </summary>
    Private Sub TSAbSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSAbSave.Click
        Speichern_Stand_Bewegung_Abgang()
        txtAnzahl_Abgang.BackColor = Color.LightGoldenrodYellow
        txtAnzahl_Abgang.ForeColor = Color.Black
        txtAbgang.BackColor = Color.LightGoldenrodYellow
        txtAbgang.ForeColor = Color.Black
        txtZiel_Abgang.BackColor = Color.LightGoldenrodYellow
        txtZiel_Abgang.ForeColor = Color.Black
        txtZielStand_Abgang.BackColor = Color.LightGoldenrodYellow
        txtZielStand_Abgang.ForeColor = Color.Black
        txtGrund_Abgang.BackColor = Color.LightGoldenrodYellow
        txtGrund_Abgang.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Shared by both Up buttons. Get_Jahreswerte_Bewegung loads the movements of the year into
    ''' BSJahrBewegung, and the dialog grid is bound to it.
    ''' </summary>
    Private Sub TSZuUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSZuUp.Click, TSAbUp.Click
        'Bewegung updaten

        Get_Jahreswerte_Bewegung(TabControl1.SelectedTab.Text, StandID)
        ' Setting DataSource first creates the columns. The column settings below depend on that,
        ' because each name must then exist in the grid or the property access fails.
        frmBestandskontrolleBewegungen.DGVStandBewegung.DataSource = BSJahrBewegung
        ' Column names as in the table: Mono looks grid columns up by name case-sensitively.
        With frmBestandskontrolleBewegungen.DGVStandBewegung
            .Columns("ID").Visible = False
            .Columns("StandID").Visible = False
            .Columns("Jahr").Width = 60
            .Columns("Datum").Width = 85
            .Columns("Anzahl").Width = 25
            .Columns("Zugang").Width = 200
            .Columns("Herkunft").Width = 200
            .Columns("Ziel").Width = 200
            .Columns("ZielStand").Width = 200
            .Columns("Beutentyp").Width = 100
            .Columns("Ursache").Visible = False
        End With
        ' ShowDialog is modal, so this handler returns only after the movement dialog is closed.
        frmBestandskontrolleBewegungen.ShowDialog()
    End Sub
    ''' <summary>
    ''' Selecting a row switches the incoming section to edit mode. The next save then calls
    ''' Updaten_Stand_Bewegung_Zugang for the row that is current in BSJahrBewegungZu.
    ''' </summary>
    Private Sub DGVBewegungZu_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVBewegungZu.CellClick
        NEUBewegungZu = False
        TSZuSave.Enabled = True
        TSZuCancel.Enabled = True
        ' Each Clear is needed before Add, because Windows Forms refuses a second binding to the
        ' same Text property. Binding to the BindingSource makes the boxes follow its current row,
        ' and the True argument turns on formatting of values such as the date.
        txtDatumZugang.DataBindings.Clear()
        txtDatumZugang.DataBindings.Add(New Binding("Text", BSJahrBewegungZu, "Datum", True))
        txtAnzahl_Zugang.DataBindings.Clear()
        txtAnzahl_Zugang.DataBindings.Add(New Binding("Text", BSJahrBewegungZu, "Anzahl", True))
        txtZugang.DataBindings.Clear()
        txtZugang.DataBindings.Add(New Binding("Text", BSJahrBewegungZu, "Zugang", True))
        txtHerkunft_Zugang.DataBindings.Clear()
        txtHerkunft_Zugang.DataBindings.Add(New Binding("Text", BSJahrBewegungZu, "Herkunft", True))
        txtGrund_Zugang.DataBindings.Clear()
        txtGrund_Zugang.DataBindings.Add(New Binding("Text", BSJahrBewegungZu, "Grund", True))
    End Sub
    ''' <summary>
    ''' Outgoing counterpart: it enters edit mode and binds the six outgoing text boxes to the
    ''' current row of BSJahrBewegungAb.
    ''' </summary>
    Private Sub DGVBewegungAb_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVBewegungAb.CellClick
        NEUBewegungAb = False
        TSAbSave.Enabled = True
        TSAbCancel.Enabled = True
        txtDatumAbgang.DataBindings.Clear()
        txtDatumAbgang.DataBindings.Add(New Binding("Text", BSJahrBewegungAb, "Datum", True))
        txtAnzahl_Abgang.DataBindings.Clear()
        txtAnzahl_Abgang.DataBindings.Add(New Binding("Text", BSJahrBewegungAb, "Anzahl", True))
        txtAbgang.DataBindings.Clear()
        txtAbgang.DataBindings.Add(New Binding("Text", BSJahrBewegungAb, "Abgang", True))
        txtZiel_Abgang.DataBindings.Clear()
        txtZiel_Abgang.DataBindings.Add(New Binding("Text", BSJahrBewegungAb, "Ziel", True))
        txtZielStand_Abgang.DataBindings.Clear()
        txtZielStand_Abgang.DataBindings.Add(New Binding("Text", BSJahrBewegungAb, "Zielstand", True))
        txtGrund_Abgang.DataBindings.Clear()
        txtGrund_Abgang.DataBindings.Add(New Binding("Text", BSJahrBewegungAb, "Grund", True))
    End Sub

    ''' <summary>
    ''' A double-click opens the movement dialog with only the incoming rows. It sizes the incoming
    ''' columns, and the outgoing Ziel and ZielStand columns keep their previous or default widths.
    ''' </summary>
    Private Sub DGVBewegungZu_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVBewegungZu.CellDoubleClick
        frmBestandskontrolleBewegungen.DGVStandBewegung.DataSource = BSJahrBewegungZu
        With frmBestandskontrolleBewegungen.DGVStandBewegung
            .Columns("ID").Visible = False
            .Columns("StandID").Visible = False
            .Columns("Jahr").Width = 60
            .Columns("Datum").Width = 85
            .Columns("Anzahl").Width = 25
            .Columns("Zugang").Width = 200
            .Columns("Herkunft").Width = 200
            .Columns("Beutentyp").Width = 100
            .Columns("Ursache").Visible = False
        End With
        frmBestandskontrolleBewegungen.ShowDialog()
    End Sub
    ''' <summary>
    ''' Double-click on the outgoing grid shows BSJahrBewegungAb in the same dialog. Zugang and
    ''' Herkunft are not resized here.
    ''' </summary>
    Private Sub DGVBewegung_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVBewegungAb.CellDoubleClick
        frmBestandskontrolleBewegungen.DGVStandBewegung.DataSource = BSJahrBewegungAb
        With frmBestandskontrolleBewegungen.DGVStandBewegung
            .Columns("ID").Visible = False
            .Columns("StandID").Visible = False
            .Columns("Jahr").Width = 60
            .Columns("Datum").Width = 85
            .Columns("Anzahl").Width = 25
            .Columns("Ziel").Width = 200
            .Columns("ZielStand").Width = 200
            .Columns("Beutentyp").Width = 100
            .Columns("Ursache").Visible = False
        End With
        frmBestandskontrolleBewegungen.ShowDialog()
    End Sub
#End Region
    ''' <summary>
    ''' Empties the date, count and detail text boxes of both sections. The two Grund fields, the
    ''' colors and the new/edit flags are not touched.
    ''' </summary>
    Private Sub Felder_leeren()
        txtDatumZugang.Text = ""
        txtAnzahl_Zugang.Text = ""
        txtZugang.Text = ""
        txtHerkunft_Zugang.Text = ""
        txtDatumAbgang.Text = ""
        txtAnzahl_Abgang.Text = ""
        txtAbgang.Text = ""
        txtZiel_Abgang.Text = ""
        txtZielStand_Abgang.Text = ""
    End Sub
#Region "Radio Buttons"

    ''' <summary>
    ''' Copies the button's caption into the origin field, so the caption becomes the Herkunft value
    ''' stored by the next insert or update. The event also fires when the button loses its check.
    ''' </summary>
    Private Sub radioNeu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioNeu.CheckedChanged
        txtHerkunft_Zugang.Text = radioNeu.Text
    End Sub
    Private Sub radioKauf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioKauf.CheckedChanged
        txtHerkunft_Zugang.Text = radioKauf.Text
    End Sub
    Private Sub radioSchwarm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioSchwarm.CheckedChanged
        txtHerkunft_Zugang.Text = radioSchwarm.Text
    End Sub
    ''' <summary>
    ''' The outgoing reason buttons write their caption into txtGrund_Abgang, which the outgoing
    ''' save stores as Grund.
    ''' </summary>
    Private Sub radioVerkauf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioVerkauf.CheckedChanged
        txtGrund_Abgang.Text = radioVerkauf.Text
    End Sub
    Private Sub radioVerlust_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioVerlust.CheckedChanged
        txtGrund_Abgang.Text = radioVerlust.Text
    End Sub
    Private Sub radioKrankheit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioKrankheit.CheckedChanged
        txtGrund_Abgang.Text = radioKrankheit.Text
    End Sub
    Private Sub radioWanderung_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioWanderung.CheckedChanged
        txtGrund_Abgang.Text = radioWanderung.Text
    End Sub
    Private Sub radioStandwechsel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioStandwechsel.CheckedChanged
        txtGrund_Abgang.Text = radioStandwechsel.Text
    End Sub
#End Region

End Class
