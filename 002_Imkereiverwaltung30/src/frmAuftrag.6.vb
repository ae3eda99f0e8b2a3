Partial Public Class frmAuftrag
    Inherits System.Windows.Forms.Form

#Region " Lokale Variablendeklarationen "
    Private conn As New OleDb.OleDbConnection(mCnnStr)
    Private NEU As Boolean = False
    Private NEUEPOS As Boolean = False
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
    Private MWSt0 As Boolean = False
    Private AuftragsStatus As String = ""
    Private Ausdruck As String = ""
    Private ausgabe As String = ""
    Private DiffMWST As Boolean = False
    Private von As Integer = 1
    Private APos As Short = 1

    Private F As Single = 0.254 'Faktor für Passbilder

    Private mTitle As String = "Printing"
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
            ' does not raise that box's Click, so its field, registry value and VAT recalculation
            ' are not updated here. Unchecking the note leaves the small-business box unchanged.
            chkKleinunternehmer.Checked = True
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
        ' Written with this casing; the loader reads "PrintTextWerbung", which addresses the same
        ' value.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextWERBUNG", PrintTextWerbung)
    End Sub

    Private Sub chkKleinunternehmer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkKleinunternehmer.Click
        ' Small-business mode forces zero VAT: the zero-rate radio button, the MWSt0 flag and the
        ' VAT note are all switched on. Unchecking clears only this option; the rate, flag and
        ' note stay as they were.
        If chkKleinunternehmer.Checked = True Then
            PrintTextKleinunternehmer = True
            radioMWS0.Checked = True
            MWSt0 = True
            ' Setting CheckState in code skips the VAT note's Click handler, so PrintTextMWST and
            ' its registry value keep their previous state.
            chkTextMWSt.CheckState = CheckState.Checked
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
        ' every option starts checked, overriding the field initializers. If the whole key is
        ' missing, GetValue returns Nothing, which converts to False instead.
        PrintKunu = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintKundennummer", "True")
        ' Setting Checked in code does not raise Click, so loading never writes the values back to
        ' the registry and never triggers the VAT coupling or recalculation.
        If PrintKunu = True Then chkKundennummer.Checked = True Else chkKundennummer.Checked = False
        PrintLinu = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintLieferantenNummer", "True")
        If PrintLinu = True Then chkLieferantennummer.Checked = True Else chkLieferantennummer.Checked = False
        PrintZusatz = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintZusatz", "True")
        If PrintZusatz = True Then chkZusatz.Checked = True Else chkZusatz.Checked = False
        PrintName2 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintName2", "True")
        If PrintName2 = True Then chkName2.Checked = True Else chkName2.Checked = False
        PrintBestnu = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintBestellNr", "True")
        If PrintBestnu = True Then chkBestellNr.Checked = True Else chkBestellNr.Checked = False
        PrintLiefdat = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintLieferDatum", "True")
        If PrintLiefdat = True Then chkDatumLieferung.Checked = True Else chkDatumLieferung.Checked = False

        PrintTextTop = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextTop", "True")
        If PrintTextTop = True Then chkTexttop.Checked = True Else chkTexttop.Checked = False
        PrintTextBottom = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextBottom", "True")
        If PrintTextBottom = True Then chkTextBottom.Checked = True Else chkTextBottom.Checked = False
        PrintTextLieferung = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextLieferung", "True")
        If PrintTextLieferung = True Then chkTextLieferung.Checked = True Else chkTextLieferung.Checked = False
        PrintTextRabatt = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextRabatt", "True")
        If PrintTextRabatt = True Then chkTextRabatt.Checked = True Else chkTextRabatt.Checked = False
        PrintTextSkonto = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextSkonto", "True")
        If PrintTextSkonto = True Then chkTextSkonto.Checked = True Else chkTextSkonto.Checked = False
        ' Registry value names are case-insensitive, so this reads the value the Werbung handler
        ' writes as "PrintTextWERBUNG".
        PrintTextWerbung = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextWerbung", "True")
        If PrintTextWerbung = True Then chkTextWerbung.Checked = True Else chkTextWerbung.Checked = False
        PrintTextMWST = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextMWST", "True")
        ' The VAT note and small-business option are restored independently, so a saved state with
        ' the note on and small-business off comes back as is.
        If PrintTextMWST = True Then chkTextMWSt.Checked = True Else chkTextMWSt.Checked = False
        PrintTextKleinunternehmer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintTextKleinunternehmer", "True")
        If PrintTextKleinunternehmer = True Then chkKleinunternehmer.Checked = True Else chkKleinunternehmer.Checked = False
        PrintKopfZeile = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintKopfZeile", "True")
        If PrintKopfZeile = True Then chkKopfzeile.Checked = True Else chkKopfzeile.Checked = False
        PrintFussZeile = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "PrintFussZeile", "True")
        If PrintFussZeile = True Then chkFussZeile.Checked = True Else chkFussZeile.Checked = False
    End Sub

#Region "HelpSystem"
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
End Class
