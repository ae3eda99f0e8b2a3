' Shows and edits the hive-type part of the hive record: the appointments of three years, saved
' default values, hive colour, hive type and the breeding, test and drone colony flags. Each edit
' takes VolkID from the current row of BSStock, writes one column of that Stockkarten row with
' execNQuery, and may add a history entry if the HistorieÄnderungBeute setting is on. Pics_An
' draws the type pictures and the three flag buttons from the row held in BSA, which
' Anzeigen_StockType fills. The shared fields SQL, VolkID, BeutenFarbe, la and mTA are overwritten
' by each call. Option Strict Off is needed here because calls such as BSStock.Current("VolkID")
' index an Object late-bound.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class frmStockkarte
    Inherits System.Windows.Forms.Form

#Region "alleTerminei"
    Public Sub Stocktermine_Anzeigen()
        ' Each getStocktermine function calls Terms.mCnn.Open(), and opening a connection that is
        ' already open throws, so it is closed first.
        If (Terms.mCnn.State And ConnectionState.Open) = ConnectionState.Open Then Terms.mCnn.Close()

        lblJahr1.Visible = True
        lblJahr2.Visible = True
        ' Only a zero Jahr is replaced, by the year before GJahr; any other value is kept.
        If Jahr = 0 Then Jahr = GJahr - 1

        ' Each of the three loads binds its table to its own binding source: the current year to
        ' BSStocktermine, the year before to BSStocktermine1 and two years back to
        ' BSStocktermine2. DataSetStocktermine is overwritten each time and ends up holding the
        ' set from two years back.
        DataSetStocktermine = getStocktermine(lblVolkID.Text, GJahr)
        DataSetStocktermine = getStocktermine1(lblVolkID.Text, GJahr - 1)
        DataSetStocktermine = getStocktermine2(lblVolkID.Text, GJahr - 2)

        PanelStocktermine.Enabled = False
        ' This checks the button's visibility from before this call, together with the year-before
        ' count that was just loaded.
        If btnMehrTermine.Visible = True And BSStocktermine1.Count = 0 Then
            Call Group_Notiz_gross()
        End If

        ' Whether the more-appointments button is shown depends only on the previous year's rows.
        ' Both branches end with the panel and both year labels hidden.
        If BSStocktermine1.Count > 0 Then
            btnMehrTermine.Visible = True
            btnMehrTermine.Image = frmImage.KleinePfeile.Images(1)
            PanelStocktermine.Visible = False
            lblJahr1.Visible = False
            lblJahr2.Visible = False
        Else
            btnMehrTermine.Visible = False
            btnTermineweg.Visible = False
            PanelStocktermine.Visible = False
            lblJahr1.Visible = False
            lblJahr2.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' holt alle Termine einen bestimmten Jahres +, die zu diesem Volk gehören 
    ''' </summary>
    Public Function getStocktermine(ByVal VolkIDID As String, ByVal Jahr As String) As DataSet
        'Stocktermine
        'holt die vorhandenen Daten
        Dim ds1 As DataSet
        Dim tbl1 As DataTable
        ' An empty ID is replaced by "1", so the query always has a value to compare.
        If VolkIDID = "" Then VolkIDID = "1"
        ' The filter is built by joining the MyString results into the text, so any change to the
        ' column names or brackets must keep the parentheses balanced.
        STRBefehl = "select * from Stocktermine  WHERE (((Stocktermine.[VolkID])=" & MyString(VolkIDID) & "AND (Stocktermine.[Jahr])=" & MyString(Jahr) & ")); "
        ' The adapter gets the connection string rather than a connection object, so Fill opens
        ' and closes its own connection.
        la = New OleDbDataAdapter(STRBefehl, mCnnStr)

        Terms.mCnn.Open()
        ds1 = New DataSet()
        Try
            la.Fill(ds1, "Stocktermine")
        Finally
            Terms.mCnn.Close()
        End Try
        tbl1 = ds1.Tables("Stocktermine")
        ' When no row matches, Fill still creates the table with its columns, so the binding
        ' source is bound but has a Count of 0.
        BSStocktermine.DataSource = tbl1

        Return ds1
    End Function
    ''' <summary>
    ''' holt alle Termine einen bestimmten Jahres +, die zu diesem Volk gehören 
    ''' </summary>
    Public Function getStocktermine1(ByVal VolkIDID As String, ByVal Jahr As String) As DataSet
        'Stocktermine
        'holt die vorhandenen Daten
        Dim ds1 As DataSet
        Dim tbl1 As DataTable
        If VolkIDID = "" Then VolkIDID = "1"
        STRBefehl = "select * from Stocktermine  WHERE (((Stocktermine.[VolkID])=" & MyString(VolkIDID) & "AND (Stocktermine.[Jahr])=" & MyString(Jahr) & ")); "
        la = New OleDbDataAdapter(STRBefehl, mCnnStr)

        Terms.mCnn.Open()
        ds1 = New DataSet()
        Try
            la.Fill(ds1, "Stocktermine")
        Finally
            Terms.mCnn.Close()
        End Try
        tbl1 = ds1.Tables("Stocktermine")
        ' Same query as getStocktermine, but the result goes to BSStocktermine1;
        ' Stocktermine_Anzeigen uses this count to decide whether the more-appointments button is
        ' shown.
        BSStocktermine1.DataSource = tbl1

        Return ds1
    End Function
    ''' <summary>
    ''' holt alle Termine einen bestimmten Jahres +, die zu diesem Volk gehören 
    ''' </summary>
    Public Function getStocktermine2(ByVal VolkIDID As String, ByVal Jahr As String) As DataSet
        'Stocktermine
        'holt die vorhandenen Daten
        Dim ds1 As DataSet
        Dim tbl1 As DataTable
        If VolkIDID = "" Then VolkIDID = "1"
        STRBefehl = "select * from Stocktermine  WHERE (((Stocktermine.[VolkID])=" & MyString(VolkIDID) & "AND (Stocktermine.[Jahr])=" & MyString(Jahr) & ")); "
        la = New OleDbDataAdapter(STRBefehl, mCnnStr)

        Terms.mCnn.Open()
        ds1 = New DataSet()
        Try
            la.Fill(ds1, "Stocktermine")
        Finally
            Terms.mCnn.Close()
        End Try
        tbl1 = ds1.Tables("Stocktermine")
        ' Same query again, bound to BSStocktermine2 for the year that lies two years back.
        BSStocktermine2.DataSource = tbl1

        Return ds1
    End Function
#End Region
    Private Sub btnVorbelegung_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVorbelegung.Click
        Dim ex As Exception
        Try

            ' Any exception from the defaults dialog is caught and dropped, and the form stays
            ' open.
            frmStockkarteVorbelegung.ShowDialog()

        Catch ex
        End Try
    End Sub
    Private Sub btnVorbelegungSetzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVorbelegungSetzen.Click
        ' Reload replaces the in-memory settings with the stored ones, so changes that were saved
        ' in the defaults dialog are read here.
        My.Settings.Reload()

        txtRasse.Text = My.Settings.Vorbelegung_Rasse
        txtZeichenFarbe.Text = My.Settings.Vorbelegung_Zeichenfarbe
        txtZuechter.Text = My.Settings.Vorbelegung_Züchter
        txtBelegstelle.Text = My.Settings.Vorbelegung_Belegstelle
        txtBeutenfarbe.Text = My.Settings.Vorbelegung_Beutenfarbe
        ' The colour is stored as ARGB integer text; for example, opaque red is -65536 and
        ' Color.FromArgb(-65536) turns it back into red.
        BeutenFarbe = txtBeutenfarbe.Text
        PicBeutenfarbe.BackColor = Color.FromArgb(BeutenFarbe)

        txtBeutentyp.Text = My.Settings.Vorbelegung_Beutentyp
        txtWabenmass.Text = My.Settings.Vorbelegung_Wabenmass
        txtTyp.Text = My.Settings.Vorbelegung_Beute_Volkstyp


        ' Mono: ein per Code gesetzter Text einer NumericUpDown ändert Value nicht immer; Bindung und Speichern lesen Value
        txtBrutwaben.Value = Val(My.Settings.Vorbelegung_Brutwaben)
        ' Val returns 0 for empty or non-numeric text. A value outside the control's
        ' Minimum..Maximum range makes the NumericUpDown throw.
        txtHonigwaben.Value = Val(My.Settings.Vorbelegung_Honigwaben)
        txtPaarung.Text = My.Settings.Vorbelegung_Paarung
        txtPaarungstyp.Text = My.Settings.Vorbelegung_Paarungstyp


        ' The save runs only after every field and both NumericUpDown values hold the defaults,
        ' and the queen mark colour is drawn after that.
        Call Neues_Volk_Speichern()
        Call KöniginFarbeAnzeigen(txtZeichenFarbe.Text)

    End Sub
    Private Sub PicBeutenfarbe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBeutenfarbe.Click

        ' FullOpen opens the dialog with the custom-colour part already expanded.
        ColorDialog1.FullOpen = True
        ' On Cancel, nothing is shown or written, and e_color keeps the last chosen colour.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            e_color = ColorDialog1.Color
        Else
            Exit Sub
        End If
        ' ToArgb packs alpha, red, green and blue into one Integer, which is the form that is
        ' shown, drawn and stored.
        BeutenFarbe = e_color.ToArgb
        txtBeutenfarbe.Text = BeutenFarbe
        PicBeutenfarbe.BackColor = Color.FromArgb(BeutenFarbe)
        Call Set_Beutenfarbe(BeutenFarbe)

    End Sub
    Private Sub Set_Beutenfarbe(ByVal beutenfarben As Integer)
        ' The row is chosen by the VolkID of BSStock's current row, not by lblVolkID.
        VolkID = BSStock.Current("VolkID")
        SQL = "UPDATE Stockkarten SET Beutenfarbe= '" & BeutenFarbe & "' WHERE VolkID = " & VolkID
        execNQuery(SQL)
        ' The value is also written into the bound row, so the form shows the new colour without
        ' reloading the record.
        BSStock.Current("Beutenfarbe") = BeutenFarbe
    End Sub
    Private Sub Beutenfarbe_holen_aus_Datenbank()

        Dim ex As Exception
        Try
            ' If the column is DBNull or cannot be converted, BeutenFarbe is reset to 0 and the
            ' picture turns white.
            BeutenFarbe = BSStock.Current("Beutenfarbe")
            PicBeutenfarbe.BackColor = Color.FromArgb(BeutenFarbe)

        Catch ex
            BeutenFarbe = 0

            If BeutenFarbe = 0 Or BeutenFarbe = -1 Then
                PicBeutenfarbe.BackColor = Color.White
            End If
        End Try

    End Sub
    ''' <summary>
    ''' The numbers 1 to 4 set by the four picture handlers are the same ones Pics_An uses to pick
    ''' the picture to highlight; the text passed along is used only in the history entry.
    ''' </summary>
    Private Sub PicEWK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicEwK.DoubleClick
        BType = 1
        txtTyp.Text = BType
        Call Updaten_Beutendaten_Nur_Typänderung("EWK", BType)


    End Sub
    Private Sub PicBegattung_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicBegattung.DoubleClick
        BType = 2
        txtTyp.Text = BType
        Call Updaten_Beutendaten_Nur_Typänderung("Begattung", BType)

    End Sub
    Private Sub PicAbleger_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAbleger.DoubleClick
        BType = 3
        txtTyp.Text = "3"
        Call Updaten_Beutendaten_Nur_Typänderung("Ableger", BType)

    End Sub
    Private Sub PicWirtschaft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicWirtschaft.DoubleClick
        BType = 4
        txtTyp.Text = "4"
        Call Updaten_Beutendaten_Nur_Typänderung("Wirtschaftvolk", BType)
    End Sub
    Private Sub btnZuchtvolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZuchtvolk.Click

        msgTopp = GetMessage("msgbestaetigen")
        msg = GetMessage("msgzuchtvolk")
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Only the text box is set to 4 here; the database write on this path changes the
            ' Zuchtvolk flag and not the Typ column.
            txtTyp.Text = "4"
            Call Updaten_Beutendaten_Volkstyp_Änderung("Zuchtvolk", True)
            ' The button turns lime only when the UPDATE ran without an exception; otherwise the
            ' display refreshed by the update stays as it is.
            If Not mVolkstypGespeichert Then Exit Sub
            btnZuchtvolk.BackColor = Color.Lime

        Else
            ' Answering No clears the flag in the database, whatever its state was before.
            Call Updaten_Beutendaten_Volkstyp_Änderung("Zuchtvolk", False)
            btnZuchtvolk.BackColor = Color.White
        End If

    End Sub
    Private Sub btnDrohnenvolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrohnenvolk.Click

        msgTopp = GetMessage("msgbestaetigen")
        msg = GetMessage("msgdrohnenvolk")
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            Call Updaten_Beutendaten_Volkstyp_Änderung("Drohnenvolk", True)
            If Not mVolkstypGespeichert Then Exit Sub
            btnDrohnenvolk.BackColor = Color.Lime
        Else
            Call Updaten_Beutendaten_Volkstyp_Änderung("Drohnenvolk", False)
            btnDrohnenvolk.BackColor = Color.White
        End If

    End Sub
    Private Sub btnPrüfvolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrüfvolk.Click

        msgTopp = GetMessage("msgbestaetigen")
        msg = GetMessage("msgpruefen")
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Only after the flag is saved does the test-group dialog open, modally, so the test
            ' group is chosen for a colony that is already marked.
            Call Updaten_Beutendaten_Volkstyp_Änderung("Prüfvolk", True)
            If Not mVolkstypGespeichert Then Exit Sub
            btnPrüfvolk.BackColor = Color.Lime
            lblPruefgruppeBezeichnung.Visible = True
            frmZuchtPruefgruppen.ShowDialog()
        Else
            Call Updaten_Beutendaten_Volkstyp_Änderung("Prüfvolk", False)
            btnPrüfvolk.BackColor = Color.White
            lblPruefgruppeBezeichnung.Visible = False
        End If


    End Sub
    Private Sub txtStandAnzeige_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStandAnzeige.SelectedIndexChanged
        ' Choosing a stand only shows the apply button; nothing is stored until that button is
        ' used.
        btnÜbernehmen.Visible = True
    End Sub
    ''' <summary>
    ''' This is set by Updaten_Beutendaten_Volkstyp_Änderung and read by the three flag buttons
    ''' right after the call, to decide whether to colour the button.
    ''' </summary>
    Private mVolkstypGespeichert As Boolean
    Private Sub Updaten_Beutendaten_Volkstyp_Änderung(ByVal Volkstyp As String, ByVal modi As Boolean)
        Dim Änderung As Integer = 0
        mVolkstypGespeichert = False
        Dim ex As Exception
        ' True is written as -1 and False as 0; for example, Prüfvolk with True and VolkID 17
        ' gives "UPDATE Stockkarten SET Prüfvolk= -1 WHERE VolkID = 17".
        If modi = True Then
            Änderung = -1
        End If
        Try
            VolkID = BSStock.Current("VolkID")
            Select Case Volkstyp

                Case "Zuchtvolk"
                    SQL = "UPDATE Stockkarten SET Zuchtvolk= " & Änderung & " WHERE VolkID = " & VolkID
                Case "Prüfvolk"
                    SQL = "UPDATE Stockkarten SET Prüfvolk= " & Änderung & " WHERE VolkID = " & VolkID
                Case "Drohnenvolk"
                    SQL = "UPDATE Stockkarten SET Drohnenvolk= " & Änderung & " WHERE VolkID = " & VolkID
            End Select
            execNQuery(SQL)
            ' This is set right after the UPDATE, so it stays True even if the history entry that
            ' follows throws.
            mVolkstypGespeichert = True

            ' A history entry is written only when the setting allows it. Errors here are
            ' reported, and the display below is refreshed either way.
            If BSEinstellungen.Current("HistorieÄnderungBeute") = True Then
                Historien_Eintrag(VolkID, Date.Today, Date.Today.Year, 1, GetTerm("change") & Volkstyp)
                NEU = False
            End If
        Catch ex
            Call Zentrale_Fehlerbehandlung("Updaten_Beutendaten_Volkstyp_Änderung", ErrorToString(), "")
        End Try

        ' Daten_Anzeigen_Stock runs after both success and a caught error, so the form shows what
        ' the database now holds.
        Call Daten_Anzeigen_Stock()

    End Sub
    Private Sub Updaten_Beutendaten_Nur_Typänderung(ByVal Beutentyp As String, ByVal typi As Short)
        ' The pictures are highlighted before the write, and DoEvents lets the form repaint before
        ' the database work starts.
        Call Pics_An(typi)
        My.Application.DoEvents()
        Dim ex As Exception
        Try
            VolkID = BSStock.Current("VolkID")

            ' Typ is written as quoted text, for example Typ= '3'.
            SQL = "UPDATE Stockkarten SET Typ= '" & typi & "' WHERE VolkID = " & VolkID
            execNQuery(SQL)

            If BSEinstellungen.Current("HistorieÄnderungBeute") = True Then
                Historien_Eintrag(VolkID, Date.Today, Date.Today.Year, 1, GetMessage("msgbeutentypgeaendert") & Beutentyp)
                NEU = False
            End If

        Catch ex
            Call Zentrale_Fehlerbehandlung("Updaten_Beutendaten_Nur_Typänderung", ErrorToString(), "")
            ' On a failed write, the stored row is read back into BSA, and the pictures and text
            ' box are reset to the type that is actually saved.
            Call Anzeigen_StockType(typi)
            txtTyp.Text = BSA.Current("typ")
        End Try


    End Sub

    Private Sub btnweiss_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnweiss.MouseHover
        ' Each colour button's tooltip names two years five apart, as the five colour buttons
        ' repeat in a five-year cycle.
        Me.ToolTip1.SetToolTip(Me.btnweiss, "2011,2016")
    End Sub

    Private Sub btngelb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btngelb.MouseHover
        Me.ToolTip1.SetToolTip(Me.btngelb, "2012,2017")
    End Sub

    Private Sub btnrot_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnrot.MouseHover
        Me.ToolTip1.SetToolTip(Me.btnrot, "2013,2018")
    End Sub

    Private Sub btngrün_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btngrün.MouseHover
        Me.ToolTip1.SetToolTip(Me.btngrün, "2014,2019")
    End Sub

    Private Sub btnblau_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnblau.MouseHover
        Me.ToolTip1.SetToolTip(Me.btnblau, "2015,2020")
    End Sub
    Private Sub btnVoelkeruebersicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoelkeruebersicht.Click
        Me.Cursor = Cursors.WaitCursor
        Dim frm As Form = New Form
        frm = frmVoelkerliste
        frm.ShowDialog()
        ' gewähltes Volk anzeigen; Vereinigen und Reaktivieren ändern die Liste
        Stock_laden(VolkID)
        ' The cursor is set back only after the colony list closes and the reload and refresh are
        ' done.
        Daten_Anzeigen_Stock()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Anzeigen_StockType(ByVal typi As Byte)
        ' Only the type and the three flag columns are read, and just for the global VolkID.
        SQL = "select Typ,Zuchtvolk,Prüfvolk,Drohnenvolk from Stockkarten WHERE VolkID=" & VolkID
        la = New OleDbDataAdapter(SQL, mCnn)

        ' The connection is opened before Fill, and Fill then leaves it open, so the Finally block
        ' closes it, even when Fill throws.
        mCnn.Open()
        Dim DataSetstock As DataSet = New DataSet()
        Try
            la.Fill(DataSetstock, "Stockkarten")
        Finally
            mCnn.Close()
        End Try
        Dim tblStock As DataTable = DataSetstock.Tables("Stockkarten")
        BSA.DataSource = tblStock

        ' The typi argument is replaced by the stored Typ; the "typ" lookup finds the Typ column
        ' because DataTable column names are matched without regard to case.
        typi = BSA.Current("typ")
        Pics_An(typi)

    End Sub
    Private Sub Pics_An(ByVal typi As Byte)
        ' Pics_aus first resets all four pictures. A typi outside 1 to 4 leaves them all
        ' unhighlighted and the group caption unchanged.
        Call Pics_aus()
        Try  'Erstmal alles zurücksetzen.
            Select Case typi
                Case 1
                    PicEwK.BorderStyle = BorderStyle.Fixed3D
                    PicEwK.BackColor = Color.GreenYellow
                    ' PadRight pads the caption to 30 characters; "Ableger" (7 characters) gets 23
                    ' spaces. Longer captions are left as they are.
                    GroupBeutentyp.Text = GetTerm("ewk").PadRight(30)
                Case 2
                    PicBegattung.BorderStyle = BorderStyle.Fixed3D
                    PicBegattung.BackColor = Color.GreenYellow
                    GroupBeutentyp.Text = GetTerm("Mehrwabenkästchen").PadRight(30)
                Case 3
                    PicAbleger.BorderStyle = BorderStyle.Fixed3D
                    PicAbleger.BackColor = Color.GreenYellow
                    GroupBeutentyp.Text = GetTerm("Ableger").PadRight(30)
                Case 4
                    PicWirtschaft.BorderStyle = BorderStyle.Fixed3D
                    PicWirtschaft.BackColor = Color.GreenYellow
                    GroupBeutentyp.Text = GetTerm("Wirtschaftsvolk").PadRight(30)
            End Select
        Catch ex As Exception
            Call Zentrale_Fehlerbehandlung("Anzeigen_StockType", ErrorToString(), "")

        End Try
        ' The buttons and labels are reset before the flags are read, so a flag that is now 0 does
        ' not keep the lime colour from earlier.
        btnZuchtvolk.BackColor = Color.White
        btnDrohnenvolk.BackColor = Color.White
        btnPrüfvolk.BackColor = Color.White
        lblPruefgruppeBezeichnung.Visible = False
        lblVerhaltenInProzent.Visible = False
        lblProzent.Visible = False

        Dim zucht As Integer
        Dim laenge As Integer
        Try
            ' These flags come from whatever row BSA holds. When called from
            ' Updaten_Beutendaten_Nur_Typänderung, that is the row read last time, not a fresh
            ' one.
            zucht = BSA.Current("Zuchtvolk")
            If zucht <> 0 Then btnZuchtvolk.BackColor = Color.Lime
            zucht = BSA.Current("PrüfVolk")
            If zucht <> 0 Then
                btnPrüfvolk.BackColor = Color.Lime
                lblPruefgruppeBezeichnung.Visible = True
                lblVerhaltenInProzent.Visible = True
                laenge = TextRenderer.MeasureText(lblVerhaltenInProzent.Text, lblVerhaltenInProzent.Font).Width
                lblProzent.Visible = True
                ' laenge is the text width in pixels, so the label starts 40 pixels after the end
                ' of the other label's text.
                lblProzent.Left = lblVerhaltenInProzent.Left + laenge + 40
            End If
            zucht = BSA.Current("Drohnenvolk")
            ' An error on any flag (for example DBNull, or no current row) is dropped, and the
            ' flags after it stay white.
            If zucht <> 0 Then btnDrohnenvolk.BackColor = Color.Lime
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Pics_aus()
        PicEwK.BorderStyle = BorderStyle.None
        PicBegattung.BorderStyle = BorderStyle.None
        PicAbleger.BorderStyle = BorderStyle.None
        PicWirtschaft.BorderStyle = BorderStyle.None
        PicEwK.BackColor = Color.Gainsboro
        PicBegattung.BackColor = Color.Gainsboro
        PicAbleger.BackColor = Color.Gainsboro
        PicWirtschaft.BackColor = Color.Gainsboro
    End Sub
    Private Sub Honigwerte_holen(ByVal sorteId As Integer)
        Try
            ' The integer sorte ID is passed as the search value against the ID column of Artikel,
            ' and any error is dropped.
            Call GetHonigermittlung("Artikel", "ID", sorteId, True)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GetHonigermittlung(ByVal Tabelle As String, _
   ByVal IDCode As String, ByVal Clickcode As String, _
   ByVal Alle As Boolean)

        ' mTA is shared with GetBeurteilung, and each call replaces the adapter the other one
        ' left.
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
           ConflictOption.CompareAllSearchableValues, _
           False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' BSHE is rebound only when FillTable returns True; otherwise it keeps its earlier data
        ' source.
        If mTA.FillTable Then BSHE.DataSource = mTA.BindingSource
    End Sub
    Private Sub GetBeurteilung(ByVal Tabelle As String, _
       ByVal IDCode As String, ByVal Clickcode As String, _
       ByVal Alle As Boolean)


        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
           ConflictOption.CompareAllSearchableValues, _
           False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' Same pattern as GetHonigermittlung, but the result is bound to BSBeurteilung.
        If mTA.FillTable Then BSBeurteilung.DataSource = mTA.BindingSource
    End Sub


    Private Sub btnDurchsicht_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDurchsicht.Click
        ' The current ID is saved in VolkIDMerk before the assessment dialog opens, so that modal
        ' form has a colony to work with.
        VolkIDMerk = lblVolkID.Text
        frmStockBeurteilung.ShowDialog()
    End Sub
    Private Sub Drucken_Beurteilungsbogen()


        Dim ex As Exception
        Try
            With PrintPreviewDialog1
                .Document = PrintDocument3

                ' The page is set to portrait on the document's default settings before the
                ' preview opens, so the preview and the print use the same layout.
                .Document.DefaultPageSettings.Landscape = False
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Printing runs only when the preview dialog closes with OK.
                    PrintDocument3.Print()
                End If
            End With

        Catch ex
            ' A printing error is reported twice: to the central error handler and in a message
            ' box with the exception text.
            Call Zentrale_Fehlerbehandlung("Drucken_Beurteilungsbogen", ErrorToString(), "")
            MessageBox.Show(ex.Message)
        End Try


    End Sub

End Class
