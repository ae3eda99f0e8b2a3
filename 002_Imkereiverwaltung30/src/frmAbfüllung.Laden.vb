' Prepares the Abfüllung form when it loads. It makes sure the ArtikelVorgabenFertigprodukte table
' exists, loads the settings and address records, lays out the controls, binds the text fields and
' combo boxes, and builds one tab per year plus an "Alle" tab. It then fills the grid from
' Abfuellnachweis for the current Abfüllung year. All toolbar clicks go through one handler that
' dispatches on the control name. Two print entries under TSPrint call Drucken_Abfüllungen with
' list 1 or 2. The Get helpers share the mTA field, so each call replaces the adapter left by the
' one before.
Imports System.Data.OleDb

Imports Microsoft.Office.Interop
Imports System.Resources
Imports sev.Language
Imports Imkereiverwaltung_3._0.Sprachumschaltung.Language

Partial Public Class frmAbfüllung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters: GetEinstellungen must fill BindingSourceEinstellungen before TabsEinlesen
    ''' reads ActiveTabAbfüllung from its current row. Control_Settings sets the layout before the
    ''' grid is set up. NEU is set to True only when BindingSourceSchleuderCharge holds at least one
    ''' row.
    ''' </summary>
    Private Sub frmAbfüllung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim first As Int16
        ' When ColumnsFromMDBTable returns False, the table is created here, before any later step
        ' reads it.
        If ColumnsFromMDBTable(MYAppPath, "ArtikelVorgabenFertigprodukte") = False Then Neue_Tabelle_ArtikelVorgabenFertigprodukte()

        Me.Text = Terms.GetMenuCaption("mnuabfuellung")
        myDGVSettings = New clsDGVSettings(DGVAbfüllung)
        GetEinstellungen("Einstellungen", "", "", False)
        GetMe("MyAdress", "", ClickID, False)
        Control_Settings()

        BindingSourceAbfüllung.MoveLast()
        Call Get_Design()

        TabsEinlesen()
        Call Daten_Anbinden_Textfelder_Abfüllung()
        Call Combo_Einlesen_Honigsorte()
        Call Combo_Einlesen_Artikel_Behaelter()
        Call Combo_Einlesen_Artikel_Fertigprodukt()
        ' After the text fields and combo boxes are bound, the Abfüllung source is left on its
        ' first record.
        BindingSourceAbfüllung.MoveFirst()

        ToolStripStatusLabel1.Text = ""

        txtSchleudercharge.Focus()
        If BindingSourceSchleuderCharge.Count > 0 Then
            first = BindingSourceAbfüllung.Count
            NEU = True
        End If

        Grid_einrichten()
        DataGrid_einrichten(DGVAbfüllung, 30, 30)
        FillDGVAbfüllung("Abfuellnachweis", "Jahr", AktuellesJahrAbfüllung, True)
        Control_Neu_Button(True)
        Control_Save_Button(False)
        Control_Delete_Button(False)
        Set_Toolbar_Tooltipps()
        CreateKontextMenu()
    End Sub
    ''' <summary>
    ''' Stacks the tab strip directly under the toolstrip and the grid directly under the 22-pixel
    ''' tab strip. The widths follow the form: a form 1000 wide gives a grid 980 wide and a box 960
    ''' wide. Setting txtDatum raises txtDatum_TextChanged, which overwrites txtJahr again from the
    ''' date text.
    ''' </summary>
    Private Sub Control_Settings()
        Form_in_Form_bringen(Me)
        TabControl1.Top = TStrip1.Top + TStrip1.Height
        TabControl1.Left = 2
        TabControl1.Height = 22

        DGVAbfüllung.Top = TabControl1.Top + TabControl1.Height
        DGVAbfüllung.Left = 2
        DGVAbfüllung.Width = Me.Width - 20
        Set_Labels_Abfüllung()
        BoxNeueAbfuellung.Width = DGVAbfüllung.Width - 20

        txtDatum.Text = Date.Today
        txtJahr.Text = Date.Today.Year
        btnEtiketten.Enabled = False
    End Sub
    Private Sub txtDatum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDatum.TextChanged
        ' For text in dd.MM.yyyy form, characters 7 to 10 are the year. Text shorter than 7
        ' characters gives Mid an empty result, which empties txtJahr.
        txtJahr.Text = Mid(txtDatum.Text, 7, 4)
    End Sub

    ''' <summary>
    ''' Dispatches on sender.name through late binding. Renaming a toolbar item therefore silently
    ''' drops its case, and names with no matching case do nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSCancel.Click, TSInternet.Click, TSEtiketten.Click, TSBack.Click,
       TSExit.Click, TSEinstellung.Click, TSHelp.Click, TSFirst.Click, TSArtikelEinstellung.Click, TSLast.Click, TSNext.Click
        Select Case sender.name
            Case "TSNeu" : Textfelder_leeren()
            Case "TSSave" : Neue_Abfüllung_speichern()
            Case "TSCancel" : Abfüllung_löschen()
            Case "TSliste1" : MsgBox(sender.name)
            Case "TSliste2" : MsgBox(sender.name)
            Case "TSEtiketten" : Etiketten_aufrufen()
            Case "TSArtikelEinstellung" : frmArtikelvorgaben.ShowDialog()
            Case "TSFirst" : BindingSourceAbfüllung.MoveFirst()
            Case "TSBack" : BindingSourceAbfüllung.MovePrevious()
            Case "TSNext" : BindingSourceAbfüllung.MoveNext()
            Case "TSLast" : BindingSourceAbfüllung.MoveLast()
            Case "TSInternet" : Process.Start("http://www.honey-tools.example")
            Case "TSEinstellung" : frmEinstellungen.Show()
            Case "TSHelp" : Hilfe_aufrufen()
            Case "TSExit" : Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Creates two parent items named Click1 and Click2 with empty text, so each child caption ends
    ''' in "-1" or "-2" with nothing after it. The captioned children go into TSPrint's dropdown,
    ''' and the parents go into myMenu with a separator between them.
    ''' </summary>
    Public Sub CreateKontextMenu()
        Dim Dropdown1 As ToolStripMenuItem = CreateMenuItem("", "Click1")
        Dim Dropdown2 As ToolStripMenuItem = CreateMenuItem("", "Click2")
        AddSubItem(Dropdown1, CreateMenuItem(Terms.GetTerm("print") + " " + Terms.GetTerm("printlist") + "-1" + Dropdown1.Text, "Click1"))
        AddSubItem(Dropdown2, CreateMenuItem(Terms.GetTerm("print") + " " + Terms.GetTerm("printlist") + "-2" + Dropdown2.Text, "Click2"))

        myMenu.Items.Add(Dropdown1)
        myMenu.Items.Add(New ToolStripSeparator())
        myMenu.Items.Add(Dropdown2)
    End Sub
    ''' <summary>
    ''' Passing the handler to the constructor subscribes it to Click. The name then carries the
    ''' list number that ContextMenu_Click dispatches on.
    ''' </summary>
    Private Function CreateMenuItem(text As String, Optional name As String = "") As ToolStripMenuItem
        Dim handler As EventHandler = AddressOf ContextMenu_Click
        Dim mi As New ToolStripMenuItem(text, Nothing, handler, name)
        Return mi
    End Function
    ''' <summary>
    ''' Adds the item to TSPrint rather than to owner. It then unsubscribes ContextMenu_Click from
    ''' owner, so clicking the parent in myMenu no longer starts a print.
    ''' </summary>
    Private Sub AddSubItem(owner As ToolStripMenuItem, item As ToolStripMenuItem)
        Me.TSPrint.DropDownItems.Add(item)
        RemoveHandler owner.Click, AddressOf ContextMenu_Click
    End Sub
    ''' <summary>
    ''' DirectCast throws InvalidCastException for a sender that is not a ToolStripMenuItem. Only
    ''' menu items from CreateMenuItem are wired to this handler.
    ''' </summary>
    Private Sub ContextMenu_Click(sender As Object, e As EventArgs)
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Select Case item.Name
            Case "Click1"
                Drucken_Abfüllungen(1)
            Case "Click2"
                Drucken_Abfüllungen(2)
        End Select
    End Sub
    ''' <summary>
    ''' Each tooltip is the ToolInfo prefix, the localized tip, a line feed and a space. Each button
    ''' text is taken from the language terms.
    ''' </summary>
    Private Sub Set_Toolbar_Tooltipps()
        TSNeu.ToolTipText = ToolInfo + Terms.GetTerm("tippNeu") + vbLf + " " : TSNeu.Text = Terms.GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo + Terms.GetTerm("tippsave") + vbLf + " " : TSSave.Text = Terms.GetTerm("save")

        TSPrint.ToolTipText = ToolInfo + Terms.GetTerm("print") + vbLf + " "
        TSPrint.Text = Terms.GetTerm("print")

        TSCancel.ToolTipText = ToolInfo + Terms.GetTerm("tippcancel") + vbLf + " " : TSCancel.Text = Terms.GetTerm("delete")

        TSEtiketten.ToolTipText = ToolInfo + Terms.GetTerm("etikett") + vbLf + " " : TSEtiketten.Text = Terms.GetTerm("etikett")

        TSArtikelEinstellung.ToolTipText = ToolInfo + Terms.GetTerm("tippEinstellungen") + " - " + Terms.GetTerm("artikel") + vbLf + " "
        TSArtikelEinstellung.Text = Terms.GetTerm("tippEinstellungen")

        TSFirst.ToolTipText = ToolInfo + Terms.GetTerm("tippFirst") + vbLf + " " : TSFirst.Text = Terms.GetTerm("first")
        TSBack.ToolTipText = ToolInfo + Terms.GetTerm("tippBack") + vbLf + " " : TSBack.Text = Terms.GetTerm("Back")
        TSNext.ToolTipText = ToolInfo + Terms.GetTerm("tippNext") + vbLf + " " : TSNext.Text = Terms.GetTerm("Next")
        TSLast.ToolTipText = ToolInfo + Terms.GetTerm("tippLast") + vbLf + " " : TSLast.Text = Terms.GetTerm("Last")

        TSEinstellung.ToolTipText = ToolInfo + Terms.GetTerm("optionen") + vbLf + " " : TSEinstellung.Text = Terms.GetTerm("optionen")
        TSInternet.ToolTipText = ToolInfo + Terms.GetTerm("tippInternet") + vbLf + " " : TSInternet.Text = Terms.GetTerm("internet")
        TSHelp.ToolTipText = ToolInfo + Terms.GetTerm("tipphelp") + vbLf + " " : TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo + Terms.GetTerm("tippExit") + vbLf + " " : TSExit.Text = Terms.GetTerm("exit")

    End Sub

    ''' <summary>
    ''' At load, New is enabled while Save and Delete are disabled.
    ''' </summary>
    Private Sub Control_Neu_Button(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub
    Private Sub Control_Delete_Button(ByVal modi As Boolean)
        TSCancel.Enabled = modi
    End Sub
    Private Sub Control_Save_Button(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
    ''' <summary>
    ''' The new Form is replaced at once by the frmEtiketten default instance, which is shown
    ''' modally.
    ''' </summary>
    Private Sub Etiketten_aufrufen()
        Dim form As New Form
        form = frmEtiketten
        form.ShowDialog()
    End Sub
    ''' <summary>
    ''' Adds one tab per year from GJBeginn to GJahr inclusive, so four years give four year tabs
    ''' plus "Alle". maxbreite grows by 100 for each year tab. RemoveAt(0) then drops the first page
    ''' and shifts all the others left by one. The stored ActiveTabAbfüllung index is applied to
    ''' that final order.
    ''' </summary>
    Private Sub TabsEinlesen()
        For i = GJBeginn To GJahr
            TabControl1.TabPages.Add(i.ToString)
            maxbreite += 100
        Next
        TabControl1.TabPages.Add("Alle")
        With TabControl1
        End With
        TabControl1.TabPages.RemoveAt(0)

        AktivTabulatorAbfüllung = BindingSourceEinstellungen.Current("ActiveTabAbfüllung")
        TabControl1.SelectedIndex = AktivTabulatorAbfüllung
    End Sub
    ''' <summary>
    ''' The three Get helpers differ only in the binding source they feed. The source receives the
    ''' new data only when FillTable returns True; otherwise it keeps its previous DataSource while
    ''' mTA still points to the new adapter.
    ''' </summary>
    Private Sub GetGeschaeftsjahr(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then BindingSourceGeschäftsjahr.DataSource = mTA.BindingSource
    End Sub
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then BindingSourceEinstellungen.DataSource = mTA.BindingSource
    End Sub
    Private Sub GetVerschluesse(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then BSDIB.DataSource = mTA.BindingSource
    End Sub
End Class
