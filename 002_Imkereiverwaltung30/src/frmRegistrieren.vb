' Lets the user enter name, address and an unlock key, checks the key through the sevLock_
' routines and, once it is accepted, stores the user data, writes the address to table MyAdress,
' sends an activation mail and hides the order and register menu entries in frmMain. On load,
' MyAdress is read through a clsDbIO table adapter into hidden bound text boxes, and any non-empty
' values are copied into the editable fields. The register button is enabled only while the key
' text is exactly 27 characters long. When UpgradeThisVersion and BIsReg are both True, the
' address fields and every button except close are disabled.
#Region "Imports"
Imports System.Net.Mail
#End Region

Public Class frmRegistrieren
#Region "Variablendeklaration"
   ''' <summary>
   ''' Table adapter for MyAdress, created by FillDGV; its BindingSource becomes the data source of
   ''' BSMyAdress.
   ''' </summary>
   Public WithEvents mTA As clsDbIO.clsTableAdapter
#End Region
#Region "Forms-Load-Event"
   Private Sub frmRegistrieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Me.Text = GetMenuCaption("mnuregistrieren")
      ' Labels and enabled states are set before the address is loaded, so disabled text boxes
      ' still receive the stored values from FillDGV.
      Call Set_Labels_MyAdress()
      FillDGV("MyAdress", "", "", False)
      ToolTip1.SetToolTip(txtUserName1, "Dein Vorname")
      ToolTip1.SetToolTip(txtUserName2, "Dein Nachname")
      ToolTip1.SetToolTip(txtUserStreet, "Deine Strasse !")
      ToolTip1.SetToolTip(txtUserPostalcode, "Die Postleitzahl deines Wohnortes !")
      ToolTip1.SetToolTip(txtUserCity, "Dein Wohnort !")
      ToolTip1.SetToolTip(ComboVersion, "Wähle die bestellte Version !")
      ToolTip1.SetToolTip(txtUserKey, "Den übersandten Freischalt-Key hier eingeben ! ")
      ' In upgrade mode the version change button stays disabled even when BIsReg is not yet True.
      If UpgradeThisVersion = True Then
         btnVersionen.Enabled = False
      End If
      ' Cleared here; txtUserKey_TextChanged later shows the key length in it.
      StatusLabel1.Text = ""
   End Sub
   Private Sub Set_Labels_MyAdress()
      lblVorname.Text = GetTerm("Vorname")
      lblName.Text = GetTerm("Name")
      lblStrasse.Text = GetTerm("Strasse")
      lblPlz.Text = GetTerm("Plz")
      lblOrt.Text = GetTerm("Ort")
      btnClose.Text = GetTerm("exit")
      btnRegister.Text = GetTerm("registrieren")
      btnVersionen.Text = GetTerm("versionsaenderung")
      ' Both flags must be True to lock the form.
      If UpgradeThisVersion = True And BIsReg = True Then
         txtUserName1.Enabled = False
         txtUserName2.Enabled = False
         txtUserStreet.Enabled = False
         txtUserPostalcode.Enabled = False
         txtUserCity.Enabled = False
         btnClose.Enabled = True
         btnRegister.Enabled = False
         btnVersionen.Enabled = False
      End If

   End Sub

#End Region
#Region "Registrier-Daten in DB und AppData uebertragen"
   Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
      Dim Versionname As String
      ' Slots 0 and 1 take first and last name, slot 5 the version name and slot 9 the key;
      ' Textboxen_anbinden reads slots 5 and 9 back.
      sevLock_SetUserData(0, txtUserName1.Text)
      sevLock_SetUserData(1, txtUserName2.Text)
      Versionname = sevLock_GetUserDataVerinox(Vari8)
      sevLock_SetUserData(5, Versionname)
      ' A nonzero result from sevLock_CheckKey counts as an accepted key; only then are the key
      ' stored and the user data saved.
      If sevLock_CheckKey(txtUserKey.Text) <> 0 Then
         sevLock_SetUserData(9, txtUserKey.Text)
         sevLock_SaveUserData()
         msg = GetMessage("msgkeyok")
         msgTopp = GetTerm("hinweis")
         MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
         ' The registration state is queried after saving: the address update and BIsReg depend on
         ' it, while the mail, version query and title refresh run for any accepted key.
         If sevLock_IsRegistered() = True Then
            Call Updaten_MyAdress()
         End If
         If sevLock_IsRegistered() = True Then
            BIsReg = True
         End If
         Call Ist_ok("")
         Call Version_abfragen()
         Call ShowTitel()
         If sevLock_IsRegistered() = True Then
            ' Menu items are looked up by group and item key; any exception, such as a missing
            ' item, is ignored so the form still closes.
            Try
               frmMain.OutBar1.GroupItems("system").MenuItems("bestellen").Visible = False
               frmMain.OutBar1.GroupItems("system").MenuItems("registrieren").Visible = False
            Catch ex As Exception
            End Try
         End If
         Me.Close()
      Else
         ' A rejected key re-reads the user data through sevLock_ReadUserData before the error
         ' message.
         sevLock_ReadUserData()
         msg = GetMessage("msgkeynotok")
         msgTopp = GetMessage("msgError")
         MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
   End Sub
