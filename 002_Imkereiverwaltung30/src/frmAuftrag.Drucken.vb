Imports Microsoft.Office.Interop
Partial Public Class frmAuftrag
    Inherits System.Windows.Forms.Form

#Region " Lokale Variablendeklarationen "
    ''' <summary>
    ''' A separate connection built from mCnnStr. Each command in this file opens it just before
    ''' ExecuteNonQuery and closes it right after, so it is open only for one statement at a time.
    ''' </summary>
    Private conn As New OleDb.OleDbConnection(mCnnStr)
    Private NEU As Boolean = False
    Private NEUEPOS As Boolean = False
    ''' <summary>
    ''' Like the other Print flags, this one mirrors one option checkbox. The box's Click handler
    ''' sets it and stores it under HKCU, Druck_Optionen_abfragen reloads it, and
    ''' PrintDocument_PrintPage reads it to decide whether the matching line is drawn.
    ''' </summary>
    Private PrintKunu As Boolean = False
    Private PrintLinu As Boolean = False
    Private PrintBestnu As Boolean = False
    Private PrintLiefdat As Boolean = False
    Private PrintZusatz As Boolean = False
    Private PrintName2 As Boolean = False
    Private PrintTextTop As Boolean = False
    Private PrintTextBottom As Boolean = False
    Private PrintTextLieferung As Boolean = False
    Private PrintTextRabatt As Boolean = False
    Private PrintTextSkonto As Boolean = False
    Private PrintTextWerbung As Boolean = False
    Private PrintTextMWST As Boolean = False
    Private PrintTextKleinunternehmer As Boolean = False
    ''' <summary>
    ''' Header and footer default to on, everything else to off, but Druck_Optionen_abfragen
    ''' replaces all of these from the registry.
    ''' </summary>
    Private PrintFussZeile As Boolean = True
    Private PrintKopfZeile As Boolean = True

    Private meinPfad As String = ""

    Private myMenu As New ContextMenuStrip
    Private myMenuW As New ContextMenuStrip

    ' -------  Drucken output  -----------------------------
    Private Auftragssumme As Single = 0 'Gesamtsumme
    Private AuftragssummeMwst As Single = 0 'Gesamtsumme MwSt
    Private PosisummeMwst As Single = 0 'Gesamtsumme MwSt
    ''' <summary>
    ''' Set to True by the small-business option, together with the zero-rate radio button.
    ''' Unchecking that option leaves it True.
    ''' </summary>
    Private MWSt0 As Boolean = False
    ''' <summary>
    ''' PrintDocument_PrintPage compares this with "Lieferschein". On an exact match it leaves out
    ''' the price columns and the net, VAT and total lines; any other value, including the empty
    ''' default, prints prices.
    ''' </summary>
    Private AuftragsStatus As String = ""
    Private Ausdruck As String = ""
    Private ausgabe As String = ""
    Private DiffMWST As Boolean = False
    Private von As Integer = 1
    Private APos As Short = 1

    Private F As Single = 0.254 'Faktor für Passbilder

    ''' <summary>
    ''' Drucken_Auftrag copies the form caption here before the preview opens, and
    ''' PrintDocument_EndPrint writes it back. The default is used only if a print job ends before
    ''' Drucken_Auftrag has run.
    ''' </summary>
    Private mTitle As String = "Printing"
    ''' <summary>
    ''' Both PrintPage handlers share this format and set its Alignment to Far before drawing, so
    ''' every DrawString given this format ends at its x coordinate instead of starting there.
    ''' </summary>
    Private sf As New StringFormat
#End Region

    Private Sub PrintDocument_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument.EndPrint
        ' Restores the window caption to mTitle once a print job ends.
        Text = mTitle
    End Sub

    ' ---WindowsFormDesigner -Optionen auf Checked/Unchecked Abfragen und Ergebnisse anzeigen
    ' Optionen EVENTS----------------------------------------------------------------------------------
    Private Sub chkKundennummer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkKundennummer.Click
        ' Click fires after the box has toggled, so Checked already holds the new state. Every
        ' handler below mirrors the box into its field, then persists it at once under HKCU, so
        ' the choice survives even without a regular close.
        If chkKundennummer.Checked = True Then
            PrintKunu = True
        Else
            PrintKunu = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintKundennummer", PrintKunu)
    End Sub
    Private Sub chkLieferantennummer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLieferantennummer.Click

        If chkLieferantennummer.Checked = True Then
            PrintLinu = True
        Else
            PrintLinu = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintLieferantenNummer", PrintLinu)
    End Sub
    Private Sub chkZusatz_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkZusatz.Click
        If chkZusatz.Checked = True Then
            PrintZusatz = True
        Else
            PrintZusatz = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintZusatz", PrintZusatz)
    End Sub

    Private Sub chkName2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkName2.Click
        If chkName2.Checked = True Then
            PrintName2 = True
        Else
            PrintName2 = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintName2", PrintName2)
    End Sub
    Private Sub chkBestellNr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBestellNr.Click
        If chkBestellNr.Checked = True Then
            PrintBestnu = True
        Else
            PrintBestnu = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintBestellNr", PrintBestnu)
    End Sub
    Private Sub chkDatumLieferung_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDatumLieferung.Click
        If chkDatumLieferung.Checked = True Then
            PrintLiefdat = True
        Else
            PrintLiefdat = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintLieferDatum", PrintLiefdat)
    End Sub

    Private Sub chkTexttop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTexttop.Click
        If chkTexttop.Checked = True Then
            PrintTextTop = True
        Else
            PrintTextTop = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextTop", PrintTextTop)
    End Sub
    Private Sub chkTextBottom_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTextBottom.Click
        If chkTextBottom.Checked = True Then
            PrintTextBottom = True
        Else
            PrintTextBottom = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextBottom", PrintTextBottom)
    End Sub
    Private Sub chkTextLieferung_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTextLieferung.Click
        If chkTextLieferung.Checked = True Then
            PrintTextLieferung = True
        Else
            PrintTextLieferung = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextLieferung", PrintTextLieferung)
    End Sub
    Private Sub chkTextRabatt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTextRabatt.Click
        If chkTextRabatt.Checked = True Then
            PrintTextRabatt = True
        Else
            PrintTextRabatt = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextRabatt", PrintTextRabatt)
    End Sub
    Private Sub chkTextSkonto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTextSkonto.Click
        If chkTextSkonto.Checked = True Then
            PrintTextSkonto = True
        Else
            PrintTextSkonto = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextSkonto", PrintTextSkonto)
    End Sub
    Private Sub chkTextMWSt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTextMWSt.Click
        If chkTextMWSt.Checked = True Then
            ' Turning on the VAT note also checks the small-business option. Assigning Checked
            ' does not raise that box's Click, so its handler is called for the field, registry
            ' value and VAT recalculation. Unchecking the note leaves the small-business box unchanged.
            If Not chkKleinunternehmer.Checked Then chkKleinunternehmer.Checked = True : chkKleinunternehmer_Click(chkKleinunternehmer, eventArgs)
            PrintTextMWST = True
        Else
            PrintTextMWST = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextMWST", PrintTextMWST)
    End Sub
    Private Sub chkTextWerbung_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTextWerbung.Click
        If chkTextWerbung.Checked = True Then
            PrintTextWerbung = True
        Else
            PrintTextWerbung = False
        End If
        ' Mono: registry value names are case-sensitive, so the name is written as the loader reads it.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextWerbung", PrintTextWerbung)
    End Sub

    Private Sub chkKleinunternehmer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkKleinunternehmer.Click
        ' Small-business mode forces zero VAT: the zero-rate radio button, the MWSt0 flag and the
        ' VAT note with its print flag and registry value are all switched on. Unchecking clears
        ' only this option; the rate, flag and note stay as they were.
        If chkKleinunternehmer.Checked = True Then
            PrintTextKleinunternehmer = True
            radioMWS0.Checked = True
            MWSt0 = True
            ' Setting CheckState in code skips the VAT note's Click handler, so PrintTextMWST and
            ' its registry value are set here.
            chkTextMWSt.CheckState = CheckState.Checked
            PrintTextMWST = True
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextMWST", PrintTextMWST)
        Else
            PrintTextKleinunternehmer = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextKleinunternehmer", PrintTextKleinunternehmer)
        ' Runs on both check and uncheck, after the registry write, so position VAT is recomputed
        ' with MWSt0 as it now stands.
        Positions_Mwst_berechnen()
    End Sub
    Private Sub chkKopfzeile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkKopfzeile.Click
        If chkKopfzeile.Checked = True Then
            PrintKopfZeile = True
        Else
            PrintKopfZeile = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintKopfZeile", PrintKopfZeile)
    End Sub
    Private Sub chkFussZeile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFussZeile.Click
        If chkFussZeile.Checked = True Then
            PrintFussZeile = True
        Else
            PrintFussZeile = False
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintFussZeile", PrintFussZeile)
    End Sub
    '=========================================================================================================
    ' Hier die aktuellen Optionen aus der Registry abfragen und in die Checkboxen als checked markieren
    Private Sub Druck_Optionen_abfragen()
        ' Each option is read back as text and converted to Boolean; the Click handlers store the
        ' "True"/"False" strings. A missing value name yields the default "True", so on first use
        ' every option starts checked, overriding the field initializers, also while the key is
        ' still missing.
        PrintKunu = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintKundennummer", "True"), "True")
        ' Setting Checked in code does not raise Click, so loading never writes the values back to
        ' the registry and never triggers the VAT coupling or recalculation.
        If PrintKunu = True Then chkKundennummer.Checked = True Else chkKundennummer.Checked = False
        PrintLinu = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintLieferantenNummer", "True"), "True")
        If PrintLinu = True Then chkLieferantennummer.Checked = True Else chkLieferantennummer.Checked = False
        PrintZusatz = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintZusatz", "True"), "True")
        If PrintZusatz = True Then chkZusatz.Checked = True Else chkZusatz.Checked = False
        PrintName2 = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintName2", "True"), "True")
        If PrintName2 = True Then chkName2.Checked = True Else chkName2.Checked = False
        PrintBestnu = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintBestellNr", "True"), "True")
        If PrintBestnu = True Then chkBestellNr.Checked = True Else chkBestellNr.Checked = False
        PrintLiefdat = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintLieferDatum", "True"), "True")
        If PrintLiefdat = True Then chkDatumLieferung.Checked = True Else chkDatumLieferung.Checked = False

        PrintTextTop = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextTop", "True"), "True")
        If PrintTextTop = True Then chkTexttop.Checked = True Else chkTexttop.Checked = False
        PrintTextBottom = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextBottom", "True"), "True")
        If PrintTextBottom = True Then chkTextBottom.Checked = True Else chkTextBottom.Checked = False
        PrintTextLieferung = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextLieferung", "True"), "True")
        If PrintTextLieferung = True Then chkTextLieferung.Checked = True Else chkTextLieferung.Checked = False
        PrintTextRabatt = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextRabatt", "True"), "True")
        If PrintTextRabatt = True Then chkTextRabatt.Checked = True Else chkTextRabatt.Checked = False
        PrintTextSkonto = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextSkonto", "True"), "True")
        If PrintTextSkonto = True Then chkTextSkonto.Checked = True Else chkTextSkonto.Checked = False
        PrintTextWerbung = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextWerbung", "True"), "True")
        If PrintTextWerbung = True Then chkTextWerbung.Checked = True Else chkTextWerbung.Checked = False
        PrintTextMWST = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextMWST", "True"), "True")
        ' The VAT note and small-business option are restored independently, so a saved state with
        ' the note on and small-business off comes back as is.
        If PrintTextMWST = True Then chkTextMWSt.Checked = True Else chkTextMWSt.Checked = False
        PrintTextKleinunternehmer = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextKleinunternehmer", "True"), "True")
        If PrintTextKleinunternehmer = True Then chkKleinunternehmer.Checked = True Else chkKleinunternehmer.Checked = False
        PrintKopfZeile = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintKopfZeile", "True"), "True")
        If PrintKopfZeile = True Then chkKopfzeile.Checked = True Else chkKopfzeile.Checked = False
        PrintFussZeile = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintFussZeile", "True"), "True")
        If PrintFussZeile = True Then chkFussZeile.Checked = True Else chkFussZeile.Checked = False
    End Sub

#Region "HelpSystem"
    ''' <summary>
    ''' Opens the same help topic that F1 opens in frmAuftrag_KeyDown.
    ''' </summary>
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("auftrag.htm")
    End Sub

    Private Sub frmAuftrag_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division shifts the modifier bits down: Shift = 1, Control = 2, Alt = 4.
        ' Ctrl+Shift+F1 is &H30070, and &H30070 \ &H10000 = 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' F1 opens the same topic as Hilfe_aufrufen, whatever modifiers are held.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("auftrag.htm")
        End If
    End Sub

    'Hilfe System------------------------------------------------------------------------------------------------
