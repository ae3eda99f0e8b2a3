Imports System.Data.OleDb
''' <summary>
''' Meine Daten: die eigene Adresse des Imkers, Zeile 1 der Tabelle MyAdress (Menü System).
''' </summary>
Public Class frmImkerDaten
    ''' <summary>
    ''' Shared by Load and Daten_speichern: Load fills the table "MyAdress", and the save reads its
    ''' first row back after the bound controls have written into it.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>Jede Spalte von MyAdress (außer ID) und der Begriff ihrer Beschriftung.</summary>
    Private ReadOnly Felder(,) As String = {{"Anrede", "anrede"}, {"Titel", "titel"}, {"Vorname", "vorname"}, {"Name1", "name"},
        {"Name2", "name"}, {"Zusatz", "zusatz"}, {"Strasse", "strasse"}, {"Plz", "plz"}, {"Ort", "ort"}, {"Land", "land"},
        {"Landkurz", "landkurz"}, {"Telefon", "telefon"}, {"Fax", "telefax"}, {"TelefonMobil", "telefonmobil"}, {"EMail", "e-mail"},
        {"EMailPW", "emailpw"}, {"EMailSMTP", "emailsmtp"}, {"Internet", "internet"}, {"UID", "uid"}, {"SteuerNr", "steuernr"},
        {"Bank", "bank"}, {"Blz", "blz"}, {"KontoNr", "kontonr"}, {"Kontoinhaber", "kontoinhaber"}, {"IBAN", "iban"}, {"Bic", "bic"},
        {"MWSt", "mwst"}, {"MWStReduziert", "mwstreduziert"}, {"MWST3", "mwst3"}, {"Stundensatz", "stundensatz"},
        {"Geburtsdatum", "geburtsdatum"}, {"ImkerNummer", "imkernummer"}, {"Züchterkurz", "zuechterkurz"},
        {"ZüchterNummer", "zuechternummer"}, {"Landesverband", "landesverband"}, {"LandesverbandNr", "landesverbandno"},
        {"BioVerband", "bioverband"}, {"Bemerkung", "bemerkung"}, {"Züchter", "zuechter"}, {"Bio", "bio"},
        {"Kleinunternehmer", "kleinunternehmer"}}

    Private Sub frmImkerDaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMenuCaption("mnumyadress")
        Call Set_Toolbar_Tooltipps()
        ' The filter selects at most one row. The adapter is built from the connection string, so
        ' Fill opens and closes its own connection.
        Dim da As New OleDbDataAdapter("SELECT * FROM MyAdress WHERE ID = 1", mCnnStr)
        da.Fill(ds, "MyAdress")
        ' Every control created in Daten_Anbinden_Textfelder binds to BSImker, so this must be set
        ' before that call.
        BSImker.DataSource = ds.Tables("MyAdress")
        Call Daten_Anbinden_Textfelder()
    End Sub

    ''' <summary>Je Spalte eine Beschriftung mit Textfeld, für Ja/Nein-Spalten ein Kontrollkästchen.</summary>
    Private Sub Daten_Anbinden_Textfelder()
        ' Felder is walked in array order, so the order of the rows in the layout follows the
        ' order of its entries.
        For i As Integer = 0 To Felder.GetUpperBound(0)
            Dim Feld As Control
            ' The column's DataType decides the control, so a Yes/No column, which arrives as
            ' Boolean, gets a CheckBox instead of a TextBox.
            If ds.Tables("MyAdress").Columns(Felder(i, 0)).DataType Is GetType(Boolean) Then
                Feld = New CheckBox With {.Text = GetTerm(Felder(i, 1)), .AutoSize = True}
                Feld.DataBindings.Add("Checked", BSImker, Felder(i, 0), True, DataSourceUpdateMode.OnPropertyChanged)
                ' The CheckBox shows its own caption, so an empty Label fills the caption cell and
                ' each entry still adds exactly two controls to the panel, keeping caption and
                ' field paired.
                TableLayoutPanel1.Controls.Add(New Label)
            Else
                Feld = New TextBox With {.Width = 250}
                ' With OnPropertyChanged every keystroke is written into the bound row at once,
                ' not only when the field loses focus.
                Feld.DataBindings.Add("Text", BSImker, Felder(i, 0), True, DataSourceUpdateMode.OnPropertyChanged)
                TableLayoutPanel1.Controls.Add(New Label With {.Text = GetTerm(Felder(i, 1)), .AutoSize = True, .Anchor = AnchorStyles.Left})
            End If
            Feld.Name = "txt" & Felder(i, 0)
            TableLayoutPanel1.Controls.Add(Feld)
        Next
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    ''' <summary>
    ''' One handler serves all three toolbar buttons and picks the action from the sender's Name
    ''' through late binding.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSSave" : Call Daten_speichern()
            Case "TSHelp" : Call Hilfe_aufrufen()
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    ''' <summary>Schreibt alle Felder in Zeile 1 von MyAdress, die Werte als Parameter in Spaltenfolge.</summary>
    Private Sub Daten_speichern()
        ' EndEdit commits any pending edit, so Zeile holds what is on screen when the values are
        ' read.
        BSImker.EndEdit()
        ' Load must have filled a row with ID 1, or Rows(0) has nothing to return.
        Dim Zeile As DataRow = ds.Tables("MyAdress").Rows(0)
        Dim Spalten As New List(Of String)
        For i As Integer = 0 To Felder.GetUpperBound(0)
            Spalten.Add("[" & Felder(i, 0) & "] = ?")
        Next
        Dim conn As New OleDbConnection(mCnnStr)
        ' The result is, for example, "UPDATE MyAdress SET [Anrede] = ?, [Titel] = ?, … WHERE ID =
        ' 1", with one placeholder per entry in Felder.
        Dim cmd As New OleDbCommand("UPDATE MyAdress SET " & String.Join(", ", Spalten) & " WHERE ID = 1", conn)
        For i As Integer = 0 To Felder.GetUpperBound(0)
            ' OleDb binds parameters by position, not by name, so this loop must walk Felder in
            ' the same order as the one that built Spalten.
            cmd.Parameters.AddWithValue("?", Zeile(Felder(i, 0)))
        Next
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("einstellungen.htm")
    End Sub

    Private Sub frmImkerDaten_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.F1 Then Call Hilfe_aufrufen()
    End Sub

End Class
