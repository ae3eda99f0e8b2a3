' Prepares the order form on load and routes its toolbar clicks. Loading first adds any missing
' Auftrag columns, then sets up both grids and the controls, fills address, text-block and
' settings data, and binds the order fields. Next it fills the combos, restores the last article
' group, article and two checkboxes from the current user's registry, and shows the Word print
' button only when Word is installed. Settings data is loaded through the shared adapter field
' mTA. One click handler serves all main toolbar buttons and picks the action from the sender's
' name.
Partial Public Class frmAuftrag
    Inherits System.Windows.Forms.Form

    Private Sub frmAuftrag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs first, so any columns it adds already exist when the order data is loaded and bound
        ' later in this method.
        Neue_Felder_Einfuegen()

        myDGVSettings = New clsDGVSettings(DGVAuftrag)
        myDGVSettingsPos = New clsDGVSettings(DGVPositionen)

        'Unterfenster schließen!!!!
        modSubModule.Form_in_Form_bringen(Me)

        Control_Settings()

        Set_Labels()

        FillMe("MyAdress", "", "", False)

        'Unbedingt FillMe vor der Textübergabe an die Textfelder aufrufen..Mann De - Mann DE 

        FillTexte("Textbausteine", "", "", False)
        GetEinstellungen("Einstellungen")
        Aufträge_anzeigen_nach_Tab()

        Daten_Anbinden_Textfelder_Auftragsdaten()

        modSubModule.Text_Check(Me.Controls, NEU)

        Combo_Einlesen_Artikelgruppe()
        Combo_Einlesen_Konten()

        ' GetValue returns the third argument when the value is missing, so the text box keeps its
        ' text; if the key itself is missing it returns Nothing, which empties the box.
        txtArtikelgruppe.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AuftragsPos\Artikelgruppe", txtArtikelgruppe.Text)
        txtPosArtikel.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AuftragsPos\Artikel", txtPosArtikel.Text)

        ' With no stored value, or no key yet, the default True checks the box.
        If If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Auftrags\JahrAnzeige", True), True) = True Then
            chkundJahr.Checked = True
        Else
            chkundJahr.Checked = False
        End If

        ' Uses the same fallback as the year checkbox, but sets the account-booking check state.
        If If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Lagerbuchung\Kasse", True), True) Then
            chkKontoBuchung.CheckState = CheckState.Checked
        Else
            chkKontoBuchung.CheckState = CheckState.Unchecked
        End If

        ' Hides Word printing when Word is not detected, so that print path cannot be started.
        If OfficeAppInstalled(MSOfficeComponent.MSWord) Then
            TSPrintWord.Visible = True
        Else
            TSPrintWord.Visible = False
        End If

        Set_Toolbar_Tooltipps()
        CreateKontextMenu_Print()
        CreateKontextMenu_Print_Word()

        ' Both position buttons stay disabled after loading; TSNeuP was already disabled in
        ' Control_Settings and is set again here.
        TSSaveP.Enabled = False
        TSNeuP.Enabled = False

    End Sub
    ''' <summary>
    ''' Replaces the adapter held in mTA; BSEinstellung is rebound only when FillTable returns True,
    ''' otherwise it keeps its previous data source.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, Optional IDCode As String = "", Optional Clickcode As String = "", Optional Alle As Boolean = False)

        ' CompareAllSearchableValues makes generated updates compare every searchable column, so a
        ' row changed by someone else makes the update fail instead of overwriting it.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle,
                                      System.Data.ConflictOption.CompareAllSearchableValues,
                                      False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable = True Then
            BSEinstellung.DataSource = mTA.BindingSource()
        End If
    End Sub
    Private Sub Neue_Felder_Einfuegen()
        ' Each column has its own Try with an empty Catch, so a failed ALTER neither stops the
        ' remaining checks nor stops the form from loading.
        Try

            If dbFieldExists("Auftrag", "Name2") = False Then
                SQL = "ALTER TABLE Auftrag ADD COLUMN Name2 Char(65) NULL"
                execNQuery(SQL)
            End If

        Catch ex As Exception

        End Try
        Try

            If dbFieldExists("Auftrag", "Zusatz") = False Then
                SQL = "ALTER TABLE Auftrag ADD COLUMN Zusatz Char(50) NULL"
                execNQuery(SQL)
            End If

        Catch ex As Exception

        End Try


        Try

            If dbFieldExists("Auftrag", "LieferantNr") = False Then
                SQL = "ALTER TABLE Auftrag ADD COLUMN LieferantNr Char(20) NULL"
                execNQuery(SQL)
            End If

        Catch ex As Exception

        End Try

        Try

            If dbFieldExists("Auftrag", "Positionen") = False Then
                ' Unlike the text columns above, this one has no explicit NULL clause.
                SQL = "ALTER TABLE Auftrag ADD COLUMN Positionen Integer"
                execNQuery(SQL)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmAuftrag_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        TabControl1.Width = Me.Width
    End Sub
    Private Sub Control_Settings()

        Me.Text = Terms.GetMenuCaption("mnuAufträge")

        ' Leaves a 30-pixel margin, for example a 1000-pixel-wide form gets a 970-pixel grid.
        DGVAuftrag.Width = (Me.Width - 30)
        DGVPositionen.Width = BoxPos.Width

        modSubModule.Get_Design()
        Call DataGrid_einrichten(DGVAuftrag, 30, 30)
        Call DataGrid_einrichten(DGVPositionen, 30, 30)
        Try
            txtBildpfad.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Auftrag\LogoPath", "")
            ' Any non-empty path is greater than the empty string and gets loaded; an empty path
            ' clears the picture.
            If txtBildpfad.Text > "" Then
                PictureBox1.Image = Image.FromFile(txtBildpfad.Text)
            Else
                PictureBox1.Image = Nothing
            End If

        Catch ex As Exception
            ' If the file can't be loaded, only the path box changes, and the picture box keeps
            ' the image it had before.
            txtBildpfad.Text = "Kein Logo"
        End Try
        ToolTip1.SetToolTip(btnAdresseSuchen, Terms.GetTerm("adressesuchen"))
        ToolTip1.SetToolTip(PictureBox1, Terms.GetTerm("meinlogo"))
        BoxDruck.Visible = False
        Druck_Optionen_abfragen()

        ' Saving and deleting positions start disabled until a position is selected or edited.
        Control_Save_Pos_Button(False)
        Control_Delete_Button(False)
        Check_Lagerbuchung()
        Check_Kontobuchung()

        TSNeuP.Enabled = False

    End Sub
    Private Sub Check_Kontobuchung()
        ' While the print box is hidden, boxKontoangaben keeps whatever visibility it already had.
        If BoxDruck.Visible = True Then
            If chkKontoBuchung.CheckState = CheckState.Checked Then
                boxKontoangaben.Visible = True
            Else
                boxKontoangaben.Visible = False
            End If
        End If
    End Sub
#Region "Toolstrip Events"
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSDown.Click, TSUp.Click, TSTexte.Click, TSLogo.Click, TSOptions.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, TSEinstellung.Click, TSHelp.Click, TSExit.Click
        ' Sender is late-bound, so this needs a control named exactly like one of the cases; any
        ' other name does nothing.
        Select Case sender.name
            Case "TSNeu" : Auftrag_Neu_Textfelder_Auftragsdaten_leeren()
            Case "TSSave" : Auftrag_Neu_Speichern()
            Case "TSCancel" : Auftrag_löschen()
            Case "TSUp" : Anzeige_Klein()
            Case "TSDown" : Anzeige_Gross()
            Case "TSTexte" : frmTextbausteine.ShowDialog()
            Case "TSLogo" : Bild_Einfügen()
            Case "TSOptions"
                ' Flips the check state before Optionen_Druck_Ein_Aus runs, so that method sees
                ' the new state.
                If TSOptions.Checked = False Then TSOptions.Checked = True Else TSOptions.Checked = False
                Optionen_Druck_Ein_Aus()
            ' Moving BSAuftrag updates every control bound to it; at either end of the list,
            ' MovePrevious or MoveNext leaves the position unchanged.
            Case "TSFirst" : BSAuftrag.MoveFirst()
            Case "TSBack" : BSAuftrag.MovePrevious()
            Case "TSNext" : BSAuftrag.MoveNext()
            Case "TSLast" : BSAuftrag.MoveLast()
            Case "TSEinstellung" : frmEinstellungen.Show()
            Case "TSHelp" : Hilfe_aufrufen()
            Case "TSExit" : Me.Close()
        End Select

    End Sub
#End Region

End Class
