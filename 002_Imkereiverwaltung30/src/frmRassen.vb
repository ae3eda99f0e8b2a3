''' <summary>
''' Form for maintaining the ZuchtRassen table and choosing the default breed stored in
''' Einstellungen.
''' </summary>
Public Class frmRassen

    ' Datenherkunft
    Dim conn As New OleDb.OleDbConnection(mCnnStr)

    Private myDGVSettings As clsDGVSettings

    ' Der Zugriff auf die Datentabelle und die Funktionen
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ' #################################################

    'Neuerung ab Version 2.1.9 vom 12.07.2013
    ' Handhabung der 'TableAdapter' bei der Verwendung in den Formularen
    ' jetzt als eigene Klasse implementiert und im Modul 'clsDBIO.vb' gekapselt

    ' -------------------------------------------------------------------------------------
    ' Behandlung des Formulars als Ganzes
    ' -------------------------------------------------------------------------------------

    Private Sub frmRassen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Diverse Voreinstellungen treffen und anzeigen

        ' ##########################################################################
        ' Sprachanpassungen
        ' ##################
        ' Fenstertitel
        Me.Text = GetTerm(("rasse"))
        ' Größe dem Hauptformular anpassen
        Me.Width = frmMain.Width
        ' MinimumSize and MaximumSize are both 400x360, so Width and Height from frmMain are
        ' clamped to that size and only Top and Left really follow the main window.
        Me.Height = frmMain.Height
        Me.Top = frmMain.Top
        Me.Left = frmMain.Left

        ' This must run before Combo_Einlesen_Rassen, because both loaders overwrite mTA and the
        ' ZuchtRassen adapter has to be the one left in mTA afterwards.
        GetEinstellungen("Einstellungen", "", "", False)
        ' Bindung und Anzeige der Comboboxen
        Combo_Einlesen_Rassen()

        ' This needs the Einstellungen table to have loaded with a current row that has a rasse
        ' column.
        txtRasseeinstellung.Text = BSEinstellung.Current("rasse")

        lblRasseNeu.Visible = False : txtRasseNeu.Visible = False
        ' The helpers take a Boolean, so 0 becomes False and 1 becomes True.
        Control_SaveButton(0)
        Control_DeleteButton(0)

        ' Tooltipptexte einlesen Toolbar
        Call Set_Toolbar_Tooltipps()

    End Sub

    ''' <summary>
    ''' One handler serves all toolbar buttons and dispatches on the late-bound sender.name.
    ''' </summary>
    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click, TSSave.Click, _
         TSCancel.Click, TSVoreinstellung.Click, TSHelp.Click, TSExit.Click

        ' ###############################################################################
        ' Hinzufügen, Speichern, Löschen in Auswahl- und Einstellungstabelle
        ' ###################################################################
        ' Button - Klicks verarbeiten

        Select Case sender.name

            ' These strings must match the designer Name values, because a renamed button falls
            ' through the Select without any error.
            Case Is = "TSNeu"
                Call Neue_Rasse()

            Case Is = "TSSave"
                Call Rasse_speichern()

            Case Is = "TSCancel"
                Call Rasse_löschen()

            Case Is = "TSVoreinstellung"
                Call Voreinstellung_setzen()

            Case Is = "TSHelp"
                Call Hilfe_aufrufen()

            Case Is = "TSExit"
                Me.Close()

        End Select
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Tooltippstexte und -Beschriftungen setzen
        Me.TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        Me.TSNeu.Text = GetTerm("Neu")
        Me.TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        Me.TSSave.Text = GetTerm("save")
        Me.TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & vbLf & " "
        ' TSCancel performs the delete, so its caption comes from the "delete" term.
        Me.TSCancel.Text = GetTerm("delete")
        Me.TSVoreinstellung.ToolTipText = ToolInfo & GetTerm("vorbelegung") & vbLf & " "
        Me.TSVoreinstellung.Text = GetTerm("vorbelegung")
        Me.TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        Me.TSHelp.Text = GetTerm("help")
        Me.TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        Me.TSExit.Text = GetTerm("exit")
    End Sub
    Private Sub Combo_Einlesen_Rassen()
        ' Comboboxen mit Auswahlfeldern füllen
        ' #####################################
        ' Bindungsquelle als Tabelle
        ' mit Datensätzen füllen
        FillRassen("ZuchtRassen", "", "", False)
        ' DGVRassen befüllen
        Me.DGVRassen.DataSource = BSRasse
        ' Anzeige der Spalten anpassen
        Me.DGVRassen.Columns.Item("ID").Visible = False
        ' The columns "ID" and "Rasse" must exist in ZuchtRassen, otherwise Columns.Item returns
        ' Nothing here.
        Me.DGVRassen.Columns.Item("Rasse").Width = 250
        ' Combobox befüllen
        With txtRasse
            ' The grid and the combobox share BSRasse, so a click in the grid also changes
            ' txtRasse.Text.
            .DataSource = BSRasse
            .DisplayMember = "Rasse"
        End With

    End Sub
    ''' <summary>
    ''' Each call replaces mTA with a new adapter for the given table.
    ''' </summary>
    Private Sub FillRassen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' mit Datensätzen aus der als Parameter angegebenen Tabelle füllen
        Me.mTA = GetTableAdapter(mCnn, Tabelle, _
                                 ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        ' If FillTable fails, BSRasse keeps its previous data source.
        If Me.mTA.FillTable Then
            ' Mono: die gebundene Combo liest beim Neuladen (im wieder geöffneten Formular) ihre alten Zeilen mit der neuen Tabelle; erst lösen, dann neu binden.
            ' Steht das Grid auf der letzten Zeile, wirft das Neubinden nach dem Löschen ("list position"); erst auf die erste Zeile.
            Me.txtRasse.DataSource = Nothing : Me.BSRasse.Position = 0
            Me.BSRasse.DataSource = Me.mTA.BindingSource
            Me.txtRasse.DataSource = Me.BSRasse : Me.txtRasse.DisplayMember = "Rasse"
        End If
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' Einstellungstabelle einlesen
        Me.mTA = GetTableAdapter(mCnn, Tabelle, _
                                 ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If mTA.FillTable Then
            Me.BSEinstellung.DataSource = Me.mTA.BindingSource
        End If
    End Sub
    Private Sub Voreinstellung_setzen()
        ' Auswahl als Voreinstellung setzen
        SQLStr = "UPDATE Einstellungen SET Rasse= '" & Replace(txtRasse.Text, "'", "''") & "'"
        Call execNQuery(SQLStr)
        ' BSEinstellung is not reloaded here, so only the textbox shows the new default.
        txtRasseeinstellung.Text = txtRasse.Text
    End Sub
    Private Sub Neue_Rasse()
        ' Button Neu wurde angeklickt
        lblRasseNeu.Visible = True : txtRasseNeu.Visible = True
        ' Save stays enabled only between Neu and a completed save.
        Call Control_SaveButton(1)
        Call Control_DeleteButton(0)
    End Sub
    Private Sub Rasse_speichern()
        ' Speicherbutton wurde angeklickt
        ' Neuen Datensatz schreiben
        ' #########################################
        ' >>> neue ID ermitteln
        ' überschreibt die Variable MyNewID
        Call Make_My_New_Id()

        ' mit der neuen ID die SQL Anweisung erzeugen
        SQL = "INSERT INTO ZuchtRassen (ID,Rasse) VALUES ('" _
        & MyNewID & "', '" & Replace(txtRasseNeu.Text, "'", "''") & "')"
        ' Debug.Print only produces output in debug builds.
        Debug.Print(SQL)
        ' eintragen der Daten in die Tabelle Rassen
        Call execNQuery(SQL)
        lblRasseNeu.Visible = False : txtRasseNeu.Visible = False
        ' Daten wurden neu eingefügt, also die gesamte Tabelle durchgehen und neu einlesen
        Call FillRassen("ZuchtRassen", "", "", False)
        ' Das BindingSource Objekt auf letzten Datensatz stellen damit dieser als Vorgabe erscheint
        Me.BSRasse.MoveLast()

        Call Control_SaveButton(0)

    End Sub

    Private Sub Rasse_löschen()
        ' Löschvorgang eines Datensatzes aus der Tabelle ZuchtRassen

        msgTopp = GetMessage("msgpositioncancel")
        msg = GetMessage("msgposistionwaehlen")

        ' Die ID ermitteln
        MerkID = BSRasse.Current("ID")

        ' Den SQL - Befehl aufstellen
        SQL = "DELETE FROM ZuchtRassen WHERE ID = " & MerkID

        ' Die Frage ob der Datensatz wirklich gelöscht werden soll
        msg = GetTerm("datensatzloeschen") & vbLf & BSRasse.Current("Rasse")

        ' ######################################################
        ' Frage , ob Datensatz wirklich gelöscht werden soll
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Aktionsabfrage
            ' #############################
            Call execNQuery(SQL)
        Else
            ' nix tun und raus
            Exit Sub
        End If
        ' Anzeigeraster aktualisieren
        FillRassen("ZuchtRassen", "", "", False)
        ' auf den nächsten Datensatz positionieren
        Me.BSRasse.MoveNext()

        SQL = ""

        ' Löschbutton inaktivieren
        Call Control_DeleteButton(0)

    End Sub
    ''' <summary>
    ''' Delete becomes possible only after a grid cell has been clicked, and it is disabled again
    ''' after each delete.
    ''' </summary>
    Private Sub DGVRassen_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGVRassen.CellClick
        ' Eine Zelle wurde angeklickt
        ' Button aktivieren zum löschen
        Call Control_DeleteButton(1)
    End Sub

    Private Sub Control_DeleteButton(ByVal modi As Boolean)
        ' Steuern des Löschbuttons
        TSCancel.Enabled = modi
    End Sub

    Private Sub Control_SaveButton(ByVal modi As Boolean)
        ' Steuern des Savebuttons
        TSSave.Enabled = modi
    End Sub
    ''' <summary>
    ''' Closing the form is never blocked.
    ''' </summary>
    Private Sub frmRassen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False
    End Sub

    Private Sub Hilfe_aufrufen()
        ' The F1 handler opens the same help topic, so keep both names in sync.
        Call HTMLHelp_ShowTopic("rasse.htm")
    End Sub
    ''' <summary>
    ''' KeyPreview is True, so the form receives F1 before the focused control does.
    ''' </summary>
    Private Sub frmZucht_KeyDown(eventSender As Object, eventArgs As KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("rasse.htm")
        End If
    End Sub

End Class
