' Lets the user create several new bee colonies at once for the stand currently selected in
' frmStandMain. On load it fills the settings and breed binding sources through the shared adapter
' field mTA, then labels the controls and preselects a breed. Radio-button clicks set the type,
' default hive label and reason fields, which btnErstellen passes into Völker_bilden.
' Völker_bilden creates one colony per count, optionally writes history entries, and then makes
' frmStandMain reload its colonies and rebuild their buttons.
Imports System.Data.OleDb
Public Class frmVölkerErstellen
    ''' <summary>
    ''' Shared by all three fill routines; each call replaces it, so after Load it holds the breed
    ''' adapter while BindingSourceEinstellungen keeps the settings adapter's BindingSource.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Dim Anzahl As Short
    ''' <summary>
    ''' Type codes match the radio handlers below: 1 EWK, 2 mating box, 3 nucleus, 4 production
    ''' colony.
    ''' </summary>
    Dim Typ As Short = 4 'Wirtschaftsvolk
    Dim Standname As String
    Dim Beutenkennung As String = "Wirtschaft"
    Dim Paarung As Short = 5
    Dim Belegstelle As String = "?"
    Dim Grund As String = "Ableger"
    '##############################################################################################################
    '##############################################################################################################

#Region " Private Sub "

    Private Sub frmVölkerErstellen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = Terms.GetMenuCaption("mnubienenvölker")
        'formular vollzeichnen
        GetEinstellungen("Einstellungen")
        Set_Labels()

        ' The stand's Adresse1 column serves as its display name and is appended to the caption,
        ' replacing the one set just above.
        Standname = frmStandMain.BSStand.Current("Adresse1")
        Me.Text = Terms.GetMenuCaption("mnubienenvölker") & " " & Standname

        Combo_Einlesen_Rassen()
        ' Starts from the breed stored in the settings row; CheckBox1 can later swap it for the
        ' preset from My.Settings.
        ComboBoxKönigin.Text = BindingSourceEinstellungen.Current("Rasse")
        'muss vor der ersten buchung gesetzt werden
        Typ = 4 'Wirtschaftsvolk
        Beutenkennung = "Wirtschaft"

        ' The custom label box stays hidden until chkBeutenkennung is clicked.
        txtBeutenkennung.Visible = False
    End Sub

#End Region

#Region " ComboBox füllen "
    Private Sub Combo_Einlesen_Rassen()

        FillRassen("ZuchtRassen")
        With ComboBoxKönigin
            .DataSource = BindingSourceRasse
            .DisplayMember = "Rasse"
        End With
    End Sub

    Private Sub FillRassen(ByVal Tabelle As String, Optional ByVal IDCode As String = "", _
                  Optional ByVal Clickcode As String = "", Optional ByVal Alle As Boolean = False)

        ' The adapter is left writable even though only its BindingSource is used here.
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceRasse.DataSource = mTA.BindingSource
        End If
    End Sub
#End Region

#Region "  Labels füllen "

    Private Sub Set_Labels()
        lblAnzahl.Text = Terms.GetTerm("anzahl")
        lblRasse.Text = Terms.GetTerm("rasse")
        lblStand.Text = Terms.GetTerm("stand")
        lblTyp.Text = Terms.GetTerm("art")
        btnErstellen.Text = Terms.GetTerm("erstellen")
        btnCancel.Text = Terms.GetTerm("exit")
        radioAblegerBildung.Text = Terms.GetTerm("ableger")
        radioKauf.Text = Terms.GetTerm("gekauft")
        radioSchwarm.Text = Terms.GetTerm("schwarm")
        CheckBox1.Text = Terms.GetTerm("vorbelegung")
        chkBeutenkennung.Text = Terms.GetTerm("vorbelegung") & " " & Terms.GetTerm("beutenkennung")
    End Sub
#End Region

#Region " Beenden "
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        CloseMyConnect()
        Close()   ' Mono: Dispose im offenen Dialog lässt den Aufrufer gesperrt; FormClosing gibt das Formular frei
    End Sub
#End Region

#Region "  Vorgabedaten an und absetzen "

    ''' <summary>
    ''' Bound to Click, not CheckedChanged, so it reacts only to user clicks and not to code setting
    ''' Checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            ComboBoxKönigin.Text = My.Settings.Vorbelegung_Rasse
        Else
            ComboBoxKönigin.Text = BindingSourceEinstellungen.Current("Rasse")
        End If
    End Sub

    Private Sub chkBeutenkennung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBeutenkennung.Click
        If chkBeutenkennung.Checked = True Then
            txtBeutenkennung.Visible = True
        Else
            txtBeutenkennung.Visible = False
        End If
    End Sub
#End Region

