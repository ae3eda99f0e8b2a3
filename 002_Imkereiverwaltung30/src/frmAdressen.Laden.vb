' Prepares the address form when it loads and keeps its optional fields in step with the check
' boxes. The load handler runs its helpers in a fixed order: it widens two columns of the Adressen
' table before any rows are read, then fills the grid, binds every text box and check box to
' BindingSourceAdressen, and adds tooltips and the shortcut menu. The visibility helpers for the
' breeder group and the vet number run once after binding, and again from the CheckedChanged
' handlers, so the shown fields follow the flags of the current address.
Partial Public Class frmAdressen
    Inherits System.Windows.Forms.Form

    Private Sub frmAdressen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myDGVSettings = New clsDGVSettings(DGVAdressen)

        'Design und andere einrichten
        Get_Design()

        'Prüfen ob "Bieneninspektor-Feld" vorhanden 
        Neues_Feld_Bieneninspektor_Adressen()

        'Ändern der Tabelle "Adressen"
        Daten_Adressen_aendern()

        'Steuerelement einrichten
        Control_Settings()

        'Felder ausfüllen
        FillDGVAdressen("Adressen", "", ClickID, False)

        'Auswahl-SQL setzen
        AuswahlSQL = "select * from Adressen"

        'DGV einrichten
        DataGrid_einrichten(DGVAdressen, 30, 30)

        'Maxlänge für Textfelder begrenzen
        SetMaxLength_Textfelder_Adressen()

        'Textfelder mit Daten füllen - Databindings
        Daten_Anbinden_Textfelder_Adressen()

        'Tooltipps
        Set_Toolbar_Tooltipps()

        'Kontextmenü für ShortCuts
        CreateKontextMenu()

        Text_Check(Me.Controls, NEU)

    End Sub

    ''' <summary>
    ''' Widens the Internet and EMail columns to varchar(255) by passing an ALTER TABLE statement to
    ''' OleDbDataAdapter.Fill. The statement returns no rows, so the DataSet stays empty and only
    ''' the schema change matters. Because the load handler calls this method, the statements run
    ''' again each time the form opens.
    ''' </summary>
    Sub Daten_Adressen_aendern()

        'Internet auf 255 setzen
        SQL = "ALTER TABLE Adressen ALTER COLUMN [Internet] varchar(255)"
        Dim da5 As New OleDb.OleDbDataAdapter(SQL, mCnn)
        Dim ds5 As DataSet
        ' The connection is opened before Try, so Finally closes it only after it has opened. Any
        ' error from Fill still leaves the method, but mCnn is closed first.
        mCnn.Open()
        Try
            ds5 = New DataSet
            da5.Fill(ds5, "Adressen")
        Finally
            mCnn.Close()
        End Try

        'EMail auf 255 setzen
        SQL = "ALTER TABLE Adressen ALTER COLUMN [EMail] varchar(255)"
        ' This block repeats the same pattern for EMail. If the first block throws, the exception
        ' leaves the method and this block never runs.
        Dim da58 As New OleDb.OleDbDataAdapter(SQL, mCnn)
        Dim ds58 As DataSet
        mCnn.Open()
        Try
            ds58 = New DataSet
            da58.Fill(ds58, "Adressen")
        Finally
            mCnn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The breeder group is hidden and the vet field set here, before any binding exists.
    ''' Daten_Anbinden_Textfelder_Adressen works out both again once the check boxes show the
    ''' current record.
    ''' </summary>
    Private Sub Control_Settings()

        'Titel
        Me.Text = GetMenuCaption("mnuadressen")

        'Form in Form bringen
        Form_in_Form_bringen(Me)

        'Adressen - Texte
        Set_Labels_Adressen()

        'Zusatzgroup ausblenden
        GroupZüchter.Visible = False

        'Vet-Nr
        VeterinärVIT_anzeigen()

    End Sub

    'Daten anbinden
    Private Sub Daten_Anbinden_Textfelder_Adressen()

        'Adresstextfelder
        txtAnrede.DataBindings.Add("Text", BindingSourceAdressen, "Anrede")
        ' Each Add ties the control's Text to one column of the binding source's current row. A
        ' second Add for the same control property would throw an ArgumentException, so this
        ' method must run only once per form instance.
        txtTitel.DataBindings.Add("Text", BindingSourceAdressen, "Titel")
        txtVorname.DataBindings.Add("Text", BindingSourceAdressen, "Vorname")
        txtName1.DataBindings.Add("Text", BindingSourceAdressen, "Name1")
        txtName2.DataBindings.Add("Text", BindingSourceAdressen, "Name2")
        txtZusatz.DataBindings.Add("Text", BindingSourceAdressen, "Zusatz")
        txtStrasse.DataBindings.Add("Text", BindingSourceAdressen, "Strasse")
        txtPlz.DataBindings.Add("Text", BindingSourceAdressen, "Plz")
        txtOrt.DataBindings.Add("Text", BindingSourceAdressen, "Ort")
        txtLand.DataBindings.Add("Text", BindingSourceAdressen, "Land")

        'Allgemeine Daten      
        txtTelefon.DataBindings.Add("Text", BindingSourceAdressen, "Telefon")
        txtTelefax.DataBindings.Add("Text", BindingSourceAdressen, "Telefax")
        txtTelefonMobil.DataBindings.Add("Text", BindingSourceAdressen, "TelefonMobil")
        txtEMail.DataBindings.Add("Text", BindingSourceAdressen, "EMail")
        txtInternet.DataBindings.Add("Text", BindingSourceAdressen, "Internet")
        txtUID.DataBindings.Add("Text", BindingSourceAdressen, "UID")
        txtBank.DataBindings.Add("Text", BindingSourceAdressen, "Bank")
        txtBlz.DataBindings.Add("Text", BindingSourceAdressen, "Blz")
        txtKontoNr.DataBindings.Add("Text", BindingSourceAdressen, "KontoNr")
        txtKontoinhaber.DataBindings.Add("Text", BindingSourceAdressen, "Kontoinhaber")
        txtIBAN.DataBindings.Add("Text", BindingSourceAdressen, "IBAN")
        txtBIC.DataBindings.Add("Text", BindingSourceAdressen, "BIC")

        'Bemerkung
        txtBemerkung.DataBindings.Add("Text", BindingSourceAdressen, "Bemerkung")

        'Zusatzdaten
        txtGeburtsdatum.DataBindings.Add("Text", BindingSourceAdressen, "Geburtsdatum")
        txtErstkontakt.DataBindings.Add("Text", BindingSourceAdressen, "Erstkontakt")
        txtDatum.DataBindings.Add("Text", BindingSourceAdressen, "Datum")

        'Züchter
        txtZuechterNr.DataBindings.Add("Text", BindingSourceAdressen, "ZüchterNummer")
        txtZuechterKurz.DataBindings.Add("Text", BindingSourceAdressen, "ZuechterKurz")
        txtLandesverband.DataBindings.Add("Text", BindingSourceAdressen, "Landesverband")
        txtLandesverbandNr.DataBindings.Add("Text", BindingSourceAdressen, "LandesverbandNr")

        txtKundenNr.DataBindings.Add("Text", BindingSourceAdressen, "KundenNr")
        ' Column names do not always match control names, for example txtLiefernr maps to
        ' LieferantNr and chkLandesverband maps to Landesverb. A renamed column needs its string
        ' changed here.
        txtLiefernr.DataBindings.Add("Text", BindingSourceAdressen, "LieferantNr")

        'Checkboxen anbinden
        chkZüchter.DataBindings.Add("Checked", BindingSourceAdressen, "Züchter")
        ' The check boxes bind Checked, so each role column is read as a true/false flag. One
        ' address can hold several roles at once, such as both Kunde and Lieferant.
        chkKunde.DataBindings.Add("Checked", BindingSourceAdressen, "Kunde")
        chkLieferant.DataBindings.Add("Checked", BindingSourceAdressen, "Lieferant")
        chkprivat.DataBindings.Add("Checked", BindingSourceAdressen, "Privat")
        chkVeterinär.DataBindings.Add("Checked", BindingSourceAdressen, "Veterinär")
        chkAndere.DataBindings.Add("Checked", BindingSourceAdressen, "Andere")
        chkLandesverband.DataBindings.Add("Checked", BindingSourceAdressen, "Landesverb")
        chkInspektor.DataBindings.Add("Checked", BindingSourceAdressen, "Bieneninspektor")

        txtVeterinärVIT.DataBindings.Add("Text", BindingSourceAdressen, "VITNr")

        ' CheckedChanged fires only when a value changes, so visibility is set once here to match
        ' the first bound record.
        Züchter_Group_anzeigen()
        VeterinärVIT_anzeigen()

    End Sub

#Region "Visible - Funktionen"

    'Zusatzgroup anzeigen
    Private Sub chkZüchter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkZüchter.CheckedChanged

        ' Züchter and Landesverband share one group, so either flag shows it and both must be
        ' cleared to hide it.
        Züchter_Group_anzeigen()

    End Sub

    'Zusatzgroup anzeigen
    Private Sub chkLandesverband_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLandesverband.CheckedChanged

        Züchter_Group_anzeigen()

    End Sub

    'VeterinärVIT anzeigen
    Private Sub chkVeterinär_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVeterinär.CheckedChanged

        VeterinärVIT_anzeigen()

    End Sub

#End Region

#Region "NEU - Funktionen"

    'Züchtergroup anzeigen
    Private Sub Züchter_Group_anzeigen()

        ' Only CheckState.Checked counts, so an indeterminate check box hides the group. Or
        ' evaluates both conditions, which has no side effect here.
        If chkZüchter.CheckState = CheckState.Checked Or chkLandesverband.CheckState = CheckState.Checked Then

            GroupZüchter.Visible = True

            lblZüchterNr.Visible = True
            lblZuechterKurz.Visible = True
            lblLandesverband.Visible = True
            lblLandesverbandNr.Visible = True

            txtZuechterNr.Visible = True
            txtZuechterKurz.Visible = True
            txtLandesverband.Visible = True
            ' After the group is shown, an empty short name defaults to the first letters of the
            ' first and last names, for example Anna Berg gives AB. If both names are empty, Mid
            ' returns empty strings and the field stays empty.
            txtLandesverbandNr.Visible = True

            'Ersten Buchstaben des Vorname und Name als Zuchtername
            If txtZuechterKurz.Text = "" Then txtZuechterKurz.Text = Mid(txtVorname.Text, 1, 1) & Mid(txtName1.Text, 1, 1)

        Else

            ' The group, its labels and its text boxes are hidden together, so no breeder field
            ' stays visible for an address without either flag.
            GroupZüchter.Visible = False

            lblZüchterNr.Visible = False
            lblZuechterKurz.Visible = False
            lblLandesverband.Visible = False
            lblLandesverbandNr.Visible = False

            txtZuechterNr.Visible = False
            txtZuechterKurz.Visible = False
            txtLandesverband.Visible = False
            txtLandesverbandNr.Visible = False

            GroupZüchter.Visible = False

        End If

    End Sub

    'VeterinärVIT anzeigen
    Private Sub VeterinärVIT_anzeigen()

        ' The label and the VIT number box are switched together, and only a Checked state shows
        ' them.
        If chkVeterinär.CheckState = CheckState.Checked Then
            txtVeterinärVIT.Visible = True
            lblVITNr.Visible = True
        Else
            txtVeterinärVIT.Visible = False
            lblVITNr.Visible = False
        End If

    End Sub

#End Region

End Class
