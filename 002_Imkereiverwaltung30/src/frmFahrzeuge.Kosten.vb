Partial Public Class frmFahrzeuge
    Inherits System.Windows.Forms.Form

#Region " Programmierung Toolbar"
    'Toolbar Button setzen
    Private Sub Set_Toolbar_Tooltipps()
        ' Every tooltip is the ToolInfo prefix, the localized term, and a trailing line feed with
        ' a space. The K-suffixed buttons further down belong to the cost toolbar and reuse the
        ' vehicle buttons' terms.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")

        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = GetTerm("delete")

        TSKosten.ToolTipText = ToolInfo & GetTerm("kosten") & vbLf & " "
        TSKosten.Text = GetTerm("kosten")

        TSFirst.ToolTipText = ToolInfo & GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = GetTerm("first")

        TSBack.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf & " "
        TSBack.Text = GetTerm("Back")

        TSNext.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf & " "
        TSNext.Text = GetTerm("Next")

        TSLast.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf & " "
        TSLast.Text = GetTerm("Last")

        TSEinstellung.ToolTipText = ToolInfo & GetTerm("optionen") & vbLf & " "
        TSEinstellung.Text = GetTerm("optionen")

        TSInternet.ToolTipText = ToolInfo & GetTerm("tippInternet") & vbLf & " "
        TSInternet.Text = GetTerm("internet")

        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")

        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")

        TSNeuK.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeuK.Text = GetTerm("Neu")

        TSSaveK.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSaveK.Text = GetTerm("save")

        TSCancelK.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        TSCancelK.Text = GetTerm("delete")

        TSCar.ToolTipText = ToolInfo & GetTerm("fahrzeug") & vbLf & " "
        TSCar.Text = GetTerm("fahrzeug")

        TSFirstK.ToolTipText = ToolInfo & GetTerm("tippFirst") & vbLf & " "
        TSFirstK.Text = GetTerm("first")

        TSBackK.ToolTipText = ToolInfo & GetTerm("tippBack") & vbLf & " "
        TSBackK.Text = GetTerm("Back")

        TSNextK.ToolTipText = ToolInfo & GetTerm("tippNext") & vbLf & " "
        TSNextK.Text = GetTerm("Next")

        TSLastK.ToolTipText = ToolInfo & GetTerm("tippLast") & vbLf & " "
        TSLastK.Text = GetTerm("Last")

    End Sub

    ''' <summary>
    ''' These are thin wrappers that switch single toolbar buttons. The callers below combine them
    ''' to move between vehicle entry and cost entry.
    ''' </summary>
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub

    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub

    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub

    Private Sub Control_Kosten_Button(ByVal modi As Boolean)
        ' The separator is shown and hidden together with the cost button.
        TSKosten.Enabled = modi
        Sep1.Visible = modi
    End Sub

    Private Sub Control_Transporter(ByVal modi As Boolean)
        TSCar.Visible = modi
    End Sub

    Private Sub Control_Kosten_Delete_Button(ByVal modi As Boolean)
        TSCancelK.Enabled = modi
    End Sub

    Private Sub Control_Kosten_Save_Button(ByVal modi As Boolean)
        TSSaveK.Enabled = modi
    End Sub

    Private Sub Control_Kosten_Neu_Button(ByVal modi As Boolean)
        TSNeuK.Enabled = modi
    End Sub
#End Region
    '------------------------------------------------------------------------------------------------------------------------
