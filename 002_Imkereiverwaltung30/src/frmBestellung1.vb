' Runs the second step of a licence order. The customer chooses between sending the order by
' e-mail and printing it for posting, and must tick a legally binding confirmation first. All
' order data is read from the text boxes and price label of the default frmBestellung instance, so
' that form must stay alive while this one is open. Sending mails the order, then
' Und_Retour_Meldung mails a confirmation with bank details to the customer and closes the form,
' and a partner page may open depending on the price. Printing shows a preview whose single page
' PrintDocument1_PrintPage draws, and module values such as Version, Vari, Vari2, Vari3, Vari4,
' msg and msgTopp are used throughout.
Imports System.Windows.Forms.Control
Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class frmBestellung1
    ''' <summary>
    ''' Order text built in btnVersenden_Click and embedded again in the confirmation mail, so it
    ''' must be filled before Und_Retour_Meldung runs.
    ''' </summary>
    Dim MessageText As String
    Dim MessageText2 As String
    ''' <summary>
    ''' Price parsed with Val in the constructor, so a label such as "49 €" gives 49 and non-numeric
    ''' text gives 0.
    ''' </summary>
    Dim Preis As Single
    Dim myWebClient As Net.WebClient

    Private Sub frmBestellung1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetMenuCaption("mnuorderseite2")
        ' Mail is the default mode, so sending starts enabled and printing disabled until the
        ' print option is chosen.
        RadioButton_Mail.Checked = True
        btnVersenden.Enabled = True
        btnPrint.Enabled = False
        pBar1.Visible = False

        Set_Labels()
        ' Copied from the previous form's label, which therefore must still exist when this form
        ' loads.
        lblEndpreis.Text = frmBestellung.lblEndpreis.Text

        Call Internetverbindungstest()
        lblVersion.Text = Version
    End Sub
    Private Sub Internetverbindungstest()
        ' A True result is handled as "no connection" and shows image 1 with the no-internet
        ' tooltip, while False shows image 0; RadioButton_Mail_Click and btnVersenden_Click read
        ' the result the same way.
        If TestInternetConnection(False) = True Then
            PictureBox1.Image = ImageList1.Images.Item(1)
            ToolTip1.SetToolTip(PictureBox1, Terms.GetMessage("msgkeininternet"))
        Else
            PictureBox1.Image = ImageList1.Images.Item(0)
            ToolTip1.SetToolTip(PictureBox1, Terms.GetTerm("Internetok"))
        End If
    End Sub
    Private Sub Set_Labels()
        CheckBox1.Text = Terms.GetMessage("msgrechtswirksam")
        btnEnd.Text = Terms.GetTerm("exit")
        btnBack.Text = Terms.GetTerm("back")
        btnPrint.Text = Terms.GetTerm("print")
        btnVersenden.Text = Terms.GetTerm("mailsenden")

        RadioButton_Mail.Text = Terms.GetMessage("msgsendbymail")
        RadioButton_Print.Text = Terms.GetMessage("msgprintbypost")
        GroupBoxRechnung.Text = Terms.GetTerm("rechnung")
        radioYes.Text = Terms.GetTerm("ja")
        radioNo.Text = Terms.GetTerm("nein")

    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Hiding instead of closing keeps this instance and its choices for when the user comes
        ' forward again.
        Me.Hide()
        frmBestellung.Show()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Drucken_Bestellung()
    End Sub
    Private Sub Drucken_Bestellung()
        With PrintPreviewDialog1
            ' Preview and print share PrintDocument1, so the same PrintPage handler draws both.
            .Document = PrintDocument1 'Wire printer to preview dialog
            .Document.DefaultPageSettings.Landscape = False
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.Print() 'Print report if user wants
            End If
        End With
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fnt As Font
        Dim today As String
        ' Running vertical position: lines add 20 and section gaps add 50 or 100, so the sender
        ' block spans 200 to 260 and the order heading sits at 360.
        Dim Y As Single = 200

        fnt = New Font("Arial", 12, FontStyle.Regular)
        ' Assigning a Date to a String formats it with the current culture's short date pattern.
        today = Date.Today

        ' HasMorePages is never set, so everything is laid out on one page.
        Using g As Graphics = e.Graphics

            g.DrawString("Imkerei", fnt, Brushes.Black, 50, Y)
            Y += 20
            g.DrawString("Prinorex Draranix", fnt, Brushes.Black, 50, Y)
            Y += 20
            g.DrawString("Musterweg 1", fnt, Brushes.Black, 50, Y)
            Y += 20
            g.DrawString("12345", fnt, Brushes.Black, 50, Y)
            g.DrawString("Musterstadt", fnt, Brushes.Black, 150, Y)
            Y += 100
            g.DrawString(Terms.GetMessage("msgorder") & vbCrLf, fnt, Brushes.Black, 50, Y)
            g.DrawString(Terms.GetTerm("Datum") & " : " & today, fnt, Brushes.Black, 600, Y)
            Y += 100
            g.DrawString("1 Stück Lizenz Imkereiverwaltung 3.0 ", fnt, Brushes.Black, 50, Y)
            Y += 50
            g.DrawString(Terms.GetTerm("zumpreis") & " " & frmBestellung.lblEndpreis.Text, fnt, Brushes.Black, 50, Y)
            Y += 50
            g.DrawString("Version", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & Version, fnt, Brushes.Black, 250, Y)
            Y += 20
            g.DrawString("Versand", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & Versand, fnt, Brushes.Black, 250, Y)
            Y += 100
            g.DrawString("Vorname", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & frmBestellung.txtVorname.Text, fnt, Brushes.Black, 250, Y)
            Y += 20
            g.DrawString("Name", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & frmBestellung.txtName.Text, fnt, Brushes.Black, 250, Y)
            Y += 20
            g.DrawString("Strasse", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & frmBestellung.txtStrasse.Text, fnt, Brushes.Black, 250, Y)
            Y += 20
            g.DrawString("Plz", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & frmBestellung.txtPlz.Text, fnt, Brushes.Black, 250, Y)
            Y += 20
            g.DrawString("Ort", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & frmBestellung.txtOrt.Text, fnt, Brushes.Black, 250, Y)
            Y += 20
            g.DrawString("E-Mail", fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & frmBestellung.txtEMail.Text, fnt, Brushes.Black, 250, Y)
            Y += 20

            Y += 100
            ' A rule of 100 underscores starting at x 40, slightly left of the text column at 50.
            g.DrawString(StrDup(100, "_"), fnt, Brushes.Black, 40, Y)

            g.DrawString(Terms.GetMessage("msglizenzgebuehr"), fnt, Brushes.Black, 50, Y)
            Y += 20
            g.DrawString(Terms.GetTerm("konto"), fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & meinkotno, fnt, Brushes.Black, 150, Y)
            Y += 20
            g.DrawString(Terms.GetTerm("bank"), fnt, Brushes.Black, 50, Y)
            g.DrawString(": " & meinkotnoksk, fnt, Brushes.Black, 150, Y)
            Y += 20
            g.DrawString(Terms.GetTerm("blz"), fnt, Brushes.Black, 50, Y)
            g.DrawString(": 00000000", fnt, Brushes.Black, 150, Y)
            Y += 20
            g.DrawString(Terms.GetTerm("kontoinhaber"), fnt, Brushes.Black, 50, Y)
            g.DrawString(": Prinorex Draranix", fnt, Brushes.Black, 150, Y)
            Y += 20
            g.DrawString("BIC", fnt, Brushes.Black, 50, Y)
            g.DrawString(": XXXXDEXXXXX", fnt, Brushes.Black, 150, Y)
            Y += 20
            g.DrawString("IBAN ", fnt, Brushes.Black, 50, Y)
            g.DrawString(":  DE 00 000 000 00 0000 0000 00", fnt, Brushes.Black, 150, Y)

            Y += 20
            g.DrawString(Terms.GetMessage("msgdanke"), fnt, Brushes.Black, 50, Y)
            Y += 20
            g.DrawString(StrDup(100, "_"), fnt, Brushes.Black, 40, Y)
        End Using
        ' The font is created per page in this handler and released here each time.
        fnt.Dispose()
    End Sub
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' The preceding forms are closed first, then the warning is shown, and schließen finally
        ' closes this form.
        frmBestellung.Close()
        frmVersionen.Close()
        msg = Terms.GetMessage("msgschade") & vbCrLf & Terms.GetMessage("msgwiederholen") & " !"
        msgTopp = Terms.GetMessage("msgbestellungabgebrochen")
        MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Call schließen()
    End Sub

    Private Sub RadioButton_Mail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Mail.Click
        RadioButton_Mail.Checked = True
        RadioButton_Print.Checked = False
        btnVersenden.Enabled = True
        btnPrint.Enabled = False

        ' Even in mail mode the send button is disabled again, with the no-internet tooltip, when
        ' the test reports True.
        If TestInternetConnection(False) = True Then
            btnVersenden.Enabled = False
            ToolTip1.SetToolTip(btnVersenden, Terms.GetMessage("msgkeininternet"))
        End If
    End Sub

    Private Sub RadioButton_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Print.Click
        RadioButton_Print.Checked = True
        RadioButton_Mail.Checked = False
        ' The radio buttons are set by hand in both click handlers, and print mode always disables
        ' sending.
        btnVersenden.Enabled = False
        btnPrint.Enabled = True
    End Sub

    Private Sub btnVersenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVersenden.Click
        Dim URL As String
        Dim a As Integer
        Dim Absender As String
        Dim Empfänger As String
        Dim text As String
        ' If the confirmation box is unticked, sending stops. Answering Yes ticks the box but
        ' still exits, so the user must click send again, and answering No leaves it unticked.
        If CheckBox1.CheckState = CheckState.Unchecked Then
            msgTopp = Terms.GetTerm("achtung")
            msg = Terms.GetTerm("bestätigen") & " : " & vbLf & vbLf & Terms.GetMessage("msgrechtswirksam")
            If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            Else : CheckBox1.CheckState = CheckState.Checked
            End If
            Exit Sub
        End If

        ' Connectivity is checked again at send time because it may have changed since the mode
        ' was chosen.
        If TestInternetConnection(False) = True Then
            btnVersenden.Enabled = False
            ToolTip1.SetToolTip(btnVersenden, Terms.GetMessage("msgkeininternet"))
            Exit Sub
        End If

        Dim adr As String = frmBestellung.txtEMail.Text

        ' End and Print stay disabled from here on, including after a failed send.
        btnEnd.Enabled = False
        btnPrint.Enabled = False

        text = ""
        ' The invoice request line is only added when radioYes is checked, and otherwise the body
        ' ends with an empty string.
        If radioYes.Checked = True Then
            text = "Bitte Rechnung !"
        Else : text = ""
        End If

        MessageText = Terms.GetMessage("msgorder") & _
        vbCrLf & Terms.GetTerm("von") & vbCrLf & _
        frmBestellung.txtVorname.Text & vbCrLf & _
        frmBestellung.txtName.Text & vbCrLf & _
        frmBestellung.txtStrasse.Text & vbCrLf & _
        frmBestellung.txtPlz.Text & " " & frmBestellung.txtOrt.Text & vbCrLf & vbCrLf & _
        "Mail : " & adr & vbCrLf & vbCrLf & _
        Version & " " & Terms.GetTerm("zumpreis") & " " & _
        frmBestellung.lblEndpreis.Text & vbCrLf & _
        text

        ' When CD delivery was chosen on the previous form, its caption is appended as the last
        ' line.
        If frmBestellung.radioCD.Checked = True Then MessageText = MessageText & vbCrLf & frmBestellung.radioCD.Text

        ' Sender is the first 18 characters of ImkiVerw, lower-cased, followed by Vari3. The
        ' recipient puts the first 17 characters of that sender between a fixed local part and
        ' ".de".
        Absender = LCase(Mid(ImkiVerw, 1, 18)) & Vari3
        Empfänger = "bestellung@" & LCase(Mid(Absender, 1, 17)) & ".de"

        Try
            Dim ms As New MailMessage
            ms.From = New MailAddress(Absender)
            ms.To.Add(Empfänger)
            ms.Subject = Terms.GetMessage("msgorder")
            ms.Body = MessageText

            mmaypw = Vari

            ' Server Vari2, port 25 with SSL, and credentials Vari4 with Vari (through mmaypw).
            ' Send runs synchronously and blocks the form until it returns.
            Dim _smtp As New System.Net.Mail.SmtpClient(Vari2)
            _smtp.Port = 25
            _smtp.EnableSsl = True
            _smtp.Credentials = New System.Net.NetworkCredential(Vari4, mmaypw)
            _smtp.Send(ms)
            ' The bar only appears after Send has already returned, so it shows no real mail
            ' progress.
            Progress()
            btnVersenden.Enabled = False
            pBar1.Visible = False

            _smtp.UseDefaultCredentials = False
            ' The confirmation is only sent after the order mail succeeded. Any exception jumps to
            ' the Catch, which shows a generic warning without the error details.
            Call Und_Retour_Meldung()
 
        Catch ex As Exception

            msg = Terms.GetTerm("hinweis")
            msgTopp = Terms.GetMessage("msgError")
            Dim res = MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' Runs whether or not the mail succeeded. Val reads the leading number, so "49,00 €" gives
        ' 49 and opens partner_49.php in the default browser, while a price not listed, such as
        ' 20, opens nothing.
        a = Val(frmBestellung.lblEndpreis.Text)
        URL = "http://www.belnenex.example/partner/umleitungen/partner_"
        Select Case a
            Case 10
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 15
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 16
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 30
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 49
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 64
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 65
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 79
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 80
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 94
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 95
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 110
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
            Case 120
                URL = URL & a & ".php"
                Call System.Diagnostics.Process.Start(URL)
        End Select
    End Sub
    Private Sub Und_Retour_Meldung()
        Dim Konto As String
        Dim Empfänger As String
        Dim kont As String
        Dim MailServer As String
        Dim Absender As String
        Try
            Dim ms As New MailMessage
            ' The confirmation goes to the customer's address from the previous form, and kont
            ' later reads the same text box.
            Empfänger = frmBestellung.txtEMail.Text
            MailServer = Vari2
            ' Built from elefant as characters 1–11, a literal "0", then characters 12–21, at most
            ' 22 characters. The IBAN line shows up to 23 of them, and the BIC line takes
            ' characters 22–33 of elefant.
            Konto = Mid(elefant, 1, 11) & "0" & Mid(elefant, 12, 10)

            ' Embeds the order text from btnVersenden_Click, followed by the bank block and the
            ' thank-you line.
            MessageText2 = _
            Terms.GetMessage("msgbestellungversandt") & vbCrLf & vbCrLf & _
            MessageText & vbLf & vbCrLf & _
            Terms.GetMessage("msgüberweisen") & vbCrLf & vbCrLf & _
             Terms.GetTerm("konto") & " :  " & kotno & vbCrLf & _
             Terms.GetTerm("bank") & " :  " & meinkotnoksk & vbCrLf & _
             Terms.GetTerm("blz") & " :  " & mybelzet & vbLf & _
             Terms.GetTerm("kontoinhaber") & " : " & meinName & vbLf & _
             Terms.GetTerm("IBAN") & " : " & Mid(Konto, 1, 23) & vbLf & _
             Terms.GetTerm("BIC") & " : " & Mid(elefant, 22, 12) & vbCrLf & vbCrLf & _
             Terms.GetMessage("msgdanke")
            kont = frmBestellung.txtEMail.Text

            Absender = LCase(Mid(ImkiVerw, 1, 18)) & Vari3

            ms.From = New MailAddress(Absender)
            ms.To.Add(kont)
            ms.Subject = Terms.GetTerm("bestellbestaetigung")
            ms.Body = MessageText2

            mmaypw = Vari

            Dim _smtp As New System.Net.Mail.SmtpClient(MailServer)
            _smtp.Port = 25
            _smtp.EnableSsl = True
            _smtp.Credentials = New System.Net.NetworkCredential(Vari4, mmaypw)
            _smtp.Send(ms)
            msg = Terms.GetMessage("msgmailerfolgreich") & vbCr & vbCrLf & _
            Terms.GetMessage("msgkontodaten") & vbCr & _
            Terms.GetMessage("msg3tage") & vbCr & _
            Terms.GetMessage("msgneuerkontakt") & vbCrLf & _
            Terms.GetMessage("msgdanke")

            msgTopp = Terms.GetTerm("hinweis")
            Dim res = MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            _smtp.UseDefaultCredentials = False
        Catch ex As Exception

            msg = Terms.GetTerm("hinweis")
            msgTopp = Terms.GetMessage("msgError")
            Dim res = MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' Runs after both success and failure, so the form always closes once the confirmation
        ' attempt ends.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The range is 1 to 300000 but the loop stops at 100000, so the bar fills to about one third.
    ''' It runs on the UI thread in one go.
    ''' </summary>
    Private Sub Progress(ByVal ParamArray filenames() As String)
        pBar1.Visible = True
        pBar1.ForeColor = Color.DarkOrange
        pBar1.Minimum = 1
        pBar1.Maximum = 300000
        pBar1.Value = 1
        ' Display the ProgressBar by incrementing value by one
        For a As Integer = 1 To 100000
            ' Increment the Progress Bar
            pBar1.Value = a
        Next a
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("bestellung.htm")
    End Sub
  
    Private Sub frmBestellung1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            ' F1 opens the same help topic as Hilfe_aufrufen.
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                HTMLHelp_ShowTopic("bestellung.htm")

        End Select

    End Sub

    Public Sub New()

        MyBase.New()

        ' Reads the price before InitializeComponent, which works because it only uses
        ' frmBestellung and none of this form's controls.
        Preis = Val(frmBestellung.lblEndpreis.Text)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub schließen()
        Me.Close()
    End Sub

    Private Sub frmBestellung1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is never cancelled, whichever path triggers it.
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Bound to Click, not CheckedChanged. Ticking enables both send and print whatever the radio
    ''' selection, and unticking disables both.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.CheckState = CheckState.Checked Then
            btnVersenden.Enabled = True
            btnPrint.Enabled = True
        Else
            btnVersenden.Enabled = False
            btnPrint.Enabled = False
        End If
    End Sub

End Class