#End Region
#Region "Email_Senden"
   ''' <summary>
   ''' Decodes Base64 input, decrypts it with a decryptor from DES and returns the result as ASCII
   ''' text; invalid Base64 or padding raises an exception to the caller.
   ''' </summary>
   Public Function Entschluesseltext(ByVal entschluesseln As String) As String
      Dim buffer() As Byte
      Dim myTransform As System.Security.Cryptography.ICryptoTransform
      myTransform = DES.CreateDecryptor()
      buffer = System.Convert.FromBase64String(entschluesseln)
      Entschluesseltext = System.Text.Encoding.ASCII.GetString(myTransform.TransformFinalBlock(buffer, 0, buffer.Length))
      Entschluesseltext = Entschluesseltext
   End Function
   ''' <summary>
   ''' The body joins the entered names, key, chosen version, n start count, OS name,
   ''' Programmversion, the volume ID of drive c, an IP address and the host name of this machine,
   ''' plus Nachricht. Any exception, including DNS or SMTP failures, is caught and ignored, so
   ''' registration goes on.
   ''' </summary>
   Public Sub Ist_ok(ByVal Nachricht As String)
      Try
         Dim strHostName As System.Net.IPHostEntry
         Dim strIPAddress As String
         Dim strName As String
         strHostName = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName)
         ' Index 1 takes the second entry of the host's address list.
         strIPAddress = strHostName.AddressList(1).ToString
         strName = strHostName.HostName.ToString
         Dim Von As String
         Dim An As String
         ' The sender is the first 18 characters of ImkiVerw in lower case followed by Vari3; the
         ' recipient domain reuses the first 17 characters of that sender.
         Von = Mid(ImkiVerw, 1, 18).ToLower & Vari3
         An = ("entwicklung@" & Mid(Von, 1, 17).ToLower & ".de")
         Dim mngISNet As New Net.Mail.MailMessage()
         mngISNet.From = New Net.Mail.MailAddress(Von)
         mngISNet.To.Add(An)
         mngISNet.Subject = "Aktiviert am  " & Date.Today
         sVolumeID = sevLock_VolumeID("c")
         mngISNet.Body = txtUserName1.Text & " " & txtUserName2.Text & " " & txtUserKey.Text & " " & ComboVersion.Text & " " & n.ToString & "-Starts " & My.Computer.Info.OSFullName.ToString & " " & Programmversion & " Laufwerk-Nr. " & sVolumeID & " IP : " & strIPAddress & " Host : " & strName & " " & Nachricht
         mmaypw = Vari
         ' The server comes from Vari2; the login uses Vari4 with the password taken from Vari via
         ' mmaypw.
         Dim smtp1 As Net.Mail.SmtpClient = New SmtpClient(Vari2)
         smtp1.Port = 25
         smtp1.EnableSsl = True
         smtp1.Credentials = New System.Net.NetworkCredential(Vari4, mmaypw)
         smtp1.Send(mngISNet)
         smtp1.UseDefaultCredentials = False
      Catch ex As Exception
      End Try
   End Sub
