' Runs the first page of the licence order: the buyer picks extra modules and a delivery method,
' enters an address and e-mail, and moves on to the second order page. Each checkbox and radio
' handler recomputes the price and the shared Version string through Endpreis_zeigen. When
' UpgradeThisVersion is set, the address comes from sevLock_GetUserData and is locked, the base
' price drops to zero, and modules already in MeineVersion are hidden. Weiter writes the address
' to row 1 of MyAdress, hides this page and shows frmBestellung1 modally.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions


Public Class frmBestellung
    ''' <summary>
    ''' Built from the shared connection string when the form is constructed.
    ''' </summary>
    Dim conn As New OleDbConnection(mCnnStr)
    Public WithEvents mTA As clsDbIO.clsTableAdapter


    '===================================================================================
    Private Sub frmBestellung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are loaded first so the later handlers only change prices and visibility.
        Set_Labels()
        ' Stays disabled until the e-mail text matches the check in txtEMail_TextChanged.
        btnweiter.Enabled = False
        Version = "Basis"
        lblPriceCD.Visible = True
        lblpriceMail.Visible = True
        lblpriceMail.Text = "49,00 €"
        lblPriceCD.Text = "59,00 €"
        lblmodulpreisApp.Text = "+   16,00 €"
        lblmodulpreisauftrag.Text = "+   15,00 €"
        lblmodulpreiszucht.Text = "+   30,00 €"
        lblmodulpreisbasis.Text = "49,00 €"
        ' Shared Preis starts at the base price; Endpreis_zeigen works from its own local total
        ' instead.
        Preis = 49
        chkAuftrag.Checked = False
        chkZucht.Checked = False
        ' Fills both delivery price labels; in an upgrade the block below then clears them again.
        Endpreis_zeigen()

        ' In an upgrade the address is taken from the existing licence data and cannot be edited.
        If UpgradeThisVersion Then
            btnVersionen.Enabled = False
            ' sevLock_GetUserData indices 0 to 4 fill first name, name, street, postcode and city
            ' in that order.
            txtVorname.Text = sevLock_GetUserData(0)
            txtVorname.Enabled = False
            txtName.Text = sevLock_GetUserData(1)
            txtName.Enabled = False
            txtStrasse.Text = sevLock_GetUserData(2)
            txtStrasse.Enabled = False
            txtPlz.Text = sevLock_GetUserData(3)
            txtPlz.Enabled = False
            txtOrt.Text = sevLock_GetUserData(4)
            txtOrt.Enabled = False

            ' The "+" prefix is dropped because in an upgrade each module is priced on its own,
            ' with no base price.
            lblmodulpreisApp.Text = "16,00 €"
            lblmodulpreisauftrag.Text = "15,00 €"
            lblmodulpreiszucht.Text = "30,00 €"
            lblmodulpreisbasis.Text = ""

            lblpriceMail.Text = ""
            lblPriceCD.Text = ""
            ' Clears the total that Endpreis_zeigen filled above; it reappears on the next
            ' checkbox or radio change.
            lblEndpreis.Text = ""

            Dim x As String = MeineVersion

            ' MeineVersion decides which modules can still be ordered; a module already owned has
            ' its checkbox and price hidden.
            If MeineVersion = "Basis" Then
                chkAuftrag.Visible = True
                chkZucht.Visible = True
            End If

            If MeineVersion = "Basis+Auftrag" Then
                chkAuftrag.Visible = False
                lblmodulpreisauftrag.Visible = False
                chkZucht.Visible = True
                lblmodulpreiszucht.Visible = True
            End If

            If MeineVersion = "Basis+Zucht" Then
                chkAuftrag.Visible = True
                lblmodulpreisauftrag.Visible = True
                chkZucht.Visible = False
                lblmodulpreiszucht.Visible = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Captions come from Terms lookups by key, so they follow the selected language; the e-mail
    ''' tooltip is fixed German text.
    ''' </summary>
    Private Sub Set_Labels()
        Me.Text = Terms.GetMenuCaption("mnuorderseite1") 'Bestellung Seite 1
        lblVorname.Text = Terms.GetTerm("Vorname")
        lblName.Text = Terms.GetTerm("Name")
        lblStrasse.Text = Terms.GetTerm("Strasse")
        lblPlz.Text = Terms.GetTerm("Plz")
        lblOrt.Text = Terms.GetTerm("Ort")
        lblGesamtpreis.Text = Terms.GetTerm("gesamtpreis")
        lblUserKEy.Text = "Key " & Terms.GetTerm("vorversion")

        lblBasismodul.Text = Terms.GetTerm("basismodul")
        chkAuftrag.Text = Terms.GetTerm("auftragsmodul")
        chkZucht.Text = Terms.GetTerm("zuchtmodul")

        btnBeenden.Text = Terms.GetTerm("exit")
        btnweiter.Text = Terms.GetTerm("weiter")
        btnVersionen.Text = Terms.GetTerm("versionsaenderung")

        radioByMail.Text = Terms.GetMessage("msgkeybymail")
        radioCD.Text = Terms.GetMessage("msgkeybymailandcd")

        ToolTip1.SetToolTip(Me.txtEMail, "E-Mail muss ausgefüllt sein, dann geht es weiter !")
        ToolTip1.SetToolTip(Me.txtUserKey, Terms.GetMessage("msgkeywirdgeprueft"))
        ToolTip1.SetToolTip(Me.lblUserKEy, Terms.GetMessage("msgkeywirdgeprueft"))

    End Sub
    Private Sub chkAuftrag_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAuftrag.CheckedChanged
        ' The Version set here is replaced by Endpreis_zeigen whenever a module box is checked,
        ' or, outside an upgrade, when none is.
        Preise_prüfen_auf_ein_aus()
        Version = "Basis+Auftrag"
        lblPriceCD.Visible = True
        lblpriceMail.Visible = True
        Endpreis_zeigen()
    End Sub
    ''' <summary>
    ''' Bound to Click rather than CheckedChanged, so it runs only on user clicks, not when Checked
    ''' is set in code.
    ''' </summary>
    Private Sub chkApp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkApp.Click
        Preise_prüfen_auf_ein_aus()
        Version = "App-Einlesemodul"
        lblPriceCD.Visible = True
        lblpriceMail.Visible = True
        Endpreis_zeigen()

        ' The warning appears only when the box has just been checked, not when it is cleared.
        If chkApp.CheckState = CheckState.Checked Then

            msg = Terms.GetTerm("apptext") + vbLf + Terms.GetTerm("apptextStore")
            msgTopp = Terms.GetTerm("achtung")

            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    Private Sub chkZucht_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkZucht.CheckedChanged
        Preise_prüfen_auf_ein_aus()
        Version = "Zucht"
        lblPriceCD.Visible = True
        lblpriceMail.Visible = True
        Endpreis_zeigen()
    End Sub

    ''' <summary>
    ''' Each module price label is shown only while its checkbox is checked; the base price label is
    ''' always shown.
    ''' </summary>
    Private Sub Preise_prüfen_auf_ein_aus()
        lblmodulpreisbasis.Visible = True
        If chkZucht.CheckState = CheckState.Unchecked Then
            lblmodulpreiszucht.Visible = False
        Else
            lblmodulpreiszucht.Visible = True
        End If

        If chkAuftrag.CheckState = CheckState.Unchecked Then
            lblmodulpreisauftrag.Visible = False
        Else
            lblmodulpreisauftrag.Visible = True
        End If

        If chkApp.CheckState = CheckState.Unchecked Then
            lblmodulpreisApp.Visible = False
        Else
            lblmodulpreisApp.Visible = True
        End If

        Endpreis_zeigen()
    End Sub

    ''' <summary>
    ''' Hides the base, Zucht and Auftrag price labels; the App label keeps its state.
    ''' </summary>
    Private Sub Preise_wegschalten()
        lblmodulpreisbasis.Visible = False
        lblmodulpreiszucht.Visible = False
        lblmodulpreisauftrag.Visible = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unchecking as well, so Versand is assigned even when this button is
    ''' being cleared.
    ''' </summary>
    Private Sub radioByMail_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles radioByMail.CheckedChanged
        Versand = "Freischalt-Key per E-Mai"
        Endpreis_zeigen()
    End Sub

    Private Sub radioCD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioCD.CheckedChanged
        Versand = "Freischalt-Key per E-Mail und CD per Post"
        Endpreis_zeigen()
    End Sub

    ''' <summary>
    ''' Resets the label texts, but Endpreis_zeigen recomputes from the checkboxes, so any checked
    ''' module overwrites them again.
    ''' </summary>
    Private Sub lblBasismodul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBasismodul.Click
        Version = "Basis"
        lblpriceMail.Text = "49,00 €"
        lblPriceCD.Text = "59,00 €"
        lblmodulpreisbasis.Visible = True
        Dim basispreis As Single = 49.0
        Endpreis_zeigen()
    End Sub

    ''' <summary>
    ''' Works out the total from the checkboxes and writes it to the mail, CD and end price labels.
    ''' </summary>
    Private Sub Endpreis_zeigen()
        Dim basispreis As Single = 49.0
        Dim auftragspreis As Single = 15.0
        Dim zuchtpreis As Single = 30.0
        Dim appPreis As Single = 16
        Dim Preis1 As Single = 0
        ' In an upgrade only the modules are charged, so with Zucht alone the total is 0 + 30 =
        ' 30.
        If UpgradeThisVersion Then  'nur die Keygeneration
            basispreis = 0.0
        End If


        ' The blocks run in order and each match overwrites Preis1 and Version, so the last one
        ' whose condition holds wins. For example, with Zucht and App checked the Zucht block
        ' gives 79 and the Zucht+App block then gives 95.
        If chkApp.Checked Then
            Preis1 = basispreis + appPreis
            Version = "Version = Basis+AppEinlesemodul"
        End If

        If chkAuftrag.Checked Then
            Preis1 = basispreis + auftragspreis
            Version = "Version = Basis+Auftrag"
        End If

        If chkAuftrag.Checked And chkApp.Checked And chkApp.Checked Then
            Preis1 = basispreis + auftragspreis + appPreis
            Version = "Version = Basis+Auftrag+AppEinlesemodul"
        End If

        If chkZucht.Checked Then
            Preis1 = basispreis + zuchtpreis
            Version = "Version = Basis+Zucht"
        End If

        If chkZucht.Checked And chkAuftrag.Checked Then
            Preis1 = basispreis + zuchtpreis + auftragspreis
            Version = "Version = Vollversion"
        End If


        If chkZucht.Checked And chkApp.Checked Then
            Preis1 = basispreis + zuchtpreis + appPreis
            Version = "Version = Basis+Zucht+AppEinlesemodul"
        End If

        ' All three modules give 49 + 30 + 15 + 16 = 110, shown as "110,00 €" by mail and "120,00
        ' €" with CD.
        If chkZucht.Checked And chkAuftrag.Checked And chkApp.Checked Then
            Preis1 = basispreis + zuchtpreis + auftragspreis
            Version = "Version = Vollversion+AppEinlesemodul"
            Preis1 = basispreis + zuchtpreis + auftragspreis + appPreis
        End If


        ' With nothing checked, a new order falls back to the plain base price; an upgrade keeps
        ' Preis1 at 0.
        If Not UpgradeThisVersion Then
            If Not chkZucht.Checked And Not chkAuftrag.Checked And Not chkApp.Checked Then
                Version = "Basis"
                Preis1 = 49
            End If

        End If



        ' All prices are whole numbers, so ",00 €" is appended as text; CD delivery adds a flat
        ' 10, for example 80 gives "90,00 €".
        lblpriceMail.Text = CStr(Preis1) & ",00 €"
        lblPriceCD.Text = CStr(Preis1 + 10) & ",00 €"
        ' If neither radio button is checked, lblEndpreis keeps its earlier text.
        If radioByMail.Checked = True Then
            lblEndpreis.Text = lblpriceMail.Text
        End If

        If radioCD.Checked = True Then
            lblEndpreis.Text = lblPriceCD.Text
        End If

    End Sub

    Private Sub txtEMail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEMail.TextChanged
        Dim txtAddressMail As Control
        txtAddressMail = CType(sender, Control)
        Dim r As New Regex("\S+@\S+\.\S+")
        If r.IsMatch(txtAddressMail.Text) Then

            'it's an email address
            ErrorProvider1.SetError(txtAddressMail, String.Empty)
            btnweiter.Enabled = True
        Else
            'it's not an email address
            ErrorProvider1.SetError(txtAddressMail, Terms.GetTerm("keinegültigeemail"))
            btnweiter.Enabled = False
        End If
    End Sub

    Private Sub btnweiter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweiter.Click
        ' Takes the first seven characters, so "Version = Basis+Zucht" gives "Version" and "Basis"
        ' stays "Basis".
        Dim kurzVersion As String = Mid(Version, 1, 7)

        If UpgradeThisVersion Then
            kurzVersion = "Upgrade"
        End If


        ' The address row is written only when both first name and name hold text.
        If txtVorname.Text > "" And txtName.Text > "" Then
            Updaten_MyAdress()

        End If

        ' Re-enables Weiter only when all five required fields are filled.
        If txtVorname.Text > "" And txtName.Text > "" And txtPlz.Text > "" And txtOrt.Text > "" And txtEMail.Text > "" Then
            btnweiter.Enabled = True
        End If


        ' Page one is hidden, not closed, so page two can return to it; ShowDialog blocks until
        ' page two ends.
        Me.Hide()
        frmBestellung1.ShowDialog()
        ' Mono: page 2 hidden by Zurück (not closed) leaves this page disabled when its modal loop ends; a page 1
        ' still hidden after page 2 (sent or cancelled) does not end its own modal loop, so it is closed here.
        Me.Enabled = True
        If Not Me.Visible Then Me.Close()


    End Sub

    ''' <summary>
    ''' Always overwrites the single row with ID 1 in MyAdress. Single quotes are doubled so that
    ''' text such as "l'Ort" stays inside its SQL literal.
    ''' </summary>
    Private Sub Updaten_MyAdress()
        MerkID = 1
        SQL = "UPDATE MyAdress SET ID= '" & CStr(MerkID) & "',Vorname= '" & Replace(txtVorname.Text, "'", "''") & "',Name1= '" & Replace(txtName.Text, "'", "''") & "',Strasse= '" & Replace(txtStrasse.Text, "'", "''") & "',Plz= '" & Replace(txtPlz.Text, "'", "''") & "',Ort= '" & Replace(txtOrt.Text, "'", "''") & "' WHERE ID = " & CStr(MerkID)
        Debug.Print(SQL)
        Call execNQuery(SQL)
    End Sub

    ''' <summary>
    ''' Closing the form also raises FormClosing, which calls CloseMyConnect again.
    ''' </summary>
    Private Sub btnBeenden_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBeenden.Click
        modConnect.CloseMyConnect()
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVersionen.Click
        frmVersionen.ShowDialog()
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("bestellung.htm")
    End Sub

    ''' <summary>
    ''' Dividing KeyData by 65536 moves the modifier bits down, giving 1 for Shift, 2 for Control
    ''' and 4 for Alt.
    ''' </summary>
    Private Sub frmBestellung_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ 65536)

        ' F1 opens the same help topic as Hilfe_aufrufen.
        If KeyCode = Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("bestellung.htm")
        End If

    End Sub
 
    ''' <summary>
    ''' Closes the shared connection however the form is closed, including through the title bar.
    ''' </summary>
    Private Sub frmBestellung_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        modConnect.CloseMyConnect()

    End Sub
    Private Sub lblBasismodul_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBasismodul.MouseHover
        lblBasismodul.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens the price page in the default browser through the shell.
    ''' </summary>
    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://www.beispiel.example/joomla/index.php/de/preise-d")

    End Sub
End Class
