' Keeps a short list of breeders in the OleDb table ZuchtZuechterKurz, shown in a read-only grid
' with bound edit fields, and can copy the selected breeder's values into another open form. On
' load the labels are translated, the association combo is filled from a second table through a
' clsDbIO table adapter, every breeder row is loaded into BSZuechter, and the text boxes are bound
' to it. The toolstrip dispatches on control name to new, save, delete, navigation, help, transfer
' and close. Save uses the NEU flag to choose between an INSERT and an UPDATE, and each completed
' write reloads the whole table. The shared connection Terms.mCnn is opened only around each fill
' or command and is closed in a Finally block.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Xml.XPath
Imports System.Xml
Imports System.Data
Imports System.Data.Common

Public Class frmZuechterKurz
    Inherits System.Windows.Forms.Form
    Private conn As New OleDbConnection(mCnnStr)

    ''' <summary>
    ''' Created in Load before Zuechter_holen, which reads the saved grid layout through it.
    ''' FormClosing writes the layout back to the same XML file.
    ''' </summary>
    Dim myDGVSettingsZüchter As clsDGVSettings
    ''' <summary>
    ''' Set by getLandesverband. Its BindingSource feeds BSVerbaende, the list behind the
    ''' association combo.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' True only between TSNeu and a save, delete or grid click. While it is True,
    ''' Zuechter_speichern inserts a new row instead of updating the current one.
    ''' </summary>
    Private NEU As Boolean = False
    Private la As OleDbDataAdapter = Nothing

    Private Sub frmZuechterKurz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must exist before Zuechter_holen, which calls ReadDGVSettings on it.
        myDGVSettingsZüchter = New clsDGVSettings(Me.DGVZuechter)
        ' Runs before Zuechter_holen because the grid headers copy the label texts set here.
        Set_Labels()           '     langtexte.vb übersetzen
        ' Runs before Felder_anbinden so BSVerbaende already holds the table whose columns the
        ' later bindings name.
        Combo_Einlesen_Landesverband()
        Zuechter_holen()            'Alle Daten in DGV einlesen für Tabelle 'ZuchtZuechterKurz'
        Felder_anbinden()           'DGV Datafelder mit Tabelle 'ZuchtZuechterKurz' verbinden
        Me.Text = Terms.GetTerm("zuechter") & " " & Terms.GetTerm("kurzeingabe")
        ' The transfer button stays disabled until a grid row is double-clicked.
        Coolbar_Button_ok_AN(False)                         'Ok-Button erst nach Doppelklick anschalten
        Set_Toolbar_Tooltipps()                             '   toolstrip.texte übernehmen
        Text_Check(Controls, NEU)

    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TSLast.Click, TSNext.Click, TSBack.Click, TSFirst.Click, TSUebernehmen.Click, _
        TSCancel.Click, TSSave.Click, TSNeu.Click, TSHelp.Click, TSExit.Click    'Toolstrip

        ' Late-bound through Option Strict Off. Each case must match the designer name of a
        ' toolstrip item, and a name with no case does nothing.
        Select Case sender.name
            Case "TSNeu"
                Zuechter_neu()
            Case "TSSave"
                Zuechter_speichern()
            Case "TSCancel"
                Zuechter_löschen()
            Case "TSUebernehmen"
                Zuechter_uebernehmen()
            Case "TSFirst"
                BSZuechter.MoveFirst()
            Case "TSBack"
                BSZuechter.MovePrevious()
            Case "TSNext"
                BSZuechter.MoveNext()
            Case "TSLast"
                BSZuechter.MoveLast()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    Private Sub Set_Toolbar_Tooltipps()

        TSNeu.ToolTipText = ToolInfo & Terms.GetTerm("zuechter") & " " & Terms.GetTerm("neu") & vbLf & " "
        TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & vbLf & " "
        TSSave.Text = Terms.GetTerm("save")
        TSFirst.ToolTipText = ToolInfo & Terms.GetTerm("tippFirst") & vbLf & " "
        TSFirst.Text = Terms.GetTerm("first")
        TSBack.ToolTipText = ToolInfo & Terms.GetTerm("tippBack") & vbLf & " "
        TSBack.Text = Terms.GetTerm("Back")
        TSNext.ToolTipText = ToolInfo & Terms.GetTerm("tippNext") & vbLf & " "
        TSNext.Text = Terms.GetTerm("Next")
        TSLast.ToolTipText = ToolInfo & Terms.GetTerm("tippLast") & vbLf & " "
        TSLast.Text = Terms.GetTerm("Last")
        TSCancel.ToolTipText = ToolInfo & Terms.GetTerm("tippcancel") & vbLf & " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSUebernehmen.ToolTipText = ToolInfo & Terms.GetTerm("uebergeben") & vbLf & " "
        TSUebernehmen.Text = Terms.GetTerm("uebergeben")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub

    ''' <summary>
    ''' Only enables or disables the transfer button. Load passes False and a cell double-click
    ''' passes True.
    ''' </summary>
    Private Sub Coolbar_Button_ok_AN(ByVal modi As Boolean)

        TSUebernehmen.Enabled = modi
    End Sub

    Private Sub Zuechter_holen()

        Dim DS As System.Data.DataSet = New System.Data.DataSet
        ' SQL is not declared in this class, and every method that builds a statement overwrites
        ' it.
        SQL = "select * from ZuchtZuechterKurz"
        la = New OleDbDataAdapter(SQL, Terms.mCnn)            'Verbindung zur Tabelle 'ZuchtZuechterKurz' aufbauen

        ' The connection is opened explicitly, so Fill leaves it open. The Finally block closes it
        ' even if Fill throws.
        Terms.mCnn.Open()
        Dim ds1 As DataSet = New DataSet     'fülle in DGV 'Zuechter' die Tabelle 'ZuchtZuechterKurz' ein
        Try
            la.Fill(ds1, "ZuchtZuechterKurz")
        Finally
            Terms.mCnn.Close()
        End Try

        ' Each reload yields a new DataTable. Replacing only the BindingSource's DataSource keeps
        ' the text box bindings attached to BSZuechter, so they follow the new rows.
        Dim tblZuechter As DataTable = ds1.Tables("ZuchtZuechterKurz")
        ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste (die neue Zeile steht zuletzt), wirft das Neubinden nach dem Löschen; erst auf die erste Zeile.
        BSZuechter.Position = 0
        BSZuechter.DataSource = tblZuechter
        DGVZuechter.DataSource = BSZuechter

        ' Columns are looked up by the table's column names, so a renamed database column breaks
        ' these lines.
        With DGVZuechter
            .Columns("ID").Visible = False
            .Columns("Buckfast").Visible = False

            .Columns("Name").Width = 150
            .Columns("ZüchterNummer").Width = 50
            ' Reuses the translated label texts, which depends on Set_Labels having run first.
            .Columns("ZüchterNummer").HeaderText = lblZüchterNr.Text
            .Columns("ZuechterKurz").Width = 50
            .Columns("ZuechterKurz").HeaderText = lblZuechterKurz.Text
            .Columns("Landesverband").Width = 100
            .Columns("Landesverband").HeaderText = lblLandesverband.Text
            .Columns("LandesverbandNr").Width = 50
            .Columns("LandesverbandNr").HeaderText = lblLandesverbandNr.Text

            ' Users cannot edit, add or delete rows in the grid. All changes go through the text
            ' boxes and the SQL methods below.
            .EditMode = DataGridViewEditMode.EditProgrammatically
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
        End With
        ' Applied after the defaults above, so a saved layout overrides these widths and
        ' visibilities.
        myDGVSettingsZüchter.ReadDGVSettings(myDGVSettingsZüchter.GetBaseDirectory & "tableZüchter.xml")

    End Sub

    Private Sub Felder_anbinden()

        Try
            ' Each box shows the matching column of BSZuechter's current row, so grid selection
            ' and navigation buttons update the fields.
            txtID.DataBindings.Add("Text", BSZuechter, "ID")
            txtName.DataBindings.Add("Text", BSZuechter, "Name")
            txtZuechterNr.DataBindings.Add("Text", BSZuechter, "ZüchterNummer")
            txtZuechterKurz.DataBindings.Add("Text", BSZuechter, "ZuechterKurz")
            txtLandesverband.DataBindings.Add("Text", BSZuechter, "Landesverband")
            txtLandesverbandNr.DataBindings.Add("Text", BSZuechter, "LandesverbandNr")
            chkBuckfast.DataBindings.Add("Checked", BSZuechter, "Buckfast")
            ' TextBox1 follows the selected association's number, and its TextChanged handler
            ' copies that number into txtLandesverbandNr.
            TextBox1.DataBindings.Add("Text", BSVerbaende, "LandesverbandNr")
            txtLandesverband.DataBindings.Add("Text", BSVerbaende, "Landesverband")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Combo_Einlesen_Landesverband()

        ' Mono: die gebundene Combo liest beim Neuladen (im wieder geöffneten Formular) ihre alten Zeilen mit der neuen Tabelle; erst lösen, dann neu binden.
        Me.txtLandesverband.DataSource = Nothing
        getLandesverband("ZuchtLandesverbaende", "", "", False)

        With Me.txtLandesverband
            .DataSource = BSVerbaende
            .DisplayMember = "Landesverband"
        End With

    End Sub

    Private Sub getLandesverband(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        ' CompareAllSearchableValues makes generated update and delete commands compare every
        ' searchable column value of the original row.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False

        ' BSVerbaende gets a new source only when FillTable reports success. Otherwise it keeps
        ' whatever it was bound to before.
        If mTA.FillTable Then
            BSVerbaende.DataSource = mTA.BindingSource             'Binde Tabelle in BSVerbaende rein.
        End If

    End Sub

    Private Sub Zuechter_neu()

        ' Only the controls are cleared and the grid position stays where it was. The insert in
        ' Zuechter_speichern reads these text boxes, not the row.
        txtName.Text = ""                                                   'wieder Reset
        txtZuechterNr.Text = ""
        txtZuechterKurz.Text = ""
        txtLandesverband.Text = ""
        txtLandesverbandNr.Text = ""
        chkBuckfast.Checked = False
        NEU = True
        Text_Check(Controls, NEU)

    End Sub

    Private Sub Set_Labels()

        lblName.Text = Terms.GetTerm("zuechter")
        lblLandesverband.Text = Terms.GetTerm("landesverband")
        lblLandesverbandNr.Text = Terms.GetTerm("landesverbandno")
        lblZüchterNr.Text = Terms.GetTerm("zuechternummer")
        lblZuechterKurz.Text = Terms.GetTerm("zuechterkurz")
        chkBuckfast.Text = Terms.GetTerm("buckfast")

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Choosing an association in the combo moves BSVerbaende, which changes TextBox1 and,
        ' through this line, the association number field.
        txtLandesverbandNr.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Überprüfen ob Eingabe numerisch
    ''' </summary>
    Private Sub txtZuechterNr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZuechterNr.TextChanged
        ' Clearing the text raises this handler again with an empty string. The message shows the
        ' range 1-999 as text, but only the IsNumericExt result decides.
        If Not (IsNumericExt(txtZuechterNr.Text)) Then                            'bei nichtnumerischen eingaben aktueller Wert wird geloescht 
            txtZuechterNr.Text = ""
            msgTopp = Terms.GetTerm("achtung")
            MessageBox.Show("1-999", msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Überprüfen ob Eingabe numerisch
    ''' </summary>
    Private Sub txtLandesverbandNr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLandesverbandNr.TextChanged
        If Not (IsNumericExt(txtLandesverbandNr.Text)) Then                            'bei nichtnumerischen eingaben aktueller Wert wird geloescht 
            txtLandesverbandNr.Text = ""
            msgTopp = Terms.GetTerm("achtung")
            MessageBox.Show("1-999", msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Zuechter_löschen()

        msgTopp = Terms.GetMessage("msgpositioncancel")     'Achtung: Position löschen!
        msg = Terms.GetMessage("msgposistionwaehlen")       'Bitte wählen Positon/Datensatz
        ' MerkID is shared outside this class. A value of 0 stands for no selected row, for
        ' example when the grid is empty and Current is Nothing.
        If BSZuechter.Current Is Nothing Then MerkID = 0 Else MerkID = CInt(BSZuechter.Current("ID")) 'welche Position soll gelöscht werden?
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' MerkID comes from CInt, so only an integer is concatenated into this statement.
        SQL = "DELETE FROM ZuchtZuechterKurz WHERE ID = " & MerkID
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & CStr(BSZuechter.Current("Name"))

        ' Answering No leaves without a reload, so grid and fields stay unchanged.
        If (MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
            execNQuery(SQL)
        Else
            Exit Sub
        End If
        ' The reload moves the grid back to the first row.
        Zuechter_holen()
        NEU = False

    End Sub

    Private Sub Zuechter_speichern()

        If NEU = False Then                'Datensatz ist alt und darf geändert werden
            Zuechter_Updaten()             'Aktuellen Datensatz ändern
        Else

            ' Sets MyNewID, which becomes the ID value of the inserted row.
            Make_My_New_Id()

            Dim Nummer3 As String = MyNummer3(txtZuechterNr.Text)
            Dim Kurz As String = Hochkomma(txtZuechterKurz.Text)
            Dim Name As String = Hochkomma(txtName.Text)
            Dim Landesverband As String = Hochkomma(txtLandesverband.Text)
            Dim LandesverbandNr As String = Hochkomma(txtLandesverbandNr.Text)
            ' OleDb binds ? markers by position, so the values passed below must follow this
            ' column order exactly.
            SQL = "INSERT INTO ZuchtZuechterKurz (ID,Name,ZüchterNummer,ZuechterKurz,Landesverband,LandesverbandNr,Buckfast) VALUES (?, ?, ?, ?, ?, ?, ?)"
            ' CStr of the CheckState enum yields its number, for example "1" for Checked and "0"
            ' for Unchecked.
            Zuechter_Ausfuehren(SQL, CStr(MyNewID), Name, Nummer3, Kurz, Landesverband, LandesverbandNr, CStr(chkBuckfast.CheckState))

            Zuechter_holen()           'wird zum Schluß immer ausgeführt (auch in Updaten)
            ' The select has no ORDER BY, so which row counts as last depends on the order the
            ' provider returns.
            BSZuechter.MoveLast()
            NEU = False
            Call Text_Check(Me.Controls, NEU)
        End If
    End Sub

    Private Sub Zuechter_Updaten()                  'Datensatz neu schreiben und Update durchführen

        Dim Landesverband As String
        Dim LandesverbandNr As String
        Dim Nummer3 As String = MyNummer3(txtZuechterNr.Text)
        Dim Kurz As String = Hochkomma(txtZuechterKurz.Text)
        Dim Name As String = Hochkomma(txtName.Text)
        Landesverband = Hochkomma(txtLandesverband.Text)
        LandesverbandNr = Hochkomma(txtLandesverbandNr.Text)

        If BSZuechter.Current Is Nothing Then
            MessageBox.Show(Terms.GetMessage("msgposistionwaehlen"), Terms.GetTerm("achtung"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Read before Zuechter_holen, because the reload resets the position to the first row.
        MerkID = CInt(BSZuechter.Current("ID"))                     'vorher holen
        ' Name through Buckfast are positional parameters in the same order as the values passed
        ' below. The ID is concatenated as an integer.
        SQL = "UPDATE ZuchtZuechterKurz SET " & _
              "Name= ?,ZüchterNummer= ?" & _
              ",ZuechterKurz= ?" & _
              ",Landesverband= ?" & _
              ",LandesverbandNr= ?" & _
              ",Buckfast= ? WHERE ID = " & MerkID
        Zuechter_Ausfuehren(SQL, Name, Nummer3, Kurz, Landesverband, LandesverbandNr, CStr(chkBuckfast.CheckState))
        Zuechter_holen()
        ' Looks up the edited row by its ID in the reloaded table and selects it again.
        BSZuechter.Position = BSZuechter.Find("ID", MerkID)

        NEU = False
        Call Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Adds every value as a string parameter in call order. The parameter name "?" carries no
    ''' meaning, because OleDb matches parameters by position.
    ''' </summary>
    Private Sub Zuechter_Ausfuehren(ByVal sqlText As String, ByVal ParamArray werte() As String)

        ' Using disposes the command but not the shared connection, which the Finally block
        ' closes.
        Using cmd As New OleDbCommand(sqlText, Terms.mCnn)
            For Each wert As String In werte
                cmd.Parameters.AddWithValue("?", wert)
            Next
            Terms.mCnn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                Terms.mCnn.Close()
            End Try
        End Using

    End Sub

    Private Sub Zuechter_uebernehmen()

        ' KommeVonVariable is set by the opening form. Each listed value picks which fields of
        ' which target form receive the current text box contents, and any other value copies
        ' nothing but still closes.
        If KommeVonVariable = 25 Then
            frmZuchtKönigin.txtZüchtername.Text = Hochkomma(txtName.Text)
            frmZuchtKönigin.txtZüchterNr.Text = MyNummer3(txtZuechterNr.Text)
            frmZuchtKönigin.txtZüchterKurz.Text = Hochkomma(txtZuechterKurz.Text)
            frmZuchtKönigin.txtLandesverband.Text = Hochkomma(txtLandesverband.Text)
            frmZuchtKönigin.txtLandesverbandNr.Text = Hochkomma(txtLandesverbandNr.Text)
        End If
        If KommeVonVariable = 28 Then
            frmZuchtKönigin.txtZ2ATextBox.Text = MyNummer3(txtZuechterNr.Text)
        End If
        If KommeVonVariable = 30 Then
            frmZuchtKönigin.txtZ4ATextBox.Text = MyNummer3(txtZuechterNr.Text)
        End If
        If KommeVonVariable = 18 Then
            frmZuchtBelegstellenDrohnen.txtZuechterB.Text = Hochkomma(txtName.Text)
            frmZuchtBelegstellenDrohnen.txtZuechterNrB.Text = MyNummer3(txtZuechterNr.Text)
            frmZuchtBelegstellenDrohnen.txtZuechterKuerzelB.Text = Hochkomma(txtZuechterKurz.Text)
        End If
        If KommeVonVariable = 19 Then
            frmZuchtBelegstellenDrohnen.txtZuechter.Text = Hochkomma(txtName.Text)
            frmZuchtBelegstellenDrohnen.txtZuechterNr.Text = MyNummer3(txtZuechterNr.Text)
        End If

        ' Reset so the next opening of this form does not reuse the previous target.
        KommeVonVariable = Nothing
        Me.Close()

    End Sub


    Private Sub DGVZuechter_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVZuechter.CellClick
        ' Clicking a row leaves new-entry mode, so the next save updates the clicked row.
        NEU = False
        Call Text_Check(Me.Controls, NEU)
    End Sub

    ''' <summary>
    ''' Handles CellDoubleClick, which is the only place the transfer button gets enabled.
    ''' </summary>
    Private Sub DGVZuechter_DoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVZuechter.CellDoubleClick   'per Doppelklick wird die Zeile übernommen
        Coolbar_Button_ok_AN(True)
    End Sub

    Private Sub Hilfe_aufrufen()

        HTMLHelp_ShowTopic("zuechterkurz.htm")

    End Sub

    Private Sub frmZuechterKurz_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as the toolstrip help button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("zuechterkurz.htm")
        End If
    End Sub


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub frmZuechterKurz_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Stores the current column layout in the file that Zuechter_holen reads.
        myDGVSettingsZüchter.WriteDGVSettings(myDGVSettingsZüchter.GetBaseDirectory & "tableZüchter.xml")

        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to MouseClick and sets the grid tooltip again on
    ''' every click.
    ''' </summary>
    Private Sub DGVZuechter_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGVZuechter.MouseClick
        ToolTip1.SetToolTip(Me.DGVZuechter, Terms.GetMessage("msgauswahldoppelklick"))   'Tooltip auf dgv setzen
    End Sub

End Class