#End Region
#Region "Textboxen_markieren_Eingabe_prüfen"


   ''' <summary>
   ''' Each change shows the current key length. Exactly 27 characters turn it green and enable
   ''' registration; any other length, such as 26 or 28, shows red and disables the button. The key
   ''' content is only checked on click.
   ''' </summary>
   Private Sub txtUserKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserKey.TextChanged
      StatusLabel1.ForeColor = Color.Black
      StatusLabel1.Text = CStr(txtUserKey.TextLength)
      If CInt(txtUserKey.TextLength) = 27 Then
         StatusLabel1.ForeColor = Color.Green
         txtUserKey.ForeColor = Color.Green
         btnRegister.Enabled = True
      Else
         txtUserKey.ForeColor = Color.Black
         btnRegister.Enabled = False
         StatusLabel1.ForeColor = Color.Red
         StatusLabel1.Text = CStr(txtUserKey.TextLength)
      End If
   End Sub

#End Region
#Region "Methoden"
   ''' <summary>
   ''' Must run only once per form instance, because adding a second binding for the same property
   ''' of a text box throws.
   ''' </summary>
   Private Sub Textboxen_anbinden()               ' Verknüpft die Tabellenfelder mit den jeweiligen Textboxen 
      txtTestboxName1.DataBindings.Add("Text", BSMyAdress, "Vorname")
      txtTestboxName2.DataBindings.Add("Text", BSMyAdress, "Name1")
      txtTestboxStreet.DataBindings.Add("Text", BSMyAdress, "Strasse")
      txtTestboxPlz.DataBindings.Add("Text", BSMyAdress, "Plz")
      txtTestboxOrt.DataBindings.Add("Text", BSMyAdress, "Ort")
      ' Shows slots 5 and 9, the version name and key written in btnRegister_Click.
      TextBox1.Text = sevLock_GetUserData(5)
      TextBox2.Text = sevLock_GetUserData(9)
   End Sub


   Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
      mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
      mTA.ReadOnly = False
      ' If FillTable fails, BSMyAdress keeps its previous data source, yet the bindings are still
      ' added.
      If mTA.FillTable Then
         BSMyAdress.DataSource = mTA.BindingSource
      End If
      Call Textboxen_anbinden()
      ' The comparison > "" is true for any non-empty text, so empty database fields leave the
      ' editable boxes unchanged.
      If txtTestboxName1.Text > "" Then txtUserName1.Text = txtTestboxName1.Text
      If txtTestboxName2.Text > "" Then txtUserName2.Text = txtTestboxName2.Text
      If txtTestboxStreet.Text > "" Then txtUserStreet.Text = txtTestboxStreet.Text
      If txtTestboxPlz.Text > "" Then txtUserPostalcode.Text = txtTestboxPlz.Text
      If txtTestboxOrt.Text > "" Then txtUserCity.Text = txtTestboxOrt.Text
   End Sub
   ''' <summary>
   ''' Always targets row ID 1; if that row is missing, the UPDATE changes nothing. Single quotes
   ''' are doubled so that, for example, ab'c is written as 'ab''c' inside the SQL literal.
   ''' </summary>
   Private Sub Updaten_MyAdress() ' Füllt Tabelle MyAdress.mdb
      MerkID = 1
      SQL = ("UPDATE MyAdress SET ID= '" & MerkID & "',Vorname= '" & txtUserName1.Text.Replace("'", "''") & "',Name1= '" & txtUserName2.Text.Replace("'", "''") & "',Strasse= '" & txtUserStreet.Text.Replace("'", "''") & "',Plz= '" & txtUserPostalcode.Text.Replace("'", "''") & "',Ort= '" & txtUserCity.Text.Replace("'", "''") & "' WHERE ID = " & MerkID)
      System.Diagnostics.Debug.Print(SQL)
      Call execNQuery(SQL)
   End Sub
#End Region
#Region "Buttons: Close, Help"
   Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
      Me.Close()
      Me.Close()
   End Sub
   Private Sub Hilfe_aufrufen()
      HTMLHelp_ShowTopic("registrieren.htm")
   End Sub
   Private Sub frmRegistrieren_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
      Dim KeyCode As Short
      Dim Shift As Short
      KeyCode = eventArgs.KeyCode
      Shift = eventArgs.KeyData \ &H10000
      ' F1 opens the same help topic as Hilfe_aufrufen.
      If KeyCode = System.Windows.Forms.Keys.F1 Then
         KeyCode = 0
         Call HTMLHelp_ShowTopic("registrieren.htm")
      End If
   End Sub
#End Region
   Public Sub New()
      MyBase.New()
      Me.InitializeComponent()
   End Sub

   Private Sub frmRegistrieren_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      ' With no window handle the form is disposed at once instead of being deferred.
      If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
   End Sub

   ''' <summary>
   ''' Opens frmVersionen modally; this form waits until it closes.
   ''' </summary>
   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVersionen.Click
      frmVersionen.ShowDialog()
   End Sub
End Class
