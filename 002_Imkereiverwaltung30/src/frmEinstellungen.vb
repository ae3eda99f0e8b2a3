' Provides the settings window. On load it sizes itself over the main form, reads the rating scale
' from the Einstellungen table, binds the article and order counters from GetCounter, fills five
' preview grids from Einfuetterung and reads two flags from the registry. An OutBar on the left
' switches between the general-settings panel and the design panel, and both panels are placed
' just to its right. Grid colours pass through the shared Code_ fields: presets and colour dialogs
' write them, the preview grids are painted from them, and Design_wegspeichern,
' MeineDesignAbspeichern and FormClosing copy them into My.Settings. The rating scale and the
' counters go straight back to the database as UPDATE statements, while the display and
' update-check flags go to the current user's registry key.
Imports Microsoft.Win32
Imports System.Data.OleDb
Public Class frmEinstellungen
    Dim myDGVSettings As clsDGVSettings
    Dim conn As OleDbConnection = New OleDbConnection(mCnnStr)
    Dim STRBefehl1 As String
    Dim SchriftBold As Boolean = False
    Dim MessageText As String
    Dim MessageText2 As String


    ''' <summary>
    ''' Holds the adapter of whichever loader ran last. GetEinstellungen, GetCounter and FillDGV
    ''' each replace it.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Private Sub frmEinstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copies the size and position of frmMain so the settings window opens exactly over the
        ' main window.
        Me.Width = frmMain.Width
        Me.Height = frmMain.Height
        Me.Top = frmMain.Top
        Me.Left = frmMain.Left


        Me.Text = GetMenuCaption("mnueinstellung")
        ' The three loaders run in turn and each one overwrites mTA, so after Load the field
        ' points at the Einfuetterung adapter. The other two tables stay reachable only through
        ' their own BindingSources.
        GetEinstellungen("Einstellungen", "", "", False)
        ' Reads the column from the binding source's current row, which is the first row right
        ' after the fill.
        Wertung = BindingSourceEinstellungen2.Current("Wertesystem")

        ' Only 4, 5 and 6 select a button. Any other stored value leaves all three unchecked.
        If Wertung = 4 Then radio4.Checked = True
        If Wertung = 5 Then radio5.Checked = True
        If Wertung = 6 Then radio6.Checked = True

        GetCounter("GetCounter", "", "", False)
        FillDGV("Einfuetterung", "", "", False)
        Main_Menue_Outbar_Items_zuweisen()

        ' Registry.SetValue stores a Boolean as the string "True" or "False", and the comparison
        ' below converts it back. The default "True" applies when the value name or the whole key
        ' is absent.
        BevorzugteDarstellung = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", "True"), "True")
        If BevorzugteDarstellung = True Then
            radioNormal.Checked = True
            radioBuckfast.Checked = False
        Else
            radioNormal.Checked = False
            radioBuckfast.Checked = True
        End If
        radioNormal.Text = GetTerm("bevorzugtedarstellung")
        radioBuckfast.Text = GetTerm("bevorzugtedarstellungbucki")

        AutoUpdateCheck = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AutoUpdateCheck", "True"), "True")
        ' Mirrors the stored flag into the checkbox. chkUpdateCheck_Click writes it back whenever
        ' the box is clicked.
        If AutoUpdateCheck = True Then
            chkUpdateCheck.Checked = True
        Else
            chkUpdateCheck.Checked = False
        End If


        ' Opens on the design panel. Allgemein must be chosen from the OutBar to see the general
        ' settings.
        Design()
        BoxAuftragsnummer.Visible = True
    End Sub
    Private Sub radio4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio4.Click


        ' The notice is shown first, and the UPDATE runs after it whatever the user does, because
        ' the box offers only OK.
        msg = GetMessage("msgumstellung")
        msgTopp = GetTerm("achtung")
        MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' There is no WHERE clause, so every row of Einstellungen gets the new scale. The radio5
        ' and radio6 handlers follow the same pattern with 5 and 6.
        SQL$ = "UPDATE Einstellungen SET Wertesystem= 4"
        execNQuery(SQL$)
    End Sub
    Private Sub radio5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio5.Click

        msg = GetMessage("msgumstellung")
        msgTopp = GetTerm("achtung")
        MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        SQL$ = "UPDATE Einstellungen SET Wertesystem= 5"
        execNQuery(SQL$)

    End Sub
    Private Sub radio6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio6.Click

        msg = GetMessage("msgumstellung")
        msgTopp = GetTerm("achtung")
        MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
        SQL$ = "UPDATE Einstellungen SET Wertesystem= 6"
        execNQuery(SQL$)


    End Sub

    ''' <summary>
    ''' Builds an adapter for the named table through clsDbIO, made writable and using
    ''' CompareAllSearchableValues for conflict checks. The binding source is attached only when
    ''' FillTable reports success.
    ''' </summary>
    Private Sub GetEinstellungen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
          ConflictOption.CompareAllSearchableValues, _
          False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceEinstellungen2.DataSource = mTA.BindingSource


        End If
    End Sub
    ''' <summary>
    ''' Loads the counter table like GetEinstellungen and then binds the two text boxes to it.
    ''' </summary>
    Private Sub GetCounter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
          ConflictOption.CompareAllSearchableValues, _
          False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then

            BindingSourceGetCounter.DataSource = mTA.BindingSource


        End If

        'Text Felder binden
        txtArtikelnummer.DataBindings.Add("Text", BindingSourceGetCounter, "Artikelnummer")
        txtAuftragsNummer.DataBindings.Add("Text", BindingSourceGetCounter, "Auftrag")
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Doubling single quotes keeps the text inside the SQL literal: A'1 becomes 'A''1'.
        ' Without a WHERE clause, every row of GetCounter receives the value.
        SQLStr = "UPDATE GetCounter SET Artikelnummer= '" & Replace(txtArtikelnummer.Text, "'", "''") & "'"
        execNQuery(SQLStr)
    End Sub
    Private Sub btnSaveAuftrag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAuftrag.Click

        ' Uses the same quoting as btnSave_Click, applied to the Auftrag column.
        SQLStr = "UPDATE GetCounter SET Auftrag= '" & Replace(txtAuftragsNummer.Text, "'", "''") & "'"
        execNQuery(SQLStr)


    End Sub

    ''' <summary>
    ''' Builds the navigation bar: one group keyed "Design" whose item keys must match the Case
    ''' labels in OutBar1_ItemClick. The images are picked by index from frmImage.MenueSymbols.
    ''' </summary>
    Private Sub Main_Menue_Outbar_Items_zuweisen()
        ' The bar is 200 pixels wide at x = 0, which is why Design and Allgemein place their
        ' panels at x = 201.
        OutBar1.Top = 0
        OutBar1.Width = 200
        OutBar1.Left = 0


        ' BeginUpdate and EndUpdate bracket the additions so the bar redraws once, after all items
        ' exist.
        OutBar1.BeginUpdate()
        Dim G5 As sevSoft.OutBar.GroupItem = OutBar1.GroupItems.Add("Design", GetMenuCaption("mnudesign"))
        G5.MenuItems.Add("Allgemein", GetMenuCaption("mnuallgemein"), frmImage.MenueSymbols.Images(51))
        G5.MenuItems.Add("Design", GetMenuCaption("mnudesign"), frmImage.MenueSymbols.Images(50))
        G5.MenuItems.Add("Krankheit", GetMenuCaption("mnukrankheit"), frmImage.MenueSymbols.Images(30))
        If BasisModul And AuftragsModul And ZuchtModul And AppModul Then
            G5.MenuItems.Add("Versionsverwaltung", GetTerm("versionsaenderung"), frmImage.MenueSymbols.Images(51))
        Else
            G5.MenuItems.Add("Versionsverwaltung", GetTerm("versionsaenderung"), frmImage.MenueSymbols.Images(51))
        End If

        G5.MenuItems.Add("exit", GetMenuCaption("mnuexit"), frmImage.MenueSymbols.Images(4))
        G5 = Nothing
        OutBar1.EndUpdate()


    End Sub
    Private Sub OutBar1_ItemClick(ByVal sender As System.Object, ByVal e As sevSoft.OutBar.ItemClickEventArgs) Handles OutBar1.ItemClick
        ' Dispatches on the group key first and then on the item key. A key without a matching
        ' Case does nothing.
        Select Case e.GroupKey
            Case "Design"
                Select Case e.Key
                    Case "Allgemein"
                        Allgemein()
                    Case "Design"
                        Design()
                    Case "Krankheit"
                        ' Krankheiten opens modally and blocks this window, while Versionen opens
                        ' modelessly next to it.
                        frmKrankheiten.ShowDialog()
                    Case "Versionsverwaltung"
                        frmVersionen.Show()


                    Case "exit"
                        ' Close raises FormClosing and FormClosed, which save the colours and
                        ' close the connection before the deferred Dispose runs.
                        Me.Close()
                        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
                End Select
        End Select
    End Sub
    Private Sub Design()
        'den Erfassungsbereich neu positionieren
        BoxDesign.Top = 2
        BoxDesign.Left = 201
        BoxDesign.Visible = True
        BoxEinstellungen.Visible = False


    End Sub
    Private Sub Allgemein()
        'den Erfassungsbereich neu positionieren
        BoxEinstellungen.Top = 2
        BoxEinstellungen.Left = 201
        BoxEinstellungen.Visible = True
        BoxDesign.Visible = False

    End Sub
    ''' <summary>
    ''' Loads the table once into a single binding source shared by all five grids, so they show the
    ''' same rows and move together. Column 0 is hidden in each grid.
    ''' </summary>
    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, _
          ConflictOption.CompareAllSearchableValues, _
          False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BindingSourceEinstellung.DataSource = mTA.BindingSource
            DGV1.DataSource = BindingSourceEinstellung
            DGV2.DataSource = BindingSourceEinstellung
            DGV3.DataSource = BindingSourceEinstellung
            DGV4.DataSource = BindingSourceEinstellung
            DGV5.DataSource = BindingSourceEinstellung
            DGV1.Columns(0).Visible = False
            DGV2.Columns(0).Visible = False
            DGV3.Columns(0).Visible = False
            DGV4.Columns(0).Visible = False
            DGV5.Columns(0).Visible = False


        End If
        ' Clears all four preset buttons first, so a DesignCodex outside 1 to 4 leaves none of
        ' them selected.
        rbtn1.Checked = False
        rbtn2.Checked = False
        rbtn3.Checked = False
        rbtn4.Checked = False

        Select Case DesignCodex
            Case 1
                rbtn1.Checked = True
            Case 2
                rbtn2.Checked = True
            Case 3
                rbtn3.Checked = True
            Case 4
                rbtn4.Checked = True

        End Select

        ' Each preset paints its own preview grid. Presets 1 to 3 also write to My.Settings, while
        ' 4 does not. Afterwards the saved colours are put back into the Code_ fields and My.Settings.
        Dim sRows As Color = My.Settings.RowsDefaultCellStyle
        Dim sAlt As Color = My.Settings.AlternatingRowsDefaultCellStyle
        Dim sSelBack As Color = My.Settings.SelectionBackColor
        Dim sSelFore As Color = My.Settings.SelectionForeColor
        Design_einrichten_1()
        Design_einrichten_2()
        Design_einrichten_3()
        Design_einrichten_4()
        Code_RowsDefaultCellStyle = sRows
        Code_AlternatingRowsDefaultCellStyle = sAlt
        Code_SelectionBackColor = sSelBack
        Code_SelectionForeColor = sSelFore
        ' Writes the restored colours and saves them. For example, if the saved selection colour
        ' is dark red, preset 3 writes (51,51,51), and this call puts dark red back, so
        ' My.Settings ends as it began.
        Design_wegspeichern()
    End Sub

    ''' <summary>
    ''' Fills the Code_ fields with the first preset, paints DGV1 with them and saves them at once.
    ''' Any later reader of My.Settings therefore sees this preset.
    ''' </summary>
    Private Sub Design_einrichten_1()


        ' The leading 255 is the alpha value, so these colours are fully opaque, just like the
        ' three-argument forms in the other presets.
        Code_RowsDefaultCellStyle = Color.FromArgb(255, 255, 255, 255)
        Code_AlternatingRowsDefaultCellStyle = Color.FromArgb(255, 255, 255, 153)
        Code_SelectionBackColor = Color.FromArgb(255, 0, 0, 255)
        Code_SelectionForeColor = Color.FromArgb(255, 255, 255, 0)


        With DGV1
            .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
            .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
            .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
            .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor
            ' Only this preset turns on word wrap in its grid.
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Visible = False

        End With

        Design_wegspeichern()

    End Sub
    ''' <summary>
    ''' Works like preset 1 with green and yellow tones on DGV2, but without word wrap. It also
    ''' saves immediately.
    ''' </summary>
    Private Sub Design_einrichten_2()

        Code_RowsDefaultCellStyle = Color.FromArgb(255, 255, 153)
        Code_AlternatingRowsDefaultCellStyle = Color.FromArgb(255, 204, 153)
        Code_SelectionBackColor = Color.FromArgb(0, 128, 0)
        Code_SelectionForeColor = Color.FromArgb(255, 255, 0)


        With DGV2

            .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
            .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
            .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
            .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Visible = False
        End With
        Design_wegspeichern()
    End Sub
    ''' <summary>
    ''' Applies the grey preset to DGV3 and saves it immediately.
    ''' </summary>
    Private Sub Design_einrichten_3()

        Code_RowsDefaultCellStyle = Color.FromArgb(255, 255, 255)
        Code_AlternatingRowsDefaultCellStyle = Color.FromArgb(192, 192, 192)
        Code_SelectionBackColor = Color.FromArgb(51, 51, 51)
        Code_SelectionForeColor = Color.FromArgb(255, 255, 255)

        With DGV3
            .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
            .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
            .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
            .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Visible = False
        End With
        Design_wegspeichern()
    End Sub
    ''' <summary>
    ''' Sets the fields and paints DGV4 but does not call Design_wegspeichern. Choosing this preset
    ''' is therefore stored only when FormClosing or Button1 saves the Code_ fields.
    ''' </summary>
    Private Sub Design_einrichten_4()

        'Hintergrundfarbe : 255;255;255
        'Backcolor Zeile1: 255;255;255
        'AlternativeCell: 170;255;255
        'Select Zeile: zur Verdeutlichung 0;0;255 SelectionForeColor: 255;255;0

        Code_RowsDefaultCellStyle = Color.FromArgb(255, 255, 255)
        Code_AlternatingRowsDefaultCellStyle = Color.FromArgb(170, 255, 255)
        Code_SelectionBackColor = Color.FromArgb(0, 0, 255)
        Code_SelectionForeColor = Color.FromArgb(255, 255, 0)

        With DGV4
            .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
            .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
            .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
            .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Visible = False
        End With

    End Sub

    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so the Checked assignments in FillDGV do not
    ''' re-run a preset.
    ''' </summary>
    Private Sub rbtn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn1.Click
        Design_einrichten_1()
    End Sub
    Private Sub rbtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn2.Click
        Design_einrichten_2()
    End Sub
    Private Sub rbtn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn3.Click
        Design_einrichten_3()
    End Sub
    Private Sub rbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn4.Click
        Design_einrichten_4()
    End Sub
    ''' <summary>
    ''' Copies the four Code_ fields into the user settings and persists them with Save.
    ''' </summary>
    Private Sub Design_wegspeichern()
        My.Settings.RowsDefaultCellStyle = Code_RowsDefaultCellStyle
        My.Settings.AlternatingRowsDefaultCellStyle = Code_AlternatingRowsDefaultCellStyle
        My.Settings.SelectionBackColor = Code_SelectionBackColor
        My.Settings.SelectionForeColor = Code_SelectionForeColor
        My.Settings.Save()
    End Sub

    Private Sub frmEinstellungen_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Leaves a 40-pixel margin under the bar: a 600-pixel form with a 22-pixel status strip
        ' gives a bar height of 538.
        OutBar1.Height = Me.Height - StatusStrip1.Height - 40
    End Sub

    Private Sub frmEinstellungen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves whatever the Code_ fields hold at closing time, meaning the last preset clicked or
        ' the last colour picked for DGV5.
        My.Settings.RowsDefaultCellStyle = Code_RowsDefaultCellStyle
        My.Settings.AlternatingRowsDefaultCellStyle = Code_AlternatingRowsDefaultCellStyle
        My.Settings.SelectionBackColor = Code_SelectionBackColor
        My.Settings.SelectionForeColor = Code_SelectionForeColor
        My.Settings.Save()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    Private Sub chkUpdateCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpdateCheck.Click
        ' A CheckBox has already toggled Checked when Click fires, so the stored value matches the
        ' box as the user sees it.
        If chkUpdateCheck.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AutoUpdateCheck", True)
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "AutoUpdateCheck", False)

        End If
    End Sub

    ''' <summary>
    ''' Writes the choice to the registry for the next start and updates the shared variable so the
    ''' running program uses it at once.
    ''' </summary>
    Private Sub radioNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioNormal.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", True)
        BevorzugteDarstellung = True


    End Sub

    Private Sub radioBuckfast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioBuckfast.Click
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Darstellung", False)
        BevorzugteDarstellung = False

    End Sub

    ''' <summary>
    ''' Only records the choice. DGV5 picks it up the next time Grid5_einrichten runs after a colour
    ''' dialog.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click

        If CheckBox1.CheckState = CheckState.Checked Then
            SchriftBold = True
        Else
            SchriftBold = False

        End If

    End Sub
    ''' <summary>
    ''' Repaints DGV4 from the current Code_ fields without changing them, like the second half of
    ''' Design_einrichten_4.
    ''' </summary>
    Private Sub Eigen_Design()

        With DGV4
            .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
            .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
            .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
            .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Visible = False
        End With
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ColorDialog1.ShowDialog()
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Code_RowsDefaultCellStyle = Me.ColorDialog1.Color
            DGV5.RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
        End If
    End Sub

    Private Sub btnSetColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ColorDialog1.FullOpen = True
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Code_RowsDefaultCellStyle = Me.ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' FullOpen shows the custom-colour section. If the dialog is cancelled, the field keeps its
    ''' old value, but DGV5 is still repainted.
    ''' </summary>
    Private Sub btnCellHighlightFore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCellHighlightFore.Click
        ColorDialog1.FullOpen = True
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Code_SelectionForeColor = Me.ColorDialog1.Color
        End If
        Grid5_einrichten()
    End Sub

    Private Sub btnCellHighlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCellHighlight.Click
        ColorDialog1.FullOpen = True
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Code_SelectionBackColor = Me.ColorDialog1.Color
        End If
        Grid5_einrichten()
    End Sub

    Private Sub btnCellAlternatv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCellAlternatv.Click
        ColorDialog1.FullOpen = True
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Code_AlternatingRowsDefaultCellStyle = Me.ColorDialog1.Color
        End If
        Grid5_einrichten()
    End Sub

    Private Sub btnCellDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCellDefault.Click
        ColorDialog1.FullOpen = True
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Code_RowsDefaultCellStyle = Me.ColorDialog1.Color
        End If
        Grid5_einrichten()
    End Sub

    ''' <summary>
    ''' Paints the custom preview grid DGV5 from the four Code_ fields. The three other colour
    ''' buttons use this method the same way.
    ''' </summary>
    Private Sub Grid5_einrichten()


        With DGV5
            .RowsDefaultCellStyle.BackColor = Code_RowsDefaultCellStyle
            .AlternatingRowsDefaultCellStyle.BackColor = Code_AlternatingRowsDefaultCellStyle
            .RowsDefaultCellStyle.SelectionBackColor = Code_SelectionBackColor
            .RowsDefaultCellStyle.SelectionForeColor = Code_SelectionForeColor
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            ' The font is replaced only when SchriftBold is True. A False value leaves the grid's
            ' current font in place.
            If SchriftBold = True Then .Font = New Font("verdana", 8, FontStyle.Bold)


        End With


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MeineDesignAbspeichern()
    End Sub

    ''' <summary>
    ''' Persists the current Code_ fields in the same way as Design_wegspeichern, so a custom DGV5
    ''' design survives a restart.
    ''' </summary>
    Private Sub MeineDesignAbspeichern()


        My.Settings.RowsDefaultCellStyle = Code_RowsDefaultCellStyle
        My.Settings.AlternatingRowsDefaultCellStyle = Code_AlternatingRowsDefaultCellStyle
        My.Settings.SelectionBackColor = Code_SelectionBackColor
        My.Settings.SelectionForeColor = Code_SelectionForeColor
        My.Settings.Save()


    End Sub


    Private Sub frmEinstellungen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the shared connection once the form has finished closing.
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    Private Sub Hilfe_aufrufen()
        ' Opens the same help topic as the F1 key.
        HTMLHelp_ShowTopic("einstellungen.htm")
    End Sub

    Private Sub frmeinstellungen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 keeps only the modifier bits: Shift+F1 gives 1 and Ctrl+F1
        ' gives 2.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            ' F1 opens the help page for this window whatever modifiers are held.
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                HTMLHelp_ShowTopic("einstellungen.htm")

        End Select

    End Sub 'frmeinstellungen_KeyDown
End Class