#End Region

    ''' <summary>
    ''' Field initializers such as conn and sf have already run before this body, so they exist when
    ''' InitializeComponent wires up the controls and their event handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Beim Beenden die Tabelleneinstellungen speichern
    Private Sub frmAuftrag_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Each grid keeps its layout in its own XML file in the settings base directory. Both are
        ' written first, while the grids still exist, before the connection is closed and the form
        ' disposed.
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory() + "tableAuftrag.xml")
        myDGVSettingsPos.WriteDGVSettings(myDGVSettingsPos.GetBaseDirectory() + "tableAuftragsPos.xml")
        Set_Auswahlwerte()
        CloseMyConnect()
        Dispose()
    End Sub
#Region "Auftrag wählen, Status, Logo"
    ' Während die Auftragsliste neu geladen wird, nicht den Auftrag wechseln
    Private Laedt As Boolean

    ''' <summary>
    ''' Loads Tabelle through a table adapter into mTA and binds BindingSourceMyAdress to it. The
    ''' current row of that source then supplies the three VAT rates used elsewhere.
    ''' </summary>
    Private Sub FillMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' FillTable reports success as a Boolean. When it fails, the binding source keeps the data
        ' source it had before, and the rate checks below run against that.
        If mTA.FillTable() Then
            BindingSourceMyAdress.DataSource = mTA.BindingSource
        End If
        ' Die MwSt-Sätze aus den eigenen Daten, sofern dort eingetragen
        If BindingSourceMyAdress.Count = 0 Then Exit Sub
        ' Val turns the stored text into a number, and a rate is taken only when it is above zero.
        ' For example, "19" replaces MwstSatzA with 19, while "" gives 0 and leaves MwstSatzA as
        ' it was; the same holds for MwstSatzR and MwstSatzR3.
        If Val(BindingSourceMyAdress.Current("MWSt").ToString) > 0 Then MwstSatzA = BindingSourceMyAdress.Current("MWSt")
        If Val(BindingSourceMyAdress.Current("MWStReduziert").ToString) > 0 Then MwstSatzR = BindingSourceMyAdress.Current("MWStReduziert")
        If Val(BindingSourceMyAdress.Current("MWST3").ToString) > 0 Then MwstSatzR3 = BindingSourceMyAdress.Current("MWST3")
    End Sub

    ' Der gewählte Auftrag: seine Nummer merken und seine Positionen zeigen
    Private Sub Auftrag_gewechselt(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSAuftrag.PositionChanged, DGVAuftrag.CellClick
        ' Mono: PositionChanged kommt schon in InitializeComponent, ohne Datensatz
        If Laedt OrElse myDGVSettingsPos Is Nothing OrElse Not (BSAuftrag.Position >= 0 And BSAuftrag.Position < BSAuftrag.Count) Then Exit Sub
        ' MyAuftrag keeps the order number as text. The position filter, the stock and cash
        ' booking texts and the Word file name all read it from here.
        MyAuftrag = BSAuftrag.Current("Auftragsnummer").ToString
        ' Reloads the position grid filtered on this order number. Auftragssummen, the printout
        ' and the Word export therefore work only on the positions of the selected order.
        FillDGVAuftragsPosititionen("AuftragsPosition", "Auftragsnummer", MyString(MyAuftrag), True)
        Erledigt_Status_pruefen()
    End Sub

    Private Sub BSAuftragsPosititionen_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSAuftragsPosititionen.PositionChanged
        ' The same range guard as for orders: while loading or with an empty list, Position can be
        ' -1, and Current would then have no row to read.
        If Not (BSAuftragsPosititionen.Position >= 0 And BSAuftragsPosititionen.Position < BSAuftragsPosititionen.Count) Then Exit Sub
        ' ClickAID keeps the ID of the highlighted position for later actions on that position.
        ClickAID = BSAuftragsPosititionen.Current("ID")
    End Sub

    Private Sub btnAdresseSuchen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdresseSuchen.Click
        ' Cleared before the address dialog opens. ShowDialog is modal and blocks until the dialog
        ' closes.
        KommeVonVariable = 0
        frmAdresseHolen.ShowDialog()
    End Sub

    Private Sub Check_Lagerbuchung()
        ' The stored text is turned into a Boolean with CBool. With nothing stored, the default
        ' "False" leaves stock booking off, unlike the print options, which default to on.
        chkLagerbuchung.Checked = CBool(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Auftrag\Lagerbuchung", "False"))
    End Sub

    Private Sub chkKontoBuchung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKontoBuchung.Click
        ' The checkbox state is written under HKCU first, and Check_Kontobuchung runs afterwards.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Lagerbuchung\Kasse", chkKontoBuchung.Checked)
        Check_Kontobuchung()
    End Sub

    ' Ohne Konto keine Kassenbuchung
    Private Sub txtKonto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKonto.TextChanged
        ' Disabling the box does not uncheck it. For that reason Updaten_Auftragsstatus also tests
        ' that txtKonto is not empty before it books to the cash book.
        chkKontoBuchung.Enabled = txtKonto.Text <> ""
    End Sub

    ' Netto, MwSt und Brutto aus den Positionen des Auftrags
    Private Function Auftragssummen() As Single()
        ' Sums the loaded positions of the current order in Single precision, taking Gesamtpreis
        ' as each position's net amount and MWSt as its VAT amount. Two positions of 10.00 with
        ' 0.70 and 5.00 with 0.35 return {15.00, 1.05, 16.05}; with no positions all three values
        ' are 0.
        Dim Netto, Steuer As Single
        For Each r As DataRowView In BSAuftragsPosititionen.List
            Netto += CSng(r("Gesamtpreis"))
            Steuer += CSng(r("MWSt"))
        Next
        ' Index 0 is net, 1 is VAT and 2 is gross. Callers pick the element they need by index.
        Return {Netto, Steuer, Netto + Steuer}
    End Function

    ' Erledigt setzt den Status; mit den Buchungsoptionen gehen die Positionen aus dem Lager und die Endsumme in die Kasse
    Private Sub Updaten_Auftragsstatus(ByVal Status As String)
        ' Without an order there is no row for Current and so no ID to update.
        If BSAuftrag.Count = 0 Then Exit Sub
        Dim AuftragsID As Integer = BSAuftrag.Current("ID")
        ' An order that is not ticked as done is always stored with status "U", whatever the
        ' caller passed. A ticked order keeps the status that was passed in.
        If Not chkerledigt.Checked Then Status = "U"
        Dim cmd As New OleDb.OleDbCommand("UPDATE Auftrag SET Status=?, erledigt=? WHERE ID=?", conn)
        ' OleDb parameters are positional, so the three values are added in the order of the
        ' question marks: status, done flag, ID.
        cmd.Parameters.AddWithValue("?", Status)
        cmd.Parameters.AddWithValue("?", chkerledigt.Checked)
        cmd.Parameters.AddWithValue("?", AuftragsID)
        conn.Open() : cmd.ExecuteNonQuery() : conn.Close()
        ' Bookings are made only when the order is ticked as done. Unticking rewrites just the
        ' status and flag and leaves earlier stock and cash entries untouched.
        If Not chkerledigt.Checked Then Exit Sub

        For Each r As DataRowView In BSAuftragsPosititionen.List
            If chkLagerbuchung.Checked Then
                ' Artikelnummer der Position ist "Artikelgruppe|Artikelnummer"
                Dim Teile() As String = Split(r("Artikelnummer").ToString & "|", "|")
                ' Make_My_New_Id is called before each insert so that every stock row gets its own
                ' MyNewID.
                Make_My_New_Id()
                cmd = New OleDb.OleDbCommand("INSERT INTO Lager (ID,Artikelgruppe,Artikelnummer,Bezeichnung,Buchtext,Zugang,Abgang,Datum) VALUES (?,?,?,?,?,0,?,?)", conn)
                ' Appending "|" before splitting guarantees at least two parts, so Teile(1) never
                ' runs out of range. "Honig|H01" becomes {"Honig", "H01", ""}, while a plain "H01"
                ' becomes {"H01", ""}, putting the whole value into Artikelgruppe and leaving
                ' Artikelnummer empty. The values follow the question marks in order, with the
                ' quantity going to Abgang and today's date stored as text in the current culture.
                For Each Wert In New Object() {MyNewID, Teile(0), Teile(1), r("Bezeichnung"), Terms.GetTerm("auftrag") & " " & MyAuftrag, r("Menge"), CStr(Date.Today)}
                    cmd.Parameters.AddWithValue("?", Wert)
                Next
                conn.Open() : cmd.ExecuteNonQuery() : conn.Close()
            End If
        Next
        ' Cash booking needs both the option and an account number. It writes a single row for the
        ' whole order, not one per position.
        If chkKontoBuchung.Checked And txtKonto.Text <> "" Then
            Make_My_New_Id()
            cmd = New OleDb.OleDbCommand("INSERT INTO Kasse (ID,Jahr,Datum,Konto,Bezeichnung,Buchtext,Beleg,Einnahmebetrag,Ausgabebetrag,Mwst) VALUES (?,?,?,?,?,?,?,?,0,?)", conn)
            ' Mid cuts the booking text to its first 50 characters. The gross total goes to
            ' Einnahmebetrag, the VAT total to Mwst, and the order number serves as receipt;
            ' Ausgabebetrag is fixed at 0 in the SQL.
            For Each Wert In New Object() {MyNewID, Date.Today.Year, CStr(Date.Today), txtKonto.Text, ComboBoxKonto.Text, _
                    Mid(Terms.GetTerm("auftrag") & " " & MyAuftrag & " " & BSAuftrag.Current("Name"), 1, 50), MyAuftrag, Auftragssummen()(2), Auftragssummen()(1)}
                cmd.Parameters.AddWithValue("?", Wert)
            Next
            conn.Open() : cmd.ExecuteNonQuery() : conn.Close()
        End If
    End Sub

    Private Sub Bild_Einfügen()
        Dim OFD As New OpenFileDialog
        OFD.Filter = "Bilder (*.jpg,*.jpeg,*.gif,*.bmp,*.png)|*.jpg;*.jpeg;*.gif;*.bmp;*.png"
        OFD.RestoreDirectory = True
        ' Cancelling the dialog changes nothing: the path, the picture and the stored logo path
        ' stay as they were.
        If OFD.ShowDialog <> DialogResult.OK Then Exit Sub
        txtBildpfad.Text = OFD.FileName
        PictureBox1.Image = Image.FromFile(OFD.FileName)
        ' The chosen file is remembered under HKCU. It is the image that PrintDocument_PrintPage
        ' draws at the top right of each page.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Auftrag\LogoPath", OFD.FileName)
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseDown
        ' Pressing any mouse button on the picture opens the file dialog.
        Bild_Einfügen()
    End Sub
#End Region

#Region "Drucken Auftrag und Liste"
    ' Druckt den aktuellen Auftrag als Auftragsbestätigung, Lieferschein oder Rechnung und hakt ihn als gedruckt ab
    Private Sub Drucken_Auftrag(ByVal Status As String)
        ' Nothing is printed or marked when the order list is empty.
        If BSAuftrag.Count = 0 Then Exit Sub
        ' Both counters must start at zero, because PrintDocument_PrintPage continues from
        ' mZeilenzähler and numbers pages from mPageCounter.
        mZeilenzähler = 0 : mPageCounter = 0
        mTitle = Me.Text
        ' The preview renders its pages by calling PrintDocument_PrintPage, and printing from the
        ' preview runs those pages again. This is why PrintPage resets its counters after the last
        ' page.
        PrintPreviewDialog1.Document = PrintDocument
        PrintPreviewDialog1.ShowDialog()
        ' Chooses which printed flag is set: "Lieferschein" maps to LS, "Rechnung" to Rg, and any
        ' other value to AB. The column name is joined into the SQL text, so it comes only from
        ' these three literals.
        Dim Spalte As String = If(Status = "Lieferschein", "LS", If(Status = "Rechnung", "Rg", "AB"))
        Dim cmd As New OleDb.OleDbCommand("UPDATE Auftrag SET " & Spalte & "=?, DatumDruck=? WHERE ID=?", conn)
        cmd.Parameters.AddWithValue("?", True)
        cmd.Parameters.AddWithValue("?", CStr(Date.Today))
        cmd.Parameters.AddWithValue("?", BSAuftrag.Current("ID"))
        ' The flag and the print date are written once the preview dialog has closed.
        conn.Open() : cmd.ExecuteNonQuery() : conn.Close()
        ' Reloading the list makes the new flags visible.
        Aufträge_anzeigen_nach_Tab()
    End Sub

    ''' <summary>
    ''' Draws one page of the selected order. The framework calls it again as long as HasMorePages
    ''' is set, and mZeilenzähler carries the next position to draw from one call to the next.
    ''' </summary>
    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        Dim g As Graphics = e.Graphics
        Dim f As New Font("Arial", 10), fk As New Font("Arial", 8), fb As New Font("Arial", 14, FontStyle.Bold)
        ' Coordinates are in hundredths of an inch inside the page margins. y is the running
        ' vertical position and grows as each block is drawn.
        Dim links As Single = e.MarginBounds.Left, rechts As Single = e.MarginBounds.Right, y As Single = e.MarginBounds.Top
        ' A, M and T are late-bound rows from the order, own-address and text binding sources. M
        ' and T are tested for Nothing before use but A is not, so an order must be selected when
        ' this runs.
        Dim A As Object = BSAuftrag.Current, M As Object = BindingSourceMyAdress.Current, T As Object = BindingSourceTexte.Current
        Dim Preise As Boolean = AuftragsStatus <> "Lieferschein"
        mPageCounter += 1
        sf.Alignment = StringAlignment.Far

        If PrintKopfZeile And M IsNot Nothing Then
            g.DrawString(Trim(M("Vorname") & " " & M("Name1")) & " - " & M("Strasse") & " - " & M("Plz") & " " & M("Ort"), fk, Brushes.Black, links, y)
        End If
        ' The logo is scaled into a 150 by 75 box flush with the right margin, whatever its own
        ' proportions.
        If PictureBox1.Image IsNot Nothing Then g.DrawImage(PictureBox1.Image, rechts - 150, y, 150, 75)
        y += 60
        ' Address lines that come out empty are skipped, including Name2 and Zusatz when their
        ' options are off, so no blank lines appear. Each drawn line moves y down by 17.
        For Each Zeile In New String() {Trim(A("Vorname") & " " & A("Name")), If(PrintName2, A("Name2").ToString, ""), If(PrintZusatz, A("Zusatz").ToString, ""), _
                A("Strasse").ToString, Trim(A("Plz") & " " & A("Ort")), A("Land").ToString}
            If Zeile <> "" Then g.DrawString(Zeile, f, Brushes.Black, links, y) : y += 17
        Next
        y += 30
        ' PrintHead supplies the document title shown before the order number. The date on the
        ' same line is right-aligned at the right margin through sf.
        g.DrawString(PrintHead & " " & A("Auftragsnummer"), fb, Brushes.Black, links, y)
        g.DrawString(lblDatum.Text & ": " & A("Datum"), f, Brushes.Black, rechts, y, sf)
        y += 30
        ' Each reference line appears only when its option is set, and TextTop also needs a text
        ' record. Empty entries are skipped in the same way as the address lines.
        For Each Zeile In New String() {If(PrintKunu, lblKundenNr.Text & ": " & A("KundenNr").ToString, ""), If(PrintLinu, lblLieferantnr.Text & ": " & A("LieferantNr").ToString, ""), _
                If(PrintBestnu, lblBestellNr.Text & ": " & A("BestellNr").ToString, ""), If(PrintLiefdat, lblDatumLieferung.Text & ": " & A("DatumLieferung").ToString, ""), _
                If(PrintTextTop And T IsNot Nothing, T("TextTop").ToString, "")}
            If Zeile <> "" Then g.DrawString(Zeile, f, Brushes.Black, links, y) : y += 17
        Next
        y += 15
        ' Positionen: Pos, Menge, Artikel, Einzelpreis, Gesamtpreis
        g.DrawString(lblPos.Text, f, Brushes.Black, links, y)
        g.DrawString(lblPosMenge.Text, f, Brushes.Black, links + 40, y)
        g.DrawString(lblPosArtikel.Text, f, Brushes.Black, links + 100, y)
        ' The price headings are right-aligned: the unit price ends 100 units left of the right
        ' margin, and the total price ends at the margin.
        If Preise Then g.DrawString(lblPosEinzelpreis.Text, f, Brushes.Black, rechts - 100, y, sf) : g.DrawString(lblPosGesamtpreis.Text, f, Brushes.Black, rechts, y, sf)
        y += 18
        g.DrawLine(Pens.Black, links, y, rechts, y)
        y += 4
        Dim Liste As IList = BSAuftragsPosititionen.List
        ' Positions are drawn until the list is finished or y comes within 150 of the bottom
        ' margin, which keeps room for totals, texts and footer. Each position takes 17, so with
        ' the rows starting at y = 400 and the bottom margin at 1000, rows continue while y < 850,
        ' which gives 27 positions on that page.
        Do While mZeilenzähler < Liste.Count And y < e.MarginBounds.Bottom - 150
            Dim P As DataRowView = Liste(mZeilenzähler)
            g.DrawString(P("Posi").ToString, f, Brushes.Black, links, y)
            g.DrawString(P("Menge").ToString, f, Brushes.Black, links + 40, y)
            g.DrawString(P("Bezeichnung").ToString, f, Brushes.Black, links + 100, y)
            ' Format with "c" prints the amount as currency in the current culture.
            If Preise Then g.DrawString(Format(P("Einzelpreis"), "c"), f, Brushes.Black, rechts - 100, y, sf) : g.DrawString(Format(P("Gesamtpreis"), "c"), f, Brushes.Black, rechts, y, sf)
            y += 17
            mZeilenzähler += 1
        Loop
        ' Another page is requested while positions remain. The totals and closing texts below are
        ' drawn only on the last page.
        e.HasMorePages = mZeilenzähler < Liste.Count
        If Not e.HasMorePages Then
            g.DrawLine(Pens.Black, links, y, rechts, y)
            y += 6
            If Preise Then
                ' The totals are computed from all positions of the order, not only from those
                ' drawn on this page.
                Dim Summen() As Single = Auftragssummen()
                For Each Zeile In New String() {lblSumme.Text & ": " & Format(Summen(0), "c"), lblMWST.Text & ": " & Format(Summen(1), "c"), lblEndsumme.Text & ": " & Format(Summen(2), "c")}
                    g.DrawString(Zeile, f, Brushes.Black, rechts, y, sf) : y += 17
                Next
            End If
            y += 15
            If T IsNot Nothing Then
                ' The closing texts come from the text record, and each needs its own option. The
                ' small-business line prints the checkbox's caption rather than a stored text.
                For Each Zeile In New String() {If(PrintTextMWST, T("TextMWSt").ToString, ""), If(PrintTextKleinunternehmer, chkKleinunternehmer.Text, ""), _
                        If(PrintTextLieferung, T("TextLieferung").ToString, ""), If(PrintTextRabatt, T("TextRabatt").ToString, ""), If(PrintTextSkonto, T("TextSkonto").ToString, ""), _
                        If(PrintTextWerbung, T("TextWerbung").ToString, ""), If(PrintTextBottom, T("TextBottom").ToString, "")}
                    ' Each text wraps within the margin width in a box 40 high, and y moves on by
                    ' 20 for each text drawn.
                    If Zeile <> "" Then g.DrawString(Zeile, f, Brushes.Black, New RectangleF(links, y, rechts - links, 40)) : y += 20
                Next
            End If
            ' Resetting after the last page lets a second run, such as printing from the preview,
            ' start again at the first position.
            mZeilenzähler = 0
        End If
        If PrintFussZeile And M IsNot Nothing Then
            ' The footer is drawn at the bottom margin itself, below the reserved area, on every
            ' page. It ends with the page number from mPageCounter.
            g.DrawString(M("Bank") & "  IBAN " & M("IBAN") & "  BIC " & M("Bic") & "  " & M("UID") & "   - " & mPageCounter & " -", fk, Brushes.Black, links, e.MarginBounds.Bottom)
        End If
        ' The page counter restarts only after the last page, so page numbers run on across all
        ' pages of one run.
        If Not e.HasMorePages Then mPageCounter = 0
        ' The fonts are created anew on every page and disposed here, while the shared sf is kept.
        f.Dispose() : fk.Dispose() : fb.Dispose()
    End Sub

    ' Liste der Aufträge des Tabs: 0 unerledigt, 1 erledigt, 2 alle
    Private Sub Drucken_AuftragsListen(ByVal Modus As Short)
        ' Refreshes BSAuftrag for the current tab first, so the printed list is the one shown on
        ' screen.
        Aufträge_anzeigen_nach_Tab()
        mZeilenzähler = 0
        ' PrintDocumentOrders_PrintPage uses DruckModus as the tab index for its heading, so Modus
        ' must name an existing tab: 0, 1 or 2.
        DruckModus = Modus
        PrintPreviewDialog2.Document = PrintDocumentOrders
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub PrintDocumentOrders_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentOrders.PrintPage
        Dim g As Graphics = e.Graphics, f As New Font("Arial", 10), fb As New Font("Arial", 12, FontStyle.Bold)
        Dim links As Single = e.MarginBounds.Left, rechts As Single = e.MarginBounds.Right, y As Single = e.MarginBounds.Top
        ' Left offsets from the margin for order number, date, name and place. The total is
        ' instead right-aligned at the right margin.
        Dim Spalten() As Single = {0, 80, 170, 400}
        sf.Alignment = StringAlignment.Far
        ' The heading is drawn on every page and names the tab selected by DruckModus together
        ' with today's date.
        g.DrawString(Terms.GetMenuCaption("mnuAufträge") & " - " & TabControl1.TabPages(DruckModus).Text & "   " & Date.Today, fb, Brushes.Black, links, y)
        y += 30
        Dim Kopf() As String = {Terms.GetTerm("auftrag"), lblDatum.Text, lblName1.Text, lblOrt.Text}
        For i = 0 To 3 : g.DrawString(Kopf(i), f, Brushes.Black, links + Spalten(i), y) : Next
        g.DrawString(lblEndsumme.Text, f, Brushes.Black, rechts, y, sf)
        y += 20
        Dim Liste As IList = BSAuftrag.List
        ' Rows stop 20 above the bottom margin and each takes 17. mZeilenzähler carries the next
        ' order into the following page.
        Do While mZeilenzähler < Liste.Count And y < e.MarginBounds.Bottom - 20
            Dim A As DataRowView = Liste(mZeilenzähler)
            Dim Zeile() As String = {A("Auftragsnummer").ToString, A("Datum").ToString, Trim(A("Vorname") & " " & A("Name")), A("Ort").ToString}
            For i = 0 To 3 : g.DrawString(Zeile(i), f, Brushes.Black, links + Spalten(i), y) : Next
            g.DrawString(Format(A("Endsumme"), "c"), f, Brushes.Black, rechts, y, sf)
            y += 17
            mZeilenzähler += 1
        Loop
        e.HasMorePages = mZeilenzähler < Liste.Count
        ' Pages before the last one release their fonts and return here. Only the last page gets
        ' the rule and the grand total.
        If e.HasMorePages Then f.Dispose() : fb.Dispose() : Exit Sub
        Dim Gesamt As Single = 0
        ' The grand total adds Endsumme over every order in the list, not just this page, and is
        ' printed after the number of orders. For example, three orders of 10, 20 and 30 print 3
        ' followed by 60 in currency format.
        For Each A As DataRowView In Liste : Gesamt += CDbl(A("Endsumme")) : Next
        g.DrawLine(Pens.Black, links, y, rechts, y)
        g.DrawString(Liste.Count & "   " & Format(Gesamt, "c"), f, Brushes.Black, rechts, y + 4, sf)
        ' Resetting here makes the next preview or print run begin with the first order.
        mZeilenzähler = 0
        f.Dispose() : fb.Dispose()
    End Sub

    ' Der Auftrag als Word-Dokument aus der gewählten Vorlage (Textmarken), gespeichert im Ausgabeordner
    Private Sub Worddoc_fuellen(ByVal Titel As String)
        ' Needs a selected order, since every bookmark value below reads from its row.
        If BSAuftrag.Count = 0 Then Exit Sub
        Dim A As Object = BSAuftrag.Current, M As Object = BindingSourceMyAdress.Current
        ' The template path comes from HKCU. An empty value, which is the default, creates a blank
        ' document instead.
        Dim Vorlage As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Vorlage\", "")
        ' Starts a new Word instance through COM, so Word must be installed on the machine.
        Dim WordApp As Word.Application = CreateObject("Word.Application")
        ' Vorlage > "" is true for any non-empty path.
        Dim Doc As Word.Document = If(Vorlage > "", WordApp.Documents.Add(Vorlage), WordApp.Documents.Add())
        ' Maps bookmark names to their texts. Positionen maps to an empty string, which clears the
        ' placeholder text before the position table is inserted.
        Dim Marken As New Dictionary(Of String, String) From {
            {"Absender", If(M Is Nothing, "", Trim(M("Vorname") & " " & M("Name1")) & ", " & M("Strasse") & ", " & M("Plz") & " " & M("Ort"))},
            {"Name", Trim(A("Vorname") & " " & A("Name"))}, {"Name2", A("Name2").ToString}, {"Zusatz", A("Zusatz").ToString},
            {"Strasse", A("Strasse").ToString}, {"PlzOrt", Trim(A("Plz") & " " & A("Ort"))}, {"Land", A("Land").ToString},
            {"Titel", Titel}, {"Auftragsnummer", A("Auftragsnummer").ToString}, {"Datum", A("Datum").ToString},
            {"KundenNr", A("KundenNr").ToString}, {"BestellNr", A("BestellNr").ToString}, {"Positionen", ""},
            {"Summe", Format(Auftragssummen()(0), "c")}, {"MWSt", Format(Auftragssummen()(1), "c")}, {"Endsumme", Format(Auftragssummen()(2), "c")}}
        ' Bookmarks missing from the template are skipped, so a template may use any subset of
        ' these names.
        For Each Marke In Marken
            If Doc.Bookmarks.Exists(Marke.Key) Then Doc.Bookmarks(Marke.Key).Range.Text = Marke.Value
        Next
        If Doc.Bookmarks.Exists("Positionen") Then
            Dim Liste As IList = BSAuftragsPosititionen.List
            ' The table has one header row plus one row per position, in five columns. Word cell
            ' indices start at 1, so list entry r-1 goes into table row r+1.
            Dim Tabelle As Word.Table = Doc.Tables.Add(Doc.Bookmarks("Positionen").Range, Liste.Count + 1, 5)
            Dim Kopf() As String = {lblPos.Text, lblPosMenge.Text, lblPosArtikel.Text, lblPosEinzelpreis.Text, lblPosGesamtpreis.Text}
            For c = 1 To 5 : Tabelle.Cell(1, c).Range.Text = Kopf(c - 1) : Next
            For r = 1 To Liste.Count
                Dim P As DataRowView = Liste(r - 1)
                Dim Zeile() As String = {P("Posi").ToString, P("Menge").ToString, P("Bezeichnung").ToString, Format(P("Einzelpreis"), "c"), Format(P("Gesamtpreis"), "c")}
                For c = 1 To 5 : Tabelle.Cell(r + 1, c).Range.Text = Zeile(c - 1) : Next
            Next
        End If
        ' Creates the output folder if needed. MyExcelPath is joined to the file name directly, so
        ' it has to end with a path separator.
        My.Computer.FileSystem.CreateDirectory(MyExcelPath)
        ' For the title "Rechnung" and order 1005, the file is named "Rechnung 1005.docx" inside
        ' that folder.
        Dim Datei As String = MyExcelPath & Titel & " " & A("Auftragsnummer") & ".docx"
        Doc.SaveAs(Datei)
        Doc.Close()
        ' Word is shut down after the document is saved and closed, and the full path is then
        ' shown to the user.
        WordApp.Quit()
        MessageBox.Show(Datei, Titel, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

End Class
