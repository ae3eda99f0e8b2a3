' Keeps the depreciation plan of the inventory item that is current in frmInventar: it shows the
' item's purchase price, lets the user pick linear, declining-balance or no depreciation, and
' generates one InventarAfa row per year. Load reads the item ID from frmInventar's current row
' and keeps it in lblID. From that ID it loads the Inventar row into BSInventar and the plan rows
' into the grid. It then restores the saved method and values. Setting the radios and text boxes
' fires their change handlers, which overwrite fields with defaults and derived values, so the
' order of assignments decides which values remain. Generating deletes the old plan rows and
' inserts new ones; Save writes the method and fields back to Inventar with an UPDATE, and
' printing draws the address, item and plan rows on one page.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class frmInventarAfa

    Inherits System.Windows.Forms.Form
    Dim myDGVSettings As clsDGVSettings
    Dim conn As New OleDbConnection(modConnect.mCnnStr)
    ''' <summary>
    ''' Shared by FillMe, Load and GetInventarAfa; each call replaces the adapter held here, so
    ''' after Load it holds the InventarAfa adapter.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Passed to Text_Check on load; nothing in this form changes it from False.
    ''' </summary>
    Dim NEU As Boolean = False
    ''' <summary>
    ''' Taken from frmInventar on load, then read back from lblID before generating or deleting, so
    ''' lblID is the value these actions use.
    ''' </summary>
    Dim InventarID As Integer
    ''' <summary>
    ''' Linear, Degressiv and Afa are 0/1 flags; Afa_speichern writes them as text into the Inventar
    ''' columns of the same names.
    ''' </summary>
    Dim Linear As Short = 0
    Dim Degressiv As Short = 0
    Dim Afa As Short = 0

    ' ##################################################################################################
    '
    '       Laden der Formdaten  Handle: frmInventarAfa
    '
    ' ##################################################################################################
    Private Sub frmInventarAfa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Text_Check(Me.Controls, NEU)
        '-  0 - - - Adressdaten abholen - - - - - - - -  
        Call FillMe("MyAdress", "", "", False)
        '-1-ID aus Inventar übernehmen und eintragen- - - 
        Me.InventarID = frmInventar.BindingSourceInventar.Current("ID")
        ' AfaErstellen and Löschen_InventarAfa read the ID back from this label, not from
        ' frmInventar.
        Me.lblID.Text = Me.InventarID
        ' Die mit Afa_speichern gesicherte Abschreibungsart steht in der Zeile des Inventars.
        Me.mTA = clsDbIO.GetTableAdapter(Terms.mCnn, "Inventar", System.Data.ConflictOption.CompareAllSearchableValues, False, True, "ID", Me.InventarID)
        ' BSInventar is only given a data source when FillTable reports success; the Current
        ' lookups below read from it.
        If Me.mTA.FillTable Then Me.BSInventar.DataSource = Me.mTA.BindingSource
        ' The Integer ID goes into a String parameter, which Option Strict Off allows by implicit
        ' conversion.
        Call GetInventarAfa("InventarAfa", "InventarID", Me.InventarID, True)
        Me.txtKaufpreis.Text = frmInventar.txtKaufpreis.Text
        '----- Daten holen------------------------------
        Me.lblKenn.Text = frmInventar.txtKennung.Text
        Me.lblBez.Text = frmInventar.txtBezeichnung.Text
        ' Replaces the text just copied from frmInventar's box with the raw Kaufpreis field of its
        ' current row; the TextChanged handlers and AfaErstellen divide this text as a number.
        Me.txtKaufpreis.Text = frmInventar.BindingSourceInventar.Current("Kaufpreis")
        Call DataGrid_einrichten(Me.DGVInventarAfa, 30, 30)
        ' Setting each radio's Checked fires its CheckedChanged handler, which can reset the text
        ' boxes to defaults and toggle field visibility.
        If Me.BSInventar.Current("Afa") = 1 Then
            Me.Afa = 1
            Me.radioKeine.Checked = False
        Else
            Me.Afa = 0
            Me.radioKeine.Checked = True
        End If
        ' The stored AfaLinear value is used directly as the condition; with Option Strict Off it
        ' is converted to Boolean at run time.
        If Me.BSInventar.Current("AfaLinear") Then
            Linear = 1
            Me.radioLinear.Checked = True
        Else
            Linear = 0
            Me.radioLinear.Checked = False
        End If
        If Me.BSInventar.Current("Afadegressiv") Then
            Me.Degressiv = 1
            Me.radioDegressiv.Checked = True
        Else
            Me.Degressiv = 0
            Me.radioDegressiv.Checked = False
        End If
        ' Die Radios setzen Beginn, Nutzung, Ende, Prozent und Betrag auf Vorgaben: die gespeicherten Werte zurückholen.
        If Me.Afa = 1 Then
            ' Setting Beginn and Nutzung fires their TextChanged handlers, which recompute Ende
            ' and the yearly amount. Ende and Afa_je_Jahr are therefore assigned after them, so
            ' the stored values win.
            Me.txtBeginn.Text = Me.BSInventar.Current("BeginnJahr")
            Me.txtNutzung.Text = Me.BSInventar.Current("NutzungJahre")
            Me.txtEnde.Text = Me.BSInventar.Current("EndeJahr")
            Me.txtAfaProz.Text = Me.BSInventar.Current("AfaProz")
            Me.txtAfaJahr.Text = Me.BSInventar.Current("Afa_je_Jahr")
        End If
        Call SetLabels()
        Me.lblBezeichnung.Text = GetTerm("abschreibungsplan") & " : " & Me.lblKenn.Text
        Call Set_Toolbar_Tooltipps()

    End Sub

    ''' <summary>
    ''' One handler serves all six toolbar buttons and branches on the late-bound Name of the
    ''' clicked item.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSNeu.Click, _
               TSSave.Click, _
               TSCancel.Click, _
               TSPrint.Click, _
               TSHelp.Click, _
               TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                Call Me.AfaErstellen()
            Case "TSSave"
                Call Me.Afa_speichern()
            Case "TSCancel"
                Call Me.Löschen_InventarAfa()
            Case "TSPrint"
                Call Me.Drucken_Inventar_Afa()
            Case "TSHelp"
                Call Me.Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()

        End Select

    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip is the ToolInfo prefix, the looked-up term and a line feed.
        Me.TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & Chr(10) & " "
        Me.TSNeu.Text = GetTerm("Neu")
        Me.TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & Chr(10) & " "
        Me.TSSave.Text = GetTerm("save")
        Me.TSCancel.ToolTipText = ToolInfo & GetTerm("tippcancel") & Chr(10) & " "
        Me.TSCancel.Text = GetTerm("delete")
        Me.TSPrint.ToolTipText = ToolInfo & GetTerm("print") & Chr(10) & " "
        Me.TSPrint.Text = GetTerm("print")
        Me.TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & Chr(10) & " "
        Me.TSHelp.Text = GetTerm("help")
        Me.TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & Chr(10) & " "
        Me.TSExit.Text = GetTerm("exit")

    End Sub

    ''' <summary>
    ''' Maps the checked radio to the three flags. Declining balance stores 0 as the yearly amount,
    ''' since AfaErstellen derives each year's amount from AfaProz. No depreciation sets every field
    ''' to 0.
    ''' </summary>
    Private Sub Afa_speichern()

        If Me.radioLinear.Checked Then
            Me.Linear = 1
            Me.Degressiv = 0
            Me.Afa = 1
        End If
        If Me.radioDegressiv.Checked Then
            Me.Linear = 0
            Me.Degressiv = 1
            Me.Afa = 1
            Me.txtAfaJahr.Text = "0"
        End If
        If Me.radioKeine.Checked Then
            Me.Linear = 0
            Me.Degressiv = 0
            Me.Afa = 0
            ' These assignments fire the TextChanged handlers of Nutzung and Beginn. Ende and
            ' AfaJahr are set afterwards, so their final value is "0".
            Me.txtNutzung.Text = "0"
            Me.txtBeginn.Text = "0"
            Me.txtEnde.Text = "0"
            Me.txtAfaJahr.Text = "0"
            Me.txtAfaProz.Text = "0"
        End If
        ' All values, including the flags, are written as quoted text with apostrophes doubled.
        ' The ID is appended unquoted as a number.
        SQL = "UPDATE Inventar SET Afa= '" & CStr(Me.Afa) & _
              "', AfaLinear= '" & CStr(Me.Linear) & _
              "',Afadegressiv= '" & CStr(Me.Degressiv) & _
              "',NutzungJahre= '" & Replace(Me.txtNutzung.Text, "'", "''") & _
              "',BeginnJahr= '" & Replace(Me.txtBeginn.Text, "'", "''") & _
              "',EndeJahr= '" & Replace(Me.txtEnde.Text, "'", "''") & _
              "',AfaProz= '" & Replace(Me.txtAfaProz.Text, "'", "''") & _
              "',Afa_je_Jahr= '" & Replace(Me.txtAfaJahr.Text, "'", "''") & _
              "' WHERE ID = " & Me.InventarID

        Call execNQuery(SQL)
        ' Save stays disabled until AfaErstellen succeeds again.
        Call Control_Save_Button(False)
    End Sub

    ''' <summary>
    ''' Loads the given table into BindingSourceMyAdress and binds the address labels to it; the
    ''' printed page header reads these labels.
    ''' </summary>
    Private Sub FillMe(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Me.mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If Me.mTA.FillTable Then
            Me.BindingSourceMyAdress.DataSource = Me.mTA.BindingSource
        End If
        ' DataBindings.Add throws if a label already has a Text binding or the column is absent;
        ' the exception is swallowed and the remaining bindings in the block are skipped.
        Try
            Me.lblVorname.DataBindings.Add("Text", Me.BindingSourceMyAdress, "Vorname")
            Me.lblName.DataBindings.Add("Text", Me.BindingSourceMyAdress, "Name1")
            Me.lblStrasse.DataBindings.Add("Text", Me.BindingSourceMyAdress, "Strasse")
            Me.lblPlz.DataBindings.Add("Text", Me.BindingSourceMyAdress, "Plz")
            Me.lblOrt.DataBindings.Add("Text", Me.BindingSourceMyAdress, "Ort")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetLabels()
        Me.radioKeine.Text = GetTerm("keinedaten")
        Me.radioDegressiv.Text = GetTerm("afadegressiv")
        Me.radioLinear.Text = GetTerm("afalinear")
        Me.lblKaufpreis.Text = GetTerm("Kaufpreis")
        Me.lblBeginn.Text = GetTerm("Beginn")
        Me.lblEnde.Text = GetTerm("Last")
        Me.lblNutzungJahre.Text = GetTerm("NutzungJahre")
        Me.lblAfaProz.Text = GetTerm("Proz")
        Me.lblAfaJahr.Text = GetTerm("AfaJahr")
    End Sub

    ''' <summary>
    ''' Replaces BSInventarAfa with the adapter's new BindingSource and rebinds the grid. This
    ''' refreshes the plan view after Load, a delete and a new generation. If FillTable fails, the
    ''' grid keeps its previous source.
    ''' </summary>
    Private Sub GetInventarAfa(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        Me.mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, System.Data.ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        Me.mTA.ReadOnly = False
        If Me.mTA.FillTable Then
            Me.BSInventarAfa = Me.mTA.BindingSource
            With Me.DGVInventarAfa
                .DataSource = Me.BSInventarAfa
                .Columns("ID").Visible = False
                .Columns("InventarID").Visible = False
                .Columns("Jahr").Width = 50
                .Columns("Afa").Width = 80
                .Columns("Afa").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' "c2" shows the amount as currency with two decimals in the current culture.
                .Columns("Afa").DefaultCellStyle.Format = "c2"
                .Columns("Restbuchwert").Width = 100
                .Columns("Restbuchwert").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns("Restbuchwert").DefaultCellStyle.Format = "c2"
            End With
        End If

    End Sub

    ''' <summary>
    ''' Derives the end year and the linear yearly amount. Example: Beginn 2020, Nutzung 10, price
    ''' 1500 gives Ende 2030 and 150 per year. Val yields 0 for non-numeric text.
    ''' </summary>
    Private Sub txtBeginn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBeginn.TextChanged
        Dim i As Integer = Val(Me.txtBeginn.Text)
        Dim y As Integer = Val(Me.txtNutzung.Text)
        Me.txtEnde.Text = i + y
        ' The price text is converted to Double at run time before dividing by the useful life.
        Me.txtAfaJahr.Text = Me.txtKaufpreis.Text / y


    End Sub


    ''' <summary>
    ''' Same derivation as txtBeginn_TextChanged, so editing either field keeps Ende and the yearly
    ''' amount in step.
    ''' </summary>
    Private Sub txtNutzung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNutzung.TextChanged
        Dim i As Integer = Val(Me.txtBeginn.Text)
        Dim y As Integer = Val(Me.txtNutzung.Text)
        Me.txtEnde.Text = i + y
        Me.txtAfaJahr.Text = Me.txtKaufpreis.Text / y

    End Sub

    ''' <summary>
    ''' Builds a new plan from the fields shown. Each pass inserts the row for year z, then computes
    ''' the amount and book value for the next year. The first row therefore has Afa 0 and the full
    ''' price, and the range start..start+life is inclusive, giving life+1 rows.
    ''' </summary>
    Private Sub AfaErstellen()
        Dim i As Integer

        Try
            ' Old rows for this item are removed first, so a second generation does not add
            ' duplicate years.
            Call Löschen_InventarAfa()
            ' Empty fields get defaults: 0 %, the current year and ten years.
            If Me.txtAfaProz.Text = "" Then Me.txtAfaProz.Text = "0"
            If Me.txtBeginn.Text = "" Then Me.txtBeginn.Text = CStr(Date.Today.Year)
            If Me.txtNutzung.Text = "" Then Me.txtNutzung.Text = "10"
            Dim z As Short
            Dim iA As Integer
            Dim Afa As Single
            Dim Buchwert As Single
            Dim iPrz As Short
            z = 0
            iA = Val(Me.txtBeginn.Text)
            i = Val(Me.txtNutzung.Text)
            Afa = 0
            Buchwert = CSng(Me.txtKaufpreis.Text)
            ' CShort fails for non-integer text such as "12,5". The Catch below then reports the
            ' error and keeps Save disabled.
            iPrz = CShort(Me.txtAfaProz.Text)
            Me.InventarID = CInt(Me.lblID.Text)

            Dim iDVon As Short = CShort(iA)
            ' Example: start 2024 and life 4 give iBis 2028, so years 2024 to 2028 are written.
            Dim iBis As Short = CShort(iA + i)
            z = iDVon
            Do While z <= iBis
                ' Make_My_New_Id sets MyNewID; Jahr and SQL are shared fields set here before each
                ' insert.
                Call Make_My_New_Id()
                Jahr = z
                ' Every value, the numbers included, is sent as quoted text; CStr of a Single
                ' formats it with the current culture.
                SQL = "INSERT INTO InventarAfa(ID,InventarID,Jahr,Afa,Restbuchwert) VALUES (" & _
                        "'" & CStr(MyNewID) & _
                 "', '" & CStr(Me.InventarID) & _
                 "', '" & CStr(Jahr) & _
                 "', '" & CStr(Afa) & _
                 "', '" & CStr(Buchwert) & _
                 "')"
                Call execNQuery(SQL)
                ' --- Berechnung Buchwert: Ergebnis des Vorjahres, Festsetzung Wert-------------------------
                If Me.radioLinear.Checked Then
                    ' Linear: the same share every year. Example: price 1000, life 4 gives rows
                    ' 2024 0/1000, 2025 250/750, 2026 250/500, 2027 250/250, 2028 250/0.
                    Afa = Me.txtKaufpreis.Text / i
                    Buchwert = Buchwert - Afa
                Else
                    If Me.radioDegressiv.Checked Then
                        ' Declining: a fixed percentage of the remaining value. Example: 1000 at
                        ' 30 % gives 300/700, then 210/490, then 147/343. If neither radio is
                        ' checked, every row keeps Afa 0 and the full price.
                        Afa = Buchwert * iPrz / 100
                        Buchwert = Buchwert - Afa
                    End If
                End If
                z = z + 1
            Loop
            Call GetInventarAfa("InventarAfa", "InventarID", Me.InventarID, True)
            ' Reloads the new rows and selects the last, final year.
            Me.BSInventarAfa.MoveLast()
        Catch ex As Exception
            ' A failed run shows its error and turns Save off, as no plan was generated.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Control_Save_Button(False)
            Exit Sub
        End Try
        ' Reformats the yearly amount as currency text in the current culture; this runs outside
        ' the Try.
        Me.txtAfaJahr.Text = CDec(Me.txtAfaJahr.Text).ToString("c")
        ' Save is enabled only after the plan was generated.
        Call Control_Save_Button(True)

    End Sub

    Private Sub Control_Save_Button(ByVal modi As Boolean)
        Me.TSSave.Enabled = modi
    End Sub

    ''' <summary>
    ''' Removes all plan rows of the item whose ID is in lblID and reloads the grid. Both the
    ''' toolbar delete and AfaErstellen use it; any error is ignored.
    ''' </summary>
    Private Sub Löschen_InventarAfa()
        Try
            Me.InventarID = Me.lblID.Text
            SQL = "DELETE FROM InventarAfa WHERE InventarID = " & Me.InventarID
            Call execNQuery(SQL)
            Call GetInventarAfa("InventarAfa", "InventarID", Me.InventarID, True)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same preview-and-print path as the toolbar Print button.
    ''' </summary>
    Private Sub btnAfaPrinten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Drucken_Inventar_Afa()
    End Sub

    Private Sub Hilfe_aufrufen()
        Call HTMLHelp_ShowTopic("inventarafa.htm")
    End Sub

    ''' <summary>
    ''' F1 opens the same help topic as the toolbar Help button.
    ''' </summary>
    Private Sub frmInventarAfa_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        '---------------------------------------------------------------------------------------------------------
        '       F1  - Hilfe
        '---------------------------------------------------------------------------------------------------------

        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("inventarafa.htm")

        End If
    End Sub


    ''' <summary>
    ''' Choosing a method resets the fields to these defaults: ten years, 10 % and one tenth of the
    ''' price per year.
    ''' </summary>
    Private Sub radioLinear_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLinear.CheckedChanged
        If Not Me.radioLinear.Checked Then Exit Sub
        ' Unchecking the other radio fires its handler, which exits at once because that radio is
        ' no longer checked.
        Me.radioDegressiv.Checked = False
        ' Beginn and Nutzung each fire a TextChanged recomputation; Ende and AfaJahr are assigned
        ' afterwards, so the defaults shown are those from these lines.
        Me.txtBeginn.Text = Date.Today.Year
        Me.txtNutzung.Text = "10"
        Me.txtEnde.Text = Date.Today.Year + Val(Me.txtNutzung.Text)
        Me.txtAfaProz.Text = "10"
        ' One tenth of the price per year, e.g. 1500 / "10" gives 150.
        Me.txtAfaJahr.Text = Me.txtKaufpreis.Text / Me.txtNutzung.Text
        Call Afa_Typ_checken()
    End Sub

    Private Sub radioDegressiv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioDegressiv.CheckedChanged
        If Not Me.radioDegressiv.Checked Then Exit Sub
        Me.radioLinear.Checked = False
        Me.txtBeginn.Text = Date.Today.Year
        Me.txtNutzung.Text = "10"
        Me.txtEnde.Text = Date.Today.Year + Val(Me.txtNutzung.Text)
        ' Declining balance defaults to 30 %. AfaJahr is left as the Nutzung handler computed it,
        ' and Afa_speichern later stores 0 for it.
        Me.txtAfaProz.Text = "30"
        Call Afa_Typ_checken()
    End Sub

    Private Sub radioKeine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioKeine.CheckedChanged
        ' Each radio's CheckedChanged also fires when choosing another one unchecks it; only the
        ' newly checked radio acts (else the unchecked one would clear the choice just made).
        If Not Me.radioKeine.Checked Then Exit Sub
        Me.radioLinear.Checked = False
        Me.radioDegressiv.Checked = False
    End Sub

    ''' <summary>
    ''' Shows the percentage only for declining balance and the yearly amount only for linear. With
    ''' no method checked, neither branch runs and visibility stays as it was.
    ''' </summary>
    Private Sub Afa_Typ_checken()

        If Me.radioLinear.Checked = True Then
            Me.txtAfaProz.Visible = False
            Me.lblAfaProz.Visible = False
            Me.txtAfaJahr.Visible = True
            Me.lblAfaJahr.Visible = True
        End If

        If Me.radioDegressiv.Checked = True Then
            Me.txtAfaProz.Visible = True
            Me.lblAfaProz.Visible = True
            Me.txtAfaJahr.Visible = False
            Me.lblAfaJahr.Visible = False
        End If

    End Sub

    '##################################################################################################
    '
    '       Drucken der Daten
    '
    '##################################################################################################

    Private Sub Drucken_Inventar_Afa()
        ' The preview renders the document through PrintPage; confirming with OK prints it once
        ' more, running PrintPage again.
        With PrintPreviewDialog1
            .Document = Me.PrintDocumentAfa
            .Document.DefaultPageSettings.Landscape = False
            If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Me.PrintDocumentAfa.Print()
            End If
        End With


    End Sub


    ''' <summary>
    ''' Draws the header at fixed page coordinates, then one line per plan row, 20 units apart from
    ''' y = 200. HasMorePages is not set, so everything goes on one page.
    ''' </summary>
    Private Sub PrintDocumentAfa_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentAfa.PrintPage
        ' The row count is taken once, before the loop walks the binding source.
        Dim c As Short = BSInventarAfa.Count
        Dim myFont As New Font("Arial", 12, FontStyle.Bold), fnt As New Font("Arial", 12)
        Dim I As Short
        '###################### Drucken Seite von Oben nach Unten, von links nach rechts
        Dim yPos As Single
        Dim xPos As Single
        Dim vPos As Single
        Dim Zahl As Single
        Dim g As Graphics = e.Graphics

        With g
            Try
                xPos = e.MarginBounds.X + 40
                yPos = e.MarginBounds.Y + 20

                With g
                    .DrawString(Me.lblVorname.Text & " " & Me.lblName.Text & ", " & _
                                                         Me.lblStrasse.Text & " " & Me.lblPlz.Text & ", " & Me.lblOrt.Text & vbNewLine & vbNewLine & (GetTerm("abschreibungsplan")) & vbNewLine, myFont, Brushes.Black, 60, 20)

                    vPos = 90
                    '----------------------------------------------------------------------------------------------------                                                        
                    g.DrawString((GetMenuCaption("mnuinventar")) & " " & (GetTerm("Bezeichnung")) & "  : " & Me.lblBez.Text, myFont, Brushes.Black, 60, vPos)
                    vPos = 110
                    g.DrawString((GetMenuCaption("mnuinventar")) & " " & (GetTerm("kennzeichnung")) & " : " & Me.lblKenn.Text & vbNewLine, myFont, Brushes.Black, 60, vPos)
                    g.DrawString(New String("_"c, 110), fnt, Brushes.Black, 40, 130)
                    '----------------------------------------------------------------------------------------------------                                                        

                    vPos = 150
                    ' ------ Aufbau Kopfzeilen (Anhand Kleinschrift in Datagridtext definieren)----------

                    g.DrawString(GetTerm("Jahr"), fnt, Brushes.Black, 60, vPos)
                    g.DrawString(GetTerm("Afa"), fnt, Brushes.Black, 150, vPos)
                    g.DrawString(GetTerm("restbuchwert"), fnt, Brushes.Black, 470, vPos)

                    vPos = vPos + 20
                    g.DrawString(New String("_"c, 110), fnt, Brushes.Black, 40, vPos)

                    ' Each rendering pass, preview and print, starts from the first row; walking
                    ' the source also moves the grid's current row, which ends on the last row.
                    BSInventarAfa.MoveFirst()
                    vPos = 200
                    For I = 1 To c
                        ' A row that fails to draw is skipped, but MoveNext and the y offset still
                        ' advance, so later rows keep their places.
                        Try
                            '-- Druck Jahr-----------------------------------------
                            g.DrawString(BSInventarAfa.Current("Jahr"), fnt, Brushes.Black, 60, vPos)
                            '-- Druck Afa-----------------------------------------
                            If Not IsDBNull(BSInventarAfa.Current("Afa")) Then
                                Zahl = BSInventarAfa.Current("Afa")
                                ' The value passes through Single and Decimal and is printed as
                                ' currency in the current culture; a null field prints " --,--"
                                ' instead.
                                g.DrawString(CDec(Zahl).ToString("C"), myFont, Brushes.Black, 150, vPos)
                            Else
                                g.DrawString(" --,--", myFont, Brushes.Black, 150, vPos)
                            End If
                            '-- Druck Restbuchwert----------------------------------
                            If Not IsDBNull(BSInventarAfa.Current("Restbuchwert")) Then
                                Zahl = BSInventarAfa.Current("Restbuchwert")
                                g.DrawString(CDec(Zahl).ToString("C"), myFont, Brushes.Black, 470, vPos)
                            Else
                                g.DrawString(" --,--", myFont, Brushes.Black, 470, vPos)
                            End If
                        Catch ex As Exception
                        End Try

                        BSInventarAfa.MoveNext()
                        vPos = vPos + 20
                    Next I
                    g.DrawString(New String("_"c, 110), fnt, Brushes.Black, 40, vPos)

                End With
                ' ----------------------------------------------------------------------------------
            Finally
                If g IsNot Nothing Then CType(g, IDisposable).Dispose()
                ' Both fonts are created per page and released here even if drawing fails.
                myFont.Dispose() : fnt.Dispose()
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Closing is never cancelled; the form is then disposed, by a queued call when a window handle
    ''' exists.
    ''' </summary>
    Private Sub frmInventarAfa_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub


End Class
