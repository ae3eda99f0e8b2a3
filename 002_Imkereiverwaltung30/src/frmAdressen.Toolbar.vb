' A partial form class that drives an address-management window. It adapts text-box length limits
' to the column sizes of the Adressen table, fills labels, check boxes, group boxes and toolbar
' captions with localized terms from Terms.GetTerm, and clears the input fields for a new record.
' One shared Click handler dispatches every toolbar button by its control name. A generated list
' of named menu items routes category selections through ContextMenu_Click, which reloads the
' address grid and records the matching SQL text in AuswahlSQL.
Partial Public Class frmAdressen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each text column's maximum length from the database schema into the matching text
    ''' box's MaxLength, so the user cannot type more than the column can hold. The connection is
    ''' opened here and closed at the end, so conn must be closed on entry. An Open failure happens
    ''' before the Try block and reaches the caller.
    ''' </summary>
    Private Sub SetMaxLength_Textfelder_Adressen()
        conn.Open()
        Dim mySchemaTable As DataTable
        Dim strFieldname As String
        ' The four GetSchema restriction values are catalog, owner, table and column. Nothing
        ' leaves that level unfiltered, so all columns of the Adressen table are returned.
        Dim RestrictionValues(3) As String
        RestrictionValues(0) = Nothing 'Catalog
        RestrictionValues(1) = Nothing 'Owner
        RestrictionValues(2) = "Adressen" 'Table
        RestrictionValues(3) = Nothing 'Column
        mySchemaTable = conn.GetSchema("Columns", RestrictionValues)
        Dim MyLen As String = "CHARACTER_MAXIMUM_LENGTH"
        Try
            Dim i As Integer
            ' Columns with no matching Case are skipped. A length value that cannot be converted
            ' to Integer, such as a null length, raises an exception that ends the loop. Text
            ' boxes for the remaining columns then keep their previous MaxLength.
            For i = 0 To mySchemaTable.Rows.Count - 1
                strFieldname = mySchemaTable.Rows(i)("COLUMN_NAME").ToString

                Select Case strFieldname

                    Case "Anrede"
                        ' The schema value is an Object and is converted to Integer implicitly on
                        ' assignment. For example, a column length of 50 makes txtAnrede accept at
                        ' most 50 characters.
                        txtAnrede.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Titel"
                        txtTitel.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Vorname"
                        txtVorname.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Name1"
                        txtName1.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Name2"
                        txtName2.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Zusatz"
                        txtZusatz.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Strasse"
                        txtStrasse.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Plz"
                        txtPlz.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Ort"
                        txtOrt.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Land"
                        txtLand.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Telefon"
                        txtTelefon.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Telefax"
                        txtTelefax.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "TelefonMobil"
                        txtTelefonMobil.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "EMail"
                        txtEMail.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Internet"
                        txtInternet.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "UID"
                        txtUID.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Bank"
                        txtBank.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Blz"
                        txtBlz.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "KontoNr"
                        txtKontoNr.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Kontoinhaber"
                        txtKontoinhaber.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Iban"
                        txtIBAN.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Bic"
                        txtBIC.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Bemerkung"
                        txtBemerkung.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Geburtsdatum"
                        txtGeburtsdatum.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Erstkontakt"
                        txtErstkontakt.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "ZüchterNummer"
                        txtZuechterNr.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Landesverband"
                        txtLandesverband.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "LandesverbandNr"
                        txtLandesverbandNr.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "Datum"
                        txtDatum.MaxLength = mySchemaTable.Rows(i)(MyLen)
                    Case "VIT-Nr"
                        txtVeterinärVIT.MaxLength = mySchemaTable.Rows(i)(MyLen)
                End Select
            Next
        Catch ex As Exception

        End Try
        ' This sits after End Try, so it runs whether the loop finishes or an exception ends it
        ' early.
        conn.Close()

    End Sub

    ''' <summary>
    ''' Sets every visible caption from the term lookup. Some keys differ from the control names,
    ''' for example lblEMail uses "e-mail" and lblLiefernr uses "lieferant".
    ''' </summary>
    Private Sub Set_Labels_Adressen()
        lblAnrede.Text = Terms.GetTerm("Anrede")
        lblTitel.Text = Terms.GetTerm("Titel")
        lblVorname.Text = Terms.GetTerm("Vorname")
        ' Both name labels share one term and differ only by the appended digit, so a term "Name"
        ' gives "Name 1" and "Name 2".
        lblName1.Text = Terms.GetTerm("Name") + " 1"
        lblName2.Text = Terms.GetTerm("Name") + " 2"
        lblZusatz.Text = Terms.GetTerm("Zusatz")
        lblStrasse.Text = Terms.GetTerm("Strasse")
        lblPlz.Text = Terms.GetTerm("Plz")
        lblOrt.Text = Terms.GetTerm("Ort")
        lblLand.Text = Terms.GetTerm("land")
        lblTelefon.Text = Terms.GetTerm("Telefon")
        lblTelefax.Text = Terms.GetTerm("telefax")
        lblTelefonMobil.Text = Terms.GetTerm("telefonmobil")
        lblEMail.Text = Terms.GetTerm("e-mail")
        lblInternet.Text = Terms.GetTerm("Internet")
        lblUID.Text = Terms.GetTerm("uid")
        lblBank.Text = Terms.GetTerm("Bank")
        lblBlz.Text = Terms.GetTerm("Blz")
        lblKontoNr.Text = Terms.GetTerm("kontonr")
        lblKontoinhaber.Text = Terms.GetTerm("Kontoinhaber")
        lblIBAN.Text = Terms.GetTerm("IBAN")
        lblBIC.Text = Terms.GetTerm("BIC")
        lblBemerkung.Text = Terms.GetTerm("bemerkung")
        lblGeburtsdatum.Text = Terms.GetTerm("Geburtsdatum")
        lblErstkontakt.Text = Terms.GetTerm("Erstkontakt")
        lblDatum.Text = Terms.GetTerm("datum")
        lblZüchterNr.Text = Terms.GetTerm("zuechternummer")
        lblZuechterKurz.Text = Terms.GetTerm("zuechterkurz")
        lblLandesverband.Text = Terms.GetTerm("landesverband")
        lblLandesverbandNr.Text = Terms.GetTerm("landesverbandno")
        lblKundennr.Text = Terms.GetTerm("kundennr")
        lblLiefernr.Text = Terms.GetTerm("lieferant")

        chkZüchter.Text = Terms.GetTerm("zuechter")
        chkKunde.Text = Terms.GetTerm("Kunde")
        chkLieferant.Text = Terms.GetTerm("Lieferant")
        chkprivat.Text = Terms.GetTerm("privat")
        chkVeterinär.Text = Terms.GetTerm("Veterinär")
        chkAndere.Text = Terms.GetTerm("andere")
        chkLandesverband.Text = Terms.GetTerm("landesverband")

        BoxAccount.Text = Terms.GetTerm("konto")
        BoxAdress.Text = Terms.GetTerm("adresse1")
        BoxContact.Text = Terms.GetTerm("kontakt")
        ' Reads lblLandesverband.Text, so this line must stay after that label is set above.
        ' Otherwise the group title would show the label's previous text.
        GroupZüchter.Text = Terms.GetTerm("zuechter") & " \ " & lblLandesverband.Text

    End Sub

    ''' <summary>
    ''' Resets the form for entering a new address. It empties every text field, unchecks all
    ''' category boxes, sets the date field to today and marks the form as new.
    ''' </summary>
    Private Sub Textfelder_leeren()
        txtAnrede.Text = ""
        txtTitel.Text = ""
        txtVorname.Text = ""
        txtName1.Text = ""
        txtName2.Text = ""
        txtZusatz.Text = ""
        txtStrasse.Text = ""
        txtPlz.Text = ""
        txtOrt.Text = ""
        txtLand.Text = ""
        txtTelefon.Text = ""
        txtTelefax.Text = ""
        txtTelefonMobil.Text = ""
        txtEMail.Text = ""
        txtInternet.Text = ""
        txtUID.Text = ""
        txtBank.Text = ""
        txtBlz.Text = ""
        txtKontoNr.Text = ""
        txtKontoinhaber.Text = ""
        txtIBAN.Text = ""
        txtBIC.Text = ""
        txtBemerkung.Text = ""
        txtGeburtsdatum.Text = ""
        txtErstkontakt.Text = ""
        txtKundenNr.Text = ""
        txtLiefernr.Text = ""
        txtLandesverband.Text = ""
        txtLandesverbandNr.Text = ""
        txtZuechterKurz.Text = ""
        txtZuechterNr.Text = ""
        txtVeterinärVIT.Text = ""
        ' Date.Today is converted to text implicitly using the current culture's date format.
        txtDatum.Text = Date.Today
        chkKunde.Checked = False
        chkLandesverband.Checked = False
        chkLieferant.Checked = False
        chkprivat.Checked = False
        chkVeterinär.Checked = False
        chkZüchter.Checked = False
        chkAndere.Checked = False
        chkInspektor.Checked = False
        ' NEU is set before Text_Check so that the call receives the new-record state.
        NEU = True
        Text_Check(Me.Controls, NEU) 'für die TextChanged Events
        ' Puts the cursor in the first address field so typing can start immediately.
        txtAnrede.Focus()

    End Sub

    ''' <summary>
    ''' Single handler for all listed toolbar buttons. It picks the action from the sender's Name,
    ''' and a name without a matching Case does nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSDown.Click, TSUp.Click, _
    TSExcel.Click, TSFirst.Click, TSBack.Click, TSNext.Click, TSLast.Click, _
    TSEinstellung.Click, TSInternet.Click, TSHelp.Click, TSExit.Click, TSPrint.Click
        ' sender is typed Object, so .name is resolved at run time through late binding.
        Select Case sender.name

            Case "TSNeu"
                Textfelder_leeren()

            Case "TSSave"
                Neue_Adresse_anlegen()

            Case "TSCancel"
                Adresse_löschen()

            Case "TSUp"
                ' Shrinks the address grid to a fixed height of 240 pixels.
                DGVAdressen.Height = 240

            Case "TSDown"
                ' Grows the grid to the form height minus two status-strip heights and a 50-pixel
                ' margin. For example, a 700-pixel form with a 22-pixel strip gives 700 - 22 - 22
                ' - 50 = 606.
                DGVAdressen.Height = Me.Height - StatusStrip1.Height - _
                         StatusStrip1.Height - 50

            Case "TSExcel"
                Excel_Ausgabe()

            Case "TSPrint"
                Drucken_Adressen()

            Case "TSFirst"
                ' The four navigation buttons move the current position of the binding source, and
                ' controls bound to it follow the new record.
                BindingSourceAdressen.MoveFirst()

            Case "TSBack"
                BindingSourceAdressen.MovePrevious()

            Case "TSNext"
                BindingSourceAdressen.MoveNext()

            Case "TSLast"
                BindingSourceAdressen.MoveLast()

            Case "TSInternet"
                ' Process.Start hands the web address to the system's default handler.
                Process.Start("http://www.bee-tools.example")

            Case "TSEinstellung"
                My.Forms.frmEinstellungen.Show()

            Case "TSHelp"
                Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Builds eight empty-captioned parent items and nine named entries that are added to the
    ''' TSListen drop-down. Each entry reuses its parent's name (Click1 to Click8), so it reaches
    ''' the same branch in ContextMenu_Click. The ninth, Click9, is placed under the eighth parent.
    ''' </summary>
    Public Sub CreateKontextMenu()
        Dim myitem As ToolStripMenuItem = CreateMenuItem("", "Click1")
        Dim myitem2 As ToolStripMenuItem = CreateMenuItem("", "Click2")
        Dim myitem3 As ToolStripMenuItem = CreateMenuItem("", "Click3")
        Dim myitem4 As ToolStripMenuItem = CreateMenuItem("", "Click4")
        Dim myitem5 As ToolStripMenuItem = CreateMenuItem("", "Click5")
        Dim myitem6 As ToolStripMenuItem = CreateMenuItem("", "Click6")
        Dim myitem7 As ToolStripMenuItem = CreateMenuItem("", "Click7")
        Dim myitem8 As ToolStripMenuItem = CreateMenuItem("", "Click8")

        ' The parent captions are empty, so each entry reads as the term followed by a single
        ' space, for example "privat ".
        Dim subitem1 As ToolStripMenuItem = CreateMenuItem(Terms.GetTerm("privat") & " " & myitem.Text, "Click1")
        AddSubItem(myitem, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("andere") & " " & myitem2.Text, "Click2")
        AddSubItem(myitem2, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("lieferanten") & " " & myitem3.Text, "Click3")
        AddSubItem(myitem3, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("Kunde") & " " & myitem4.Text, "Click4")
        AddSubItem(myitem4, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("zuechter") & " " & myitem5.Text, "Click5")
        AddSubItem(myitem5, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("veterinär") & " " & myitem6.Text, "Click6")
        AddSubItem(myitem6, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("landesverband") & " " & myitem7.Text, "Click7")
        AddSubItem(myitem7, subitem1)
        ' Unlike the other entries, this caption is fixed text and is not taken from
        ' Terms.GetTerm.
        subitem1 = CreateMenuItem("Inspektor " & myitem8.Text, "Click8")
        AddSubItem(myitem8, subitem1)
        subitem1 = CreateMenuItem(Terms.GetTerm("alle") & " " & myitem8.Text, "Click9")
        AddSubItem(myitem8, subitem1)

        myMenu.Items.Add(myitem)
        myMenu.Items.Add(New ToolStripSeparator)
        myMenu.Items.Add(myitem2)

    End Sub

    ''' <summary>
    ''' Every item built here is wired to ContextMenu_Click through the constructor, and its name is
    ''' what ContextMenu_Click switches on. With the default empty name, a click matches no Case and
    ''' does nothing.
    ''' </summary>
    Private Function CreateMenuItem(ByVal text As String, Optional ByVal name As String = "") As ToolStripMenuItem
        Dim handler As EventHandler = AddressOf ContextMenu_Click
        Return New ToolStripMenuItem(text, Nothing, handler, name)
    End Function

    ''' <summary>
    ''' Places the entry in TSListen's drop-down rather than under owner, then detaches
    ''' ContextMenu_Click from owner. After that, clicking owner no longer triggers a grid reload.
    ''' </summary>
    Private Sub AddSubItem(ByVal owner As ToolStripMenuItem, ByVal item As ToolStripMenuItem)
        Me.TSListen.DropDownItems.Add(item)
        RemoveHandler owner.Click, AddressOf ContextMenu_Click
    End Sub

    Private Sub ContextMenu_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' CType throws InvalidCastException if a sender other than a ToolStripMenuItem is wired to
        ' this handler.
        Dim mymenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        ' Each category case calls FillDGVAdressen with the column name and "True", then stores
        ' the equivalent query text, "column<>0", in AuswahlSQL. The grid fill and the stored
        ' query therefore always describe the same selection.
        Select Case mymenu.Name
            Case "Click1"
                FillDGVAdressen("Adressen", "Privat", "True", True)
                AuswahlSQL = "Select * from Adressen Where Privat<>0"

            Case "Click2"
                FillDGVAdressen("Adressen", "Andere", "True", True)
                AuswahlSQL = "Select * from Adressen Where Andere<>0"

            Case "Click3"
                FillDGVAdressen("Adressen", "Lieferant", "True", True)
                AuswahlSQL = "Select * from Adressen Where Lieferant<>0"

            Case "Click4"
                FillDGVAdressen("Adressen", "Kunde", "True", True)
                AuswahlSQL = "Select * from Adressen Where Kunde<>0"

            Case "Click5"
                FillDGVAdressen("Adressen", "züchter", "True", True)
                AuswahlSQL = "Select * from Adressen Where züchter<>0"

            Case "Click6"
                FillDGVAdressen("Adressen", "Veterinär", "True", True)
                AuswahlSQL = "Select * from Adressen Where Veterinär<>0"

            Case "Click7"
                FillDGVAdressen("Adressen", "Landesverb", "True", True)
                AuswahlSQL = "Select * from Adressen Where Landesverb<>0"

            Case "Click8"
                ' CStr(True) yields "True", the same argument the other cases pass as a literal.
                FillDGVAdressen("Adressen", "Bieneninspektor", CStr(True), True)
                AuswahlSQL = "Select * from Adressen Where Bieneninspektor<>0"

            Case "Click9"
                ' Passes an empty column name, ClickID as text and False, and pairs this with an
                ' unfiltered query on all addresses.
                FillDGVAdressen("Adressen", "", CStr(ClickID), False)
                AuswahlSQL = "Select * from Adressen"
        End Select

    End Sub

    ''' <summary>
    ''' Sets each toolbar button's caption and tooltip from the term lookup. Every tooltip is
    ''' ToolInfo, then the term, then a line feed (Chr(10)) and a trailing space.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("tippNeu") & Chr(10) & " "
        TSNeu.Text = Terms.GetTerm("Neu")

        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & Chr(10) & " "
        TSSave.Text = Terms.GetTerm("save")

        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & Chr(10) & " "
        TSCancel.Text = Terms.GetTerm("delete")

        TSUp.ToolTipText = ToolInfo & Terms.GetTerm("anzeigeklein") & Chr(10) & " "
        TSUp.Text = Terms.GetTerm("klein")

        TSDown.ToolTipText = ToolInfo & Terms.GetTerm("anzeigegross") & Chr(10) & " "
        TSDown.Text = Terms.GetTerm("gross")

        ' The Excel button uses the same term for its tooltip and its caption, as do the print and
        ' options buttons below.
        TSExcel.ToolTipText = ToolInfo & Terms.GetTerm("excel") & Chr(10) & " "

        TSExcel.Text = Terms.GetTerm("excel")

        TSPrint.ToolTipText = ToolInfo & Terms.GetTerm("print") & Chr(10) & " "
        TSPrint.Text = Terms.GetTerm("print")

        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & Chr(10) & " "
        TSFirst.Text = Terms.GetTerm("first")

        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & Chr(10) & " "
        TSBack.Text = Terms.GetTerm("Back")

        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & Chr(10) & " "
        TSNext.Text = Terms.GetTerm("Next")

        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & Chr(10) & " "
        TSLast.Text = Terms.GetTerm("Last")

        TSEinstellung.ToolTipText = ToolInfo & Terms.GetTerm("optionen") & Chr(10) & " "
        TSEinstellung.Text = Terms.GetTerm("optionen")

        TSInternet.ToolTipText = ToolInfo & Terms.GetTerm("tippInternet") & Chr(10) & " "
        TSInternet.Text = Terms.GetTerm("internet")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & Chr(10) & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & Chr(10) & " "
        TSExit.Text = Terms.GetTerm("exit")

    End Sub

End Class