#Region " Fahrzeug Eingabe"
    ''' <summary>
    ''' Prepares the vehicle box for a new entry: the cost toolbar and cost views are hidden, the
    ''' inputs are cleared, and the purchase date is set to today's date as text. NEU True makes
    ''' Fahrzeuge_speichern insert instead of update.
    ''' </summary>
    Private Sub Neues_Fahrzeug_anlegen()
        TStripKosten.Visible = False
        BSFahrzeuge.MoveLast()

        Control_Delete_Button(True)
        Control_Save_Button(True)
        BoxKosten.Visible = False
        BoxFahrzeuge.Visible = True
        Boxkumuliert.Visible = False
        DGVKosten.Visible = False
        txtHalter.Text = ""
        txtHersteller.Text = ""
        txtTyp.Text = ""
        txtHubraum.Text = ""
        txtKw.Text = ""
        txtKennzeichen.Text = ""
        txtKaufpreis.Text = ""
        txtErstzulassung.Text = ""
        txtTÜV.Text = ""
        txtBeginnKilometer.Text = ""
        txtkm_preis.Text = ""
        txtKaufdatum.Text = Date.Today
        txtHalter.Focus()
        NEU = True
        Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Switches back from the cost view to the vehicle box with new, save and delete enabled.
    ''' Unlike Neues_Fahrzeug_anlegen, it keeps the shown values and leaves NEU unchanged.
    ''' </summary>
    Private Sub Fahrzeug_Eingabe_ändern()
        DGVKosten.Visible = False
        BoxKosten.Visible = False
        Boxkumuliert.Visible = False
        BoxFahrzeuge.Visible = True
        Control_Delete_Button(True)
        Control_Neu_Button(True)
        Control_Save_Button(True)
        TStripKosten.Visible = False
    End Sub

    Private Sub Kosten_erfassen()
        ' Moving to the last cost row first makes the km field below start from the latest
        ' recorded kmstand.
        BSFahrzeugKosten.MoveLast()
        TStripKosten.Visible = True
        ' NEUEKOSTEN True makes Kosten_speichern insert a new cost row. The vehicle buttons are
        ' disabled while the cost buttons and TSCar are shown.
        NEUEKOSTEN = True
        Control_Neu_Button(False)
        Control_Save_Button(False)
        Control_Delete_Button(False)
        Control_Kosten_Button(True)
        Control_Kosten_Neu_Button(True)
        Control_Transporter(True)
        DGVKosten.Visible = True
        BoxKosten.Visible = True
        Boxkumuliert.Visible = True
        BoxFahrzeuge.Visible = False
        txtKDatum.Text = Date.Today
        txtLiter.Text = "0"
        txtKKraftstoffe.Text = "0"
        txtKSteuern.Text = "0"
        txtKVersicherung.Text = "0"
        txtKSonstigeKosten.Text = "0"
        ' Reading the field fails when there is no cost row yet or the value is DBNull. The km
        ' field then starts at 0.
        Try
            txtKmStand.Text = BSFahrzeugKosten.Current("kmstand")
        Catch ex As Exception
            txtKmStand.Text = "0"
        End Try
        Text_Check(Me.Controls, NEUEKOSTEN)
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    'Alle Fahrzeuge holen bzw. anzeigen
    Private Sub Get_Fahrzeuge()
        ' The adapter gets the connection string. mCnn is opened around the fill and closed in
        ' Finally even if Fill throws.
        la = New OleDb.OleDbDataAdapter("select * from Fahrzeuge", mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Fahrzeuge")
        Finally
            mCnn.Close()
        End Try
        Dim tablekaufvertrag As DataTable = ds.Tables("Fahrzeuge")
        BSFahrzeuge.DataSource = tablekaufvertrag
        ' Without any vehicle there is nothing to book costs against, so the cost button is
        ' disabled.
        If BSFahrzeuge.Count < 1 Then
            Control_Kosten_Button(False)
        End If
    End Sub

    'Alle Fahrzeuge anzeigen
    Private Sub Fahrzeuge_anzeigen()
        ' Each column is looked up by name, so a name missing from Fahrzeuge fails at the property
        ' access on that line.
        DGVFahrzeuge.DataSource = BSFahrzeuge
        ' Column names as in the table: Mono looks grid columns up by name case-sensitively.
        With DGVFahrzeuge
            .Columns("ID").Visible = False
            .Columns("Halter").HeaderText = lblHalter.Text
            .Columns("Hersteller").HeaderText = lblHersteller.Text
            .Columns("Hubraum").HeaderText = lblHubraum.Text
            .Columns("Kw").HeaderText = lblKw.Text
            .Columns("Typ").HeaderText = lblTyp.Text
            .Columns("Kennzeichen").HeaderText = lblKosten.Text
            .Columns("Kaufpreis").HeaderText = lblKaufpreis.Text
            .Columns("Kaufdatum").HeaderText = lblKaufdatum.Text
            .Columns("Erstzulassung").HeaderText = lblErstzulassung.Text
            .Columns("TÜV").HeaderText = lblTÜV.Text
            .Columns("BeginnKilometer").HeaderText = lblBeginnKilometer.Text
            ' kmpreis is shown as currency with two decimals in the current culture.
            .Columns("kmpreis").Width = 70
            .Columns("kmpreis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("kmpreis").HeaderText = lblkm_preis.Text
            .Columns("kmpreis").DefaultCellStyle.Format = "c2"
        End With
        ' An empty table puts the form into insert mode, so the first save creates a vehicle.
        If BSFahrzeuge.Count = 0 Then NEU = True
        ' The saved grid layout is read last, after the header defaults above.
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableFahrzeuge.xml")
    End Sub
#End Region
    '------------------------------------------------------------------------------------------------------------------------
#Region " Fahrzeugkosten"

    'Fahrzeugkosten abrufen
    Private Sub Get_Fahrzeug_Kosten(ByVal Kennzeichen As String)
        ' Kennzeichen is appended to the SQL text as given, so callers pass it through MyString
        ' first. The filled table replaces the cost list, and Fahrzeugkosten_anzeigen recomputes
        ' the totals and averages.
        la = New OleDb.OleDbDataAdapter("select * from Fahrzeugkosten Where Kennzeichen= " & Kennzeichen, mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Fahrzeugkosten")
        Finally
            mCnn.Close()
        End Try
        Dim tablekaufvertrag As DataTable = ds.Tables("Fahrzeugkosten")
        BSFahrzeugKosten.Position = 0   ' Mono: hinter dem Ende der kürzeren Liste wirft das Neubinden; erst auf die erste Zeile
        BSFahrzeugKosten.DataSource = tablekaufvertrag
        Fahrzeugkosten_anzeigen()

    End Sub
    'Fahrzeugkosten anzeigen
    Private Sub Fahrzeugkosten_anzeigen()
        DGVKosten.DataSource = BSFahrzeugKosten
        With DGVKosten
            .Columns("ID").Visible = False
            .Columns("Kennzeichen").Width = 100
            .Columns("Kennzeichen").HeaderText = lblKennzeichen.Text
            .Columns("Steuern").HeaderText = lblSteuern.Text
            .Columns("Datum").Width = 80
            .Columns("Datum").HeaderText = lblKDatum.Text
            .Columns("kmStand").Width = 80
            .Columns("kmStand").HeaderText = lblSteuern.Text

            .Columns("kmgefahren").Width = 80
            .Columns("kmgefahren").HeaderText = GetTerm("km")

            .Columns("Liter").Width = 80
            .Columns("Liter").HeaderText = lblLiter.Text

            .Columns("Steuern").Width = 80
            .Columns("Steuern").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Steuern").HeaderText = lblSteuern.Text
            .Columns("Steuern").DefaultCellStyle.Format = "c2"


            .Columns("Versicherung").Width = 80
            .Columns("Versicherung").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Versicherung").HeaderText = lblVersicherung.Text
            .Columns("Versicherung").DefaultCellStyle.Format = "c2"

            .Columns("Kraftstoffe").Width = 80
            .Columns("Kraftstoffe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Kraftstoffe").HeaderText = lblKraftstoffe.Text
            .Columns("Kraftstoffe").DefaultCellStyle.Format = "c2"

            .Columns("Sonstiges").Width = 80
            .Columns("Sonstiges").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Sonstiges").HeaderText = lblKosten.Text
            .Columns("Sonstiges").DefaultCellStyle.Format = "c2"
        End With

        ' With no cost rows, the next save inserts.
        If BSFahrzeugKosten.Count = 0 Then NEUEKOSTEN = True
        myDGVSettings.ReadDGVSettings(myDGVSettings.GetBaseDirectory() & "tableFahrzeugKosten.xml")
        ' Summe_berechnen must run before Schnitt_ausrechnen. It sets GesamteKosten and
        ' GesamtLiter and leaves the current row at the last cost row, whose kmStand the average
        ' uses.
        Summe_berechnen()
        Schnitt_ausrechnen()
    End Sub


    'aus Dataset Summe berechnen
    Private Sub Summe_berechnen()
        ' Walks the cost rows through the BindingSource and adds up taxes, insurance, fuel, other
        ' costs and liters, skipping DBNull fields. The count is taken first. MoveNext on the last
        ' row stays there, so the position ends at the last row. The totals go into the globals
        ' GesamtLiter and GesamteKosten and into the sum labels.
        Dim z As Integer
        Dim anzahl As Integer
        Dim Steuern As Single = 0
        Dim Kosten As Single = 0
        Dim Versicherung As Single = 0
        Dim TapeSu As Single = 0
        Dim MapSu As Single = 0
        Dim KostenSu As Single = 0
        Dim VersicherungSu As Single = 0
        Dim SteuernSu As Single = 0
        Dim Liter As Single = 0
        Dim GesamtliterSU As Single = 0

        ' Example: two rows with taxes 100 and 0, insurance 200 and DBNull, fuel 50 and 30 give
        ' sums of 100, 200 and 80, so GesamteKosten is 380.
        anzahl = BSFahrzeugKosten.Count

        BSFahrzeugKosten.MoveFirst()

        ' Each pass reads the current row and then moves on. With no rows the loop does not run
        ' and all totals stay 0.
        For z = 1 To anzahl
            If Not IsDBNull(BSFahrzeugKosten.Current("Steuern")) Then
                Steuern = BSFahrzeugKosten.Current("Steuern")
                SteuernSu = SteuernSu + Steuern
            End If
            If Not IsDBNull(BSFahrzeugKosten.Current("Versicherung")) Then
                Versicherung = BSFahrzeugKosten.Current("Versicherung")
                VersicherungSu = VersicherungSu + Versicherung
            End If


            If Not IsDBNull(BSFahrzeugKosten.Current("Kraftstoffe")) Then
                MapSu = BSFahrzeugKosten.Current("Kraftstoffe")
                TapeSu = TapeSu + MapSu
            End If
            If Not IsDBNull(BSFahrzeugKosten.Current("Sonstiges")) Then
                Kosten = BSFahrzeugKosten.Current("Sonstiges")
                KostenSu = KostenSu + Kosten
            End If

            If Not IsDBNull(BSFahrzeugKosten.Current("Liter")) Then
                Liter = BSFahrzeugKosten.Current("Liter")
                GesamtliterSU = GesamtliterSU + Liter
            End If
            BSFahrzeugKosten.MoveNext()
        Next
        'Setzen der globalen Variable
        GesamtLiter = GesamtliterSU

        'Summe kosten
        GesamteKosten = SteuernSu + VersicherungSu + TapeSu + KostenSu

        'Beträge formatieren und anzeigen
        lblSteuernSu.Text = New Decimal(SteuernSu).ToString("c")
        lblVersicherungSu.Text = New Decimal(VersicherungSu).ToString("c")
        lblKraftstoffeSu.Text = New Decimal(TapeSu).ToString("c")
        lblSonstigeKostenSu.Text = New Decimal(KostenSu).ToString("c")
    End Sub
    ''' <summary>
    ''' Computes the average cost per km and the liters per 100 km over the distance from the
    ''' vehicle's starting km to the current cost row's kmStand. Both need the globals from
    ''' Summe_berechnen.
    ''' </summary>
    Private Sub Schnitt_ausrechnen()
        Dim Kmstand As Single
        Dim Kmanfang As Single
        Dim Kmgesamtgefahren As Single
        ' Both km values get the same 0.01 added, so the difference is unchanged. Example: start
        ' 10000 and kmStand 12000 give 2000 km. Costs of 380 then give 0.19 per km, and 160 liters
        ' give 160*100/2000 = 8 liters per 100 km. A zero difference returns early, leaving the
        ' labels and kmpreis as they were.
        If BSFahrzeugKosten.Count > 0 Then
            'Hole aktuellen Kmstand
            Kmstand = BSFahrzeugKosten.Current("kmStand") + 0.01
            'Hole anfangs KM
            Kmanfang = BSFahrzeuge.Current("BeginnKilometer") + 0.01
            'Bilde Differenz
            Kmgesamtgefahren = Kmstand - Kmanfang
            'Bei Nulldifferenz abbrechen
            If Kmgesamtgefahren = 0 Then Exit Sub

            'Formatiere die Anzeige der Kosten
            lblGesamteKosten.Text = New Decimal(GesamteKosten).ToString("c")
            ' The per-km cost is formatted as currency and then written as the vehicle's kmpreis
            ' by Updaten_Fahrzeugdaten_Schnitt.
            lblSchnitt.Text = New Decimal(GesamteKosten / Kmgesamtgefahren).ToString("c")
            lblSchnittLiter.Text = Format(GesamtLiter * 100 / Kmgesamtgefahren, "##.## L")
            Updaten_Fahrzeugdaten_Schnitt()
        Else
            ' Without cost rows, all result labels are reset to 0 and kmpreis is not written.
            lblGesamteKm.Text = "0"
            lblGesamteKosten.Text = "0"
            lblSchnitt.Text = "0"
            lblSchnittLiter.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Stores the currency text of lblSchnitt as the kmpreis of the current vehicle.
    ''' </summary>
    Private Sub Updaten_Fahrzeugdaten_Schnitt()
        MerkID = BSFahrzeuge.Current("ID")
        SQL = "UPDATE Fahrzeuge SET kmpreis= ? WHERE ID = ?"
        Debug.Print(SQL)
        Exec_Parameter_Query(SQL, lblSchnitt.Text, CStr(MerkID))
    End Sub

    'SQL-Befehl mit Parametern ausführen
    Private Sub Exec_Parameter_Query(ByVal sqlText As String, ByVal ParamArray werte() As String)
        ' Runs a non-query on its own connection, which Using closes. Values bind to ? by
        ' position, so their order must match the SQL, and all are passed as strings for the
        ' provider to convert. Errors are shown in a message box and not rethrown, so the caller
        ' carries on and reloads.
        Try
            Using con As New OleDb.OleDbConnection(mCnnStr)
                Using cmd As New OleDb.OleDbCommand(sqlText, con)
                    For Each wert As String In werte
                        cmd.Parameters.AddWithValue("?", wert)
                    Next
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Kosten_speichern()
        If NEUEKOSTEN = False Then
            Updaten_Kosten()
        Else
            ' The first cost row of a vehicle counts from the vehicle's BeginnKilometer, later
            ' ones from txtKmAnfang. For example, BeginnKilometer 10000 and kmStand 10500 give
            ' 500. Unreadable input makes the distance 0 instead of stopping the save.
            Dim Kmgesamtgefahren As Single
            Try
                ' Die erste Kostenbuchung zählt ab dem Anfangs-Kilometerstand des Fahrzeugs.
                Kmgesamtgefahren = CSng(txtKmStand.Text) - If(BSFahrzeugKosten.Count = 0, BSFahrzeuge.Current("BeginnKilometer"), CSng(txtKmAnfang.Text))
            Catch ex As Exception
                Kmgesamtgefahren = 0
            End Try
            ' MyNewID from Make_My_New_Id is the new row's key. The ten values follow the column
            ' order of the INSERT.
            Make_My_New_Id()
            SQL = "INSERT INTO Fahrzeugkosten (ID,Kennzeichen,Datum,Liter,Steuern,Versicherung,Kraftstoffe,Sonstiges,kmStand,kmgefahren) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Exec_Parameter_Query(SQL, CStr(MyNewID), lblKennz.Text, txtKDatum.Text, CStr(CSng(txtLiter.Text)), txtKSteuern.Text, txtKVersicherung.Text, txtKKraftstoffe.Text, txtKSonstigeKosten.Text, txtKmStand.Text, CStr(Kmgesamtgefahren))
            ' Reloading recomputes the sums and averages. MoveLast then moves to the last cost
            ' row.
            Get_Fahrzeug_Kosten(MyString(lblKennz.Text))
            BSFahrzeugKosten.MoveLast()
            NEUEKOSTEN = False
            Text_Check(Me.Controls, NEUEKOSTEN)
        End If
    End Sub

    Private Sub Updaten_Kosten()
        MerkID = BSFahrzeugKosten.Current("ID")
        Label1.Text = MerkID

        ' The text boxes convert to Single implicitly, so non-numeric text throws here, before
        ' anything is written.
        Dim KmStand As Single = txtKmStand.Text


        ' A km reading of 0 is rejected: the box is marked red and focused, and nothing is saved.
        If KmStand = 0 Then
            txtKmStand.BackColor = Color.Red
            txtKmStand.Focus()
            Exit Sub
        End If

        Dim Liter As Single = txtLiter.Text
        Dim Versicherung As Single = CDec(txtKVersicherung.Text)
        Dim Steuern As Single = CDec(txtKSteuern.Text)
        Dim Sonstige As Single = CDec(txtKSonstigeKosten.Text)

        Dim Kraftstoffe As Single = CDec(txtKKraftstoffe.Text)

        SQL = "UPDATE Fahrzeugkosten SET ID= ?, Kennzeichen= ?, Datum= ?,kmStand= ?,Liter= ?,Steuern= ?,Versicherung= ?,Kraftstoffe= ?,Sonstiges= ? WHERE ID = ?"
        ' MerkID fills both the ID column and the WHERE placeholder, so the row keeps its key.
        Exec_Parameter_Query(SQL, CStr(MerkID), txtKennzeichenK.Text, txtKDatum.Text, CStr(KmStand), CStr(Liter), CStr(Steuern), CStr(Versicherung), CStr(Kraftstoffe), CStr(Sonstige), CStr(MerkID))
        NEUEKOSTEN = False
        Text_Check(Me.Controls, NEUEKOSTEN)
        ' Reloading by the shown plate makes the grid, totals and averages reflect the change.
        Get_Fahrzeug_Kosten(MyString(lblKennz.Text))
    End Sub

    Private Sub Kosten_löschen()
        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")

        ' A current row whose ID reads as 0 counts as no selection.
        MerkID = BSFahrzeugKosten.Current("ID")

        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        SQL = "DELETE FROM Fahrzeugkosten WHERE ID = " & MerkID
        ' The confirmation lists cells 1, 3, 4 and 5 of the grid's current row. Only Yes deletes.
        msg = GetTerm("datensatzloeschen") & vbLf & vbLf & DGVKosten.CurrentRow.Cells.Item(1).Value.ToString & vbLf & DGVKosten.CurrentRow.Cells.Item(3).Value.ToString & vbLf & DGVKosten.CurrentRow.Cells.Item(4).Value.ToString & vbLf & DGVKosten.CurrentRow.Cells.Item(5).Value.ToString
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            execNQuery(SQL)
        Else
            Exit Sub
        End If
        ' After the delete the cost list is reloaded, which also recomputes the averages.
        Get_Fahrzeug_Kosten(MyString(lblKennz.Text))
        BSFahrzeuge.MoveNext()
        Summe_berechnen()
    End Sub
#End Region
    '------------------------------------------------------------------------------------------------------------------------
#Region " Fahrzeuge löschen und speichern"
    ''' <summary>
    ''' A plate number is required. Without it the ErrorProvider marks the box and nothing is saved.
    ''' In edit mode the update path takes over.
    ''' </summary>
    Private Sub Fahrzeuge_speichern()

        'Check auf eingegebenes Kennzeichen
        If txtKennzeichen.Text = "" Then
            ErrorProvider1.SetError(txtKennzeichen, "Kennzeichen muß eingegeben werden")
            Exit Sub
        End If
        'Soll ein Eintrag geändert werden ?
        If NEU = False Then
            'Update des Datensatzes
            Updaten_Fahrzeuge()
            Exit Sub

        End If

        'Handelt es sich um einen neuen Datensatz 
        If txtHalter.Text = "" Then txtHalter.Text = "_"
        ' Empty inputs get placeholder values, because the INSERT always sends every column: "_"
        ' for text fields and "0" for numbers and dates.
        If txtHersteller.Text = "" Then txtHersteller.Text = "_"
        If txtTyp.Text = "" Then txtTyp.Text = "_"
        If txtHubraum.Text = "" Then txtHubraum.Text = "0"
        If txtKw.Text = "" Then txtKw.Text = "0"
        If txtKaufpreis.Text = "" Then txtKaufpreis.Text = "0"
        If txtKaufdatum.Text = "" Then txtKaufdatum.Text = "0"
        If txtErstzulassung.Text = "" Then txtErstzulassung.Text = "0"
        If txtTÜV.Text = "" Then txtTÜV.Text = "0"
        If txtBeginnKilometer.Text = "" Then txtBeginnKilometer.Text = "0"
        If txtkm_preis.Text = "" Then txtkm_preis.Text = "0"

        Make_My_New_Id()
        SQL = "INSERT INTO Fahrzeuge (ID,Halter,Hersteller,Typ,Hubraum,Kw,Kennzeichen,Kaufpreis,Kaufdatum,Erstzulassung,TÜV,BeginnKilometer,kmpreis) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        ' BeginnKilometer goes through Val, so text like "12000 km" is stored as 12000 and
        ' unreadable text as 0.
        Exec_Parameter_Query(SQL, CStr(MyNewID), txtHalter.Text, txtHersteller.Text, txtTyp.Text, txtHubraum.Text, txtKw.Text, txtKennzeichen.Text, txtKaufpreis.Text, txtKaufdatum.Text, txtErstzulassung.Text, txtTÜV.Text, CStr(Val(txtBeginnKilometer.Text)), txtkm_preis.Text)
        Get_Fahrzeuge()
        ' After the reload, MoveLast moves to the last vehicle row. The form leaves insert mode
        ' with the cost, delete and save buttons disabled.
        BSFahrzeuge.MoveLast()
        NEU = False
        Control_Kosten_Button(False)
        Control_Delete_Button(False)
        Control_Save_Button(False)
    End Sub
#End Region
    '------------------------------------------------------------------------------------------------------------------------

End Class
