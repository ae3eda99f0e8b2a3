' Lets the user choose which hive and honey events are recorded in the history, and switch
' recording on or off as a whole. On load the form fills BindingSourceEinstellungen from the
' Einstellungen table, binds each of the twelve check boxes to one column of that record, and
' reads the master switch from the registry into HistorieONOFF. A click on any of these check
' boxes rewrites all twelve flags of the row with ID 1 in a single UPDATE, so saving bypasses the
' table adapter. The toolbar switch flips HistorieONOFF, enables or disables the check box group
' and stores the new value back in the registry.
Imports System.Data.OleDb
Public Class frmHistorienverwaltung
    Private myDGVSettings As clsDGVSettings
    Private conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Set by GetEinstellungen and kept while the form is open; its BindingSource feeds the check
    ''' box bindings.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Private Sub frmHistorienverwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetMenuCaption("mnuhistorienverwaltung")
        ' Must run before the bindings below, because they attach to BindingSourceEinstellungen,
        ' whose DataSource is set here.
        GetEinstellungen("Einstellungen", "", "", False)
        chkNeuesVolk.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieNeuesVolk")
        chkHonigabfüllung.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieHonigabfüllung")
        chkSchleuderung.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieSchleuderung")
        chkStandbesuch.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieStandbesuch")
        chkStandwechsel.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieStandwechsel")
        chkVolkÄnderungBeurteilung.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieÄnderungBeurteilung")
        chkVolkÄnderungBeute.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieÄnderungBeute")
        chkVolkÄnderungKönigin.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieÄnderungKönigin")
        chkVolkFuttergabe.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieFuttergabe")
        chkVolkHonigernte.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieHonigernte")
        chkVolkKrankheit.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieKrankheitsbehandlung")
        chkVolkSchwarm.DataBindings.Add("Checked", BindingSourceEinstellungen, "HistorieSchwarmabgang")
        ' The "True" default applies only when the value is missing under an existing key. If the
        ' key itself is absent, GetValue returns Nothing, and "True" is used then as well.
        HistorieONOFF = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Historie", "True"), "True")
        ' The toolbar button and the group box mirror the stored switch, so the individual flags
        ' cannot be changed while history is off.
        If HistorieONOFF = True Then
            Me.TSHistorie.Checked = True
            Me.GroupBox1.Enabled = True
        Else
            Me.TSHistorie.Checked = False
            Me.GroupBox1.Enabled = False
        End If
        Set_Toolbar_Tooltipps()
        Set_Labels()

    End Sub

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSExit.Click, _
                                                                                                TSHistorie.Click, _
                                                                                                TSInternet.Click, _
                                                                                                TSHelp.Click
        ' One handler serves four toolbar items, so the sender's control name selects the action;
        ' the lookup is late-bound on Object.
        Select Case sender.name
            Case "TSHistorie"
                Historie_Ein_Aus()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSInternet"
                System.Diagnostics.Process.Start("http://www.honigwabe.example")
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is ToolInfo, then the translated term, then a line feed and a space, giving
        ' the tooltip a trailing blank line.
        TSHistorie.ToolTipText = ToolInfo & GetTerm("historie") & vbLf & " "
        TSHistorie.Text = GetTerm("historie")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    Private Sub Set_Labels()
        ' Nine labels share the hive term and ">>" as a prefix, grouping them as hive events. The
        ' last three stand alone, and two of them take their text from menu captions.
        chkNeuesVolk.Text = GetTerm("bienenbeute") & ">>" & GetTerm("neuesvolkangelegt")
        chkStandwechsel.Text = GetTerm("bienenbeute") & ">>" & GetTerm("standwechsel")
        chkVolkÄnderungBeurteilung.Text = GetTerm("bienenbeute") & ">>" & GetTerm("beurteilung")
        chkVolkÄnderungBeute.Text = GetTerm("bienenbeute") & ">>" & GetTerm("bienenbeuteaendern")
        chkVolkÄnderungKönigin.Text = GetTerm("bienenbeute") & ">>" & GetTerm("königintausch")
        chkVolkFuttergabe.Text = GetTerm("bienenbeute") & ">>" & GetTerm("futtergaben")
        chkVolkHonigernte.Text = GetTerm("bienenbeute") & ">>" & GetTerm("honigernte")
        chkVolkKrankheit.Text = GetTerm("bienenbeute") & ">>" & GetTerm("krankheit")
        chkVolkSchwarm.Text = GetTerm("bienenbeute") & ">>" & GetTerm("schwarmabgang")
        chkHonigabfüllung.Text = GetTerm("abfuellung")
        chkSchleuderung.Text = GetMenuCaption("mnuschleuderung")
        chkStandbesuch.Text = GetMenuCaption("mnustandbesuch")
    End Sub

    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' CompareAllSearchableValues makes the adapter's concurrency checks compare every
        ' searchable column. ReadOnly is cleared on the adapter.
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' The DataSource is assigned only when FillTable reports success. On failure the binding
        ' source keeps whatever it had before.
        If mTA.FillTable() Then
            BindingSourceEinstellungen.DataSource = mTA.BindingSource
        End If
    End Sub

    Private Sub Updaten_Einstellungen()
        ' Concatenating a CheckState writes its numeric value, so a checked box becomes '1' and an
        ' unchecked one '0'. For example, ticking only Schwarmabgang stores '1' in that column and
        ' '0' in the other eleven. Only the row with ID 1 is changed.
        SQL = "UPDATE Einstellungen SET " & _
              "HistorieNeuesVolk = '" & chkNeuesVolk.CheckState & "'" & _
              ",HistorieÄnderungKönigin= '" & chkVolkÄnderungKönigin.CheckState & "'" & _
              ",HistorieÄnderungBeute= '" & chkVolkÄnderungBeute.CheckState & "'" & _
              ",HistorieStandwechsel= '" & chkStandwechsel.CheckState & "'" & _
              ",HistorieFuttergabe= '" & chkVolkFuttergabe.CheckState & "'" & _
              ",HistorieHonigernte= '" & chkVolkHonigernte.CheckState & "'" & _
              ",HistorieKrankheitsbehandlung= '" & chkVolkKrankheit.CheckState & "'" & _
              ",HistorieSchwarmabgang= '" & chkVolkSchwarm.CheckState & "'" & _
              ",HistorieÄnderungBeurteilung= '" & chkVolkÄnderungBeurteilung.CheckState & "'" & _
              ",HistorieSchleuderung= '" & chkSchleuderung.CheckState & "'" & _
              ",HistorieHonigabfüllung= '" & chkHonigabfüllung.CheckState & "'" & _
              ",HistorieStandbesuch= '" & chkStandbesuch.CheckState & "' WHERE ID = 1"
        ' Runs the statement through the shared helper. The bound table in mTA is not refilled
        ' here.
        execNQuery(SQL)
    End Sub

    Private Sub Historie_Ein_Aus()
        '-- Historie Ein / Aus
        If Me.TSHistorie.Checked = False Then
            Me.TSHistorie.Checked = True
            Me.GroupBox1.Enabled = True
            HistorieONOFF = True
        Else
            Me.TSHistorie.Checked = False
            Me.GroupBox1.Enabled = False
            HistorieONOFF = False
        End If
        ' Backup in Registry
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Historie", HistorieONOFF)
    End Sub

    ''' <summary>
    ''' All twelve check boxes share this handler. A CheckBox updates its CheckState before it
    ''' raises Click, so the UPDATE sees the new value, and every flag is rewritten on each click.
    ''' </summary>
    Private Sub chkNeuesVolk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNeuesVolk.Click, _
                                                                                                 chkStandbesuch.Click, _
                                                                                                 chkHonigabfüllung.Click, _
                                                                                                 chkSchleuderung.Click, _
                                                                                                 chkVolkÄnderungBeurteilung.Click, _
                                                                                                 chkVolkKrankheit.Click, _
                                                                                                 chkVolkSchwarm.Click, _
                                                                                                 chkVolkHonigernte.Click, _
                                                                                                 chkVolkFuttergabe.Click, _
                                                                                                 chkStandwechsel.Click, _
                                                                                                 chkVolkÄnderungBeute.Click, _
                                                                                                 chkVolkÄnderungKönigin.Click
        ' Datensatz speichern
        Updaten_Einstellungen()
    End Sub


    Private Sub Hilfe_aufrufen()
        ' Opens the same help topic as the F1 key in the KeyDown handler.
        HTMLHelp_ShowTopic("stockhistorie.htm")
    End Sub

    Private Sub frmHistorienverwaltung_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only F1 is handled, which opens the form's help topic.
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                HTMLHelp_ShowTopic("stockhistorie.htm")
        End Select
    End Sub

    Private Sub frmHistorienverwaltung_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
        ' Releases the shared connection before the form is disposed.
        CloseMyConnect()
        ' When no window handle exists, nothing is pending on the message queue, so the form is
        ' disposed at once.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