#Region " Anzahl Völker "
    Private Sub btnErstellen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErstellen.Click
        Cursor = Cursors.WaitCursor
        ' Val runs before Völker_bilden's Try: an empty or non-numeric count reads as 0 instead of
        ' throwing here, so nothing is created and the cursor is reset.
        Völker_bilden(Val(txtAnzahl.Text), StandID, Standname, Typ)
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' StandID is passed ByRef, but nothing in this method assigns to it.
    ''' </summary>
    Sub Völker_bilden(ByVal Anzahl As Integer, ByRef StandID As Integer, ByVal StandName As String, ByVal Typ As Short)
        Try
            ' The field starts at 4 and the radio handlers only set 1 to 4, so this handles
            ' callers that pass 0.
            If Typ = 0 Then
                Typ = 4  'Wirtschaftsvolk
            End If
            For i As Integer = 1 To Anzahl
                ' The combo text is reread on each pass, so a breed typed by the user is used even
                ' if it is not in the list.
                Dim Reinzucht As String = ComboBoxKönigin.Text

                Dim paaren As Boolean = False
                ' The preset checkbox also makes each colony marked for pairing.
                If CheckBox1.CheckState = CheckState.Checked Then paaren = True
                If chkBeutenkennung.Checked Then
                    ' The typed prefix is numbered per colony, e.g. "Row A" with a count of 3
                    ' gives "Row A - 1", "Row A - 2", "Row A - 3"; without the checkbox every
                    ' colony gets the same label from the chosen type.
                    Beutenkennung = txtBeutenkennung.Text & " - " & CStr(i)
                End If

                Neues_Volk_Anlegen(StandID, StandName, Reinzucht, Typ, Beutenkennung, paaren, Grund)
                STRBefehl = Terms.GetTerm("neuesvolkangelegt") & " " & StandName
                ' Uses whatever VolkID holds after the colony was created; with a count of 3 the
                ' entries end in "1 von 3", "2 von 3", "3 von 3".
                If BindingSourceEinstellungen.Current("HistorieNeuesVolk") = True Then
                    Historien_Eintrag(VolkID, Date.Today, Date.Today.Year, "1", STRBefehl & CStr(i) & " von " & CStr(Anzahl))
                End If
            Next i


            ' Shows the requested count, not a count of rows written, so a count of 0 still
            ' reports "0".
            msg = Terms.GetTerm("fuerdenstand") & " " & StandName & " " & CStr(Anzahl) & _
            " " & Terms.GetTerm("voelkerangelegt")
            msgTopp = Terms.GetTerm("achtung")
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' An error stops the loop; colonies created before it are not rolled back.
            MessageBox.Show(ex.Message, Terms.GetMessage("msgerrorsave"), MessageBoxButtons.OK)
        End Try
        ' Runs outside the Try so the stand form is refreshed after success and after failure
        ' alike.
        frmStandMain.Get_Völker()
        frmStandMain.Buttons_für_Völker_erstellen()

    End Sub

#End Region

#Region "  datenbankzugriff  "

    ''' <summary>
    ''' Fills BSVolki the same way the other two routines fill their sources; it is not called
    ''' within this form.
    ''' </summary>
    Private Sub FillDGV(ByVal Tabelle As String, Optional ByVal IDCode As String = "", _
                  Optional ByVal Clickcode As String = "", Optional ByVal Alle As Boolean = False)

        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BSVolki.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub GetEinstellungen(ByVal Tabelle As String, Optional ByVal IDCode As String = "", _
              Optional ByVal Clickcode As String = "", Optional ByVal Alle As Boolean = False)
        mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub

#End Region

#Region " Grund des neuen Volkes "

    ''' <summary>
    ''' Each type button sets the type code and a matching default hive label; the default label is
    ''' only used when chkBeutenkennung is unchecked.
    ''' </summary>
    Private Sub radioEWK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioEWK.Click
        Typ = 1
        Beutenkennung = Terms.GetTerm("ewk")
    End Sub

    Private Sub radioBegattung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBegattung.Click
        Typ = 2
        Beutenkennung = Terms.GetTerm("mehrwabenkästchen")
    End Sub
    Private Sub radioAbleger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioAbleger.Click
        Typ = 3
        Beutenkennung = Terms.GetTerm("ableger")
    End Sub
    Private Sub radioWirtschaft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioWirtschaft.Click
        Typ = 4
        Beutenkennung = Terms.GetTerm("wirtschaftsvolk")
    End Sub

    ''' <summary>
    ''' The three reason buttons set Grund, which Völker_bilden passes to Neues_Volk_Anlegen;
    ''' Belegstelle and Paarung are also set here.
    ''' </summary>
    Private Sub radioAblegerBildung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioAblegerBildung.Click
        Belegstelle = "?"
        Grund = Terms.GetTerm("ableger")
        Paarung = 5
    End Sub

    Private Sub radioKauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioKauf.Click
        Belegstelle = "?"
        Grund = Terms.GetTerm("kauf")
        Paarung = 5
    End Sub

    Private Sub radioSchwarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSchwarm.Click
        Belegstelle = Terms.GetTerm("standbegattung")
        Grund = Terms.GetTerm("schwarm")
        Paarung = 5
    End Sub

#End Region

#Region " Hilfe aufrufen "

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("voelkererstellen.htm")
    End Sub
#End Region

#Region " Keydown "

    Private Sub frmVölkerErstellen_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the modifier flags above the low 16 bits, so integer division by &H10000
        ' moves them down.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            ' F1 opens the same help topic as Hilfe_aufrufen.
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                HTMLHelp_ShowTopic("voelkererstellen.htm")
        End Select
    End Sub
#End Region

    Private Sub frmVölkerErstellen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CloseMyConnect()
        ' Without a handle there is no message loop to post to, so Dispose is called at once.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
End Class
