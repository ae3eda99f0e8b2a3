''' <summary>
''' Edits the default values offered for a new hive record card and keeps them in the application
''' settings. On load, the breed and pairing combos are filled from database tables before the saved
''' values are restored. Then the captions and toolbar texts are set. Values without a control of
''' their own live in private fields: the queen marking colour as an image index, the hive colour as
''' an ARGB integer, and the colony type as 1 to 4. Image and button clicks change those fields and
''' the display, and Save writes the fields and the control texts back to My.Settings.
''' </summary>
Public Class frmStockkarteVorbelegung
    ''' <summary>
    ''' Hive colour as an ARGB integer. The initial 0 gives Color.FromArgb(0), which is fully
    ''' transparent.
    ''' </summary>
    Private Beutenfarbe As Integer = 0
    Private Paarung As Integer = 0
    ''' <summary>
    ''' Index into the queen image list. It is stored before clamping, so an out-of-range value is
    ''' saved unchanged.
    ''' </summary>
    Private Zeichenfarbe As Integer = 0
    ''' <summary>
    ''' Colony type 1 to 4. Any other value, including the initial 0, shows no selected image.
    ''' </summary>
    Private Volkstyp As Integer = 0
    Private Paarungstyp As String = ""
    Private Rasse As String = ""
    ''' <summary>
    ''' Holds the colour picked in the dialog until it is converted to Beutenfarbe.
    ''' </summary>
    Dim e_color As Color

#Region "Initalisierungen"
    ''' <summary>
    ''' The combos are filled before Vorbelegung_laden so the saved texts go into combos that
    ''' already have their lists. Set_Labels runs afterwards and overwrites the GroupBeutentyp
    ''' caption that Anzeigen_StockType has just set, so the general term shows until an image is
    ''' clicked.
    ''' </summary>
    Private Sub frmStockkarteVorbelegung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.CenterScreen
        Combo_Einlesen_Rassen()
        Combo_Einlesen_Paarung()
        Vorbelegung_laden()
        Set_Labels()
        txtRasse.Focus()
        Toolbar_einrichten()
    End Sub
    Private Sub Set_Labels()
        ' The title is taken from the checkbox text on the default instance of frmStockkarte.
        Me.Text = frmStockkarte.chkVorbelegung.Text
        GroupKönigin.Text = Terms.GetTerm("königin")
        GroupBeuten.Text = Terms.GetTerm("bienenvolk")
        GroupBeutentyp.Text = Terms.GetTerm("beutentyp")
        lblRasse.Text = Terms.GetTerm("rasse")
        lblZeichenfarbe.Text = Terms.GetTerm("zeichenfarbe")
        lblBeutenfarbe.Text = Terms.GetTerm("beutenfarbe")
        lblBeutentyp.Text = Terms.GetTerm("beutentyp")
        lblDatum.Text = Terms.GetTerm("datum")
        lblWabenmass.Text = Terms.GetTerm("wabenmass")
        lblBrutwaben.Text = Terms.GetTerm("brutwabe")
        lblHonigwaben.Text = Terms.GetTerm("honigwabe")
        lblPaarung.Text = Terms.GetTerm("Paarung")
        lblZüchter.Text = Terms.GetTerm("zuechter")
        lblBelegstelle.Text = Terms.GetTerm("belegstelle")
    End Sub
    Private Sub Toolbar_einrichten()
        ' Each tooltip is the ToolInfo prefix, then the localized text, then a line feed and a
        ' space.
        TSSave.ToolTipText = ToolInfo & Terms.GetMessage("msgalsstandard") + vbLf & " "
        TSSave.Text = Terms.GetTerm("save")
        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") + vbLf & " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") + vbLf & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub
#End Region

#Region "Formular beenden"
    ''' <summary>
    ''' One handler serves all three toolbar items and dispatches on the late-bound sender.name. The
    ''' item names must match these strings, or a click does nothing.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSExit.Click, TSHelp.Click
        Select Case sender.name
            Case "TSSave"
                Speichern_der_Vorbelegung()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Marking colour, hive colour and colony type come from the fields kept by the click handlers.
    ''' Everything else comes from the current control texts.
    ''' </summary>
    Private Sub Speichern_der_Vorbelegung()
        My.Settings.Vorbelegung_Zeichenfarbe = Zeichenfarbe
        My.Settings.Vorbelegung_Rasse = txtRasse.Text
        ' Paarung and Paarungstyp are taken from the current row of the pairing table, not from
        ' the combo text, so both saved values come from the same row; without a row both stay.
        If BindingSourcePaarungstyp.Current IsNot Nothing Then
            Paarung = BindingSourcePaarungstyp.Current("Paarung")
            My.Settings.Vorbelegung_Paarung = Paarung
            Paarungstyp = BindingSourcePaarungstyp.Current("Paarungstyp")
            My.Settings.Vorbelegung_Paarungstyp = Paarungstyp
        End If
        My.Settings.Vorbelegung_Züchter = txtZuechter.Text
        My.Settings.Vorbelegung_Belegstelle = txtBelegstelle.Text
        My.Settings.Vorbelegung_Beutenfarbe = Beutenfarbe
        My.Settings.Vorbelegung_Beutentyp = txtBeutentyp.Text
        My.Settings.Vorbelegung_Wabenmass = txtWabenmass.Text
        My.Settings.Vorbelegung_Brutwaben = txtBrutwaben.Text
        My.Settings.Vorbelegung_Honigwaben = txtHonigwaben.Text
        My.Settings.Vorbelegung_Beute_Volkstyp = Volkstyp
        ' Without this call the changed settings last only for the running session.
        My.Settings.Save()
    End Sub

    Private Sub Vorbelegung_laden()

        ' Any exception ends the restore at that step and is swallowed. The display calls below
        ' still run with whatever the fields hold by then.
        Try
            txtRasse.Text = My.Settings.Vorbelegung_Rasse
            Zeichenfarbe = My.Settings.Vorbelegung_Zeichenfarbe
            Paarung = My.Settings.Vorbelegung_Paarung
            Paarungstyp = My.Settings.Vorbelegung_Paarungstyp
            txtPaarungstyp.Text = Paarungstyp
            txtZuechter.Text = My.Settings.Vorbelegung_Züchter
            txtBelegstelle.Text = My.Settings.Vorbelegung_Belegstelle
            Beutenfarbe = My.Settings.Vorbelegung_Beutenfarbe
            ' For example, a saved value of -16776961 (0xFF0000FF) becomes opaque blue in the
            ' picture box.
            Beutenfarbe_einlesen(Color.FromArgb(Beutenfarbe))
            txtBeutentyp.Text = My.Settings.Vorbelegung_Beutentyp
            txtWabenmass.Text = My.Settings.Vorbelegung_Wabenmass
            txtBrutwaben.Text = My.Settings.Vorbelegung_Brutwaben
            txtHonigwaben.Text = My.Settings.Vorbelegung_Honigwaben
            Volkstyp = My.Settings.Vorbelegung_Beute_Volkstyp
        Catch ex As Exception
        End Try
        ' The Integer field is narrowed to the Short parameter. KöniginFarbeAnzeigen then writes
        ' it back to Zeichenfarbe.
        KöniginFarbeAnzeigen(Zeichenfarbe)
        Anzeigen_StockType()
    End Sub
#End Region

#Region "Beutenfarbe anzeigen"
    Private Sub PicBeutenfarbe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBeutenfarbe.Click
        ' FullOpen shows the custom colour part of the dialog immediately.
        ColorDialog1.FullOpen = True
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            e_color = ColorDialog1.Color
        Else
            Exit Sub
        End If
        ' On cancel, the colour shown and saved stays as it was.
        Beutenfarbe = e_color.ToArgb()
        ' The colour goes through ToArgb and FromArgb, so the picture box shows exactly what will
        ' be saved.
        Beutenfarbe_einlesen(Color.FromArgb(Beutenfarbe))
    End Sub

    Private Sub Beutenfarbe_einlesen(ByVal farbe As Color)
        PicBeutenfarbe.BackColor = farbe
    End Sub

#End Region

#Region "Combos für Rasse und Paarung füllen"
    Private Sub Combo_Einlesen_Rassen()

        ' Reads the table ZuchtRassen with empty ID and click codes and Alle set to False.
        FillRassen("ZuchtRassen", "", "", False)

        With txtRasse
            .DataSource = BindingSourceRassen
            .DisplayMember = "Rasse"
        End With

    End Sub
    Private Sub FillRassen(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        ' mTA is a shared field. After both fill methods have run it holds the pairing adapter.
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' The binding source gets data only when FillTable succeeds. Otherwise the combo stays
        ' bound to an empty source.
        If mTA.FillTable Then
            BindingSourceRassen.DataSource = mTA.BindingSource
        End If
    End Sub
    Private Sub Combo_Einlesen_Paarung()

        ' Same pattern as the breeds, for the table ZuchtPaarungstyp.
        FillDGVPaarung("ZuchtPaarungstyp", "", "", False)

        With txtPaarungstyp
            .DataSource = BindingSourcePaarungstyp
            .DisplayMember = "Paarungstyp"
        End With

    End Sub
    Private Sub FillDGVPaarung(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        ' If FillTable fails, BindingSourcePaarungstyp has no current row, and saving then leaves
        ' the pairing settings unchanged.
        If mTA.FillTable Then
            BindingSourcePaarungstyp.DataSource = mTA.BindingSource
        End If
    End Sub
#End Region

#Region "Bilder mit Farbe bzw. Beuten anzeigen und auswählen"
    ''' <summary>
    ''' The six buttons map to image indices 0 to 5, in the order neutral, blue, white, yellow, red,
    ''' green.
    ''' </summary>
    Private Sub btnNeutral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeutral.Click
        KöniginFarbeAnzeigen(0)
    End Sub
    Private Sub btnblau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnblau.Click
        KöniginFarbeAnzeigen(1)
    End Sub
    Private Sub btnweiss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweiss.Click
        KöniginFarbeAnzeigen(2)
    End Sub
    Private Sub btngelb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngelb.Click
        KöniginFarbeAnzeigen(3)
    End Sub
    Private Sub btnrot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrot.Click
        KöniginFarbeAnzeigen(4)
    End Sub
    Private Sub btngrün_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngrün.Click
        KöniginFarbeAnzeigen(5)
    End Sub

    ''' <summary>
    ''' Only the displayed index is clamped. For example, 7 leaves Zeichenfarbe at 7 but shows image
    ''' 5, and -1 shows image 0.
    ''' </summary>
    Private Sub KöniginFarbeAnzeigen(ByVal ImageNummer As Short)
        Zeichenfarbe = ImageNummer
        If ImageNummer < 0 Then ImageNummer = 0
        If ImageNummer > 5 Then ImageNummer = 5
        PictureBoxKö.Image = frmImage.Königinnen_PNG.Images(ImageNummer)
    End Sub

    Private Sub PicEWK_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEwK.Click
        ' The string "1" is converted implicitly to the Integer field. The handler reacts to a
        ' single click despite its name.
        Volkstyp = "1"
        Anzeigen_StockType()
    End Sub
    Private Sub PicBegattung_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBegattung.Click
        Volkstyp = "2"
        Anzeigen_StockType()
    End Sub
    Private Sub PicAbleger_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAbleger.Click
        Volkstyp = "3"
        Anzeigen_StockType()
    End Sub
    Private Sub PicWirtschaft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWirtschaft.Click
        Volkstyp = "4"
        Anzeigen_StockType()
    End Sub
    ''' <summary>
    ''' Resets all four colony images to unselected, so at most one stays highlighted after a
    ''' selection.
    ''' </summary>
    Private Sub Pics_aus()

        PicEwK.BorderStyle = BorderStyle.None
        PicBegattung.BorderStyle = BorderStyle.None
        PicAbleger.BorderStyle = BorderStyle.None
        PicWirtschaft.BorderStyle = BorderStyle.None

        PicEwK.BackColor = Color.Gainsboro
        PicBegattung.BackColor = Color.Gainsboro
        PicAbleger.BackColor = Color.Gainsboro
        PicWirtschaft.BackColor = Color.Gainsboro


    End Sub
    ''' <summary>
    ''' Only values 1 to 4 are handled. For any other value Pics_aus is not called, and the images
    ''' and caption keep their current state. The caption is padded to 30 characters with PadRight.
    ''' </summary>
    Private Sub Anzeigen_StockType()
        Try

            Select Case Volkstyp
                Case 1
                    Pics_aus()
                    PicEwK.BorderStyle = BorderStyle.Fixed3D
                    PicEwK.BackColor = Color.Red
                    GroupBeutentyp.Text = Terms.GetTerm("ewk").PadRight(30)
                Case 2
                    Pics_aus()
                    PicBegattung.BorderStyle = BorderStyle.Fixed3D
                    PicBegattung.BackColor = Color.Red
                    GroupBeutentyp.Text = Terms.GetTerm("Mehrwabenkästchen").PadRight(30)
                Case 3
                    Pics_aus()
                    PicAbleger.BorderStyle = BorderStyle.Fixed3D
                    PicAbleger.BackColor = Color.Red
                    GroupBeutentyp.Text = Terms.GetTerm("Ableger").PadRight(30)
                Case 4
                    Pics_aus()
                    PicWirtschaft.BorderStyle = BorderStyle.Fixed3D
                    PicWirtschaft.BackColor = Color.Red
                    GroupBeutentyp.Text = Terms.GetTerm("Wirtschaftsvolk").PadRight(30)
            End Select
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Controlevents abfangen"
    Private Sub frmStockkarteVorbelegung_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        ' Leaves the close going ahead even if an earlier handler cancelled it.
        e.Cancel = False
    End Sub
#End Region

#Region "Hilfe"

    Private Sub Hilfe_aufrufen()
        ' Opens the same help topic that F1 opens in the KeyDown handler.
        HTMLHelp_ShowTopic("stockkartevoreinstellung.htm")
    End Sub
    Private Sub frmStockkarteVorbelegung_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 moves the modifier bits down. Shift gives 1, Control 2 and
        ' Alt 4, and combinations add up, so Ctrl+Shift gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            ' Zeroing KeyCode changes only the local copy, not the key event itself.
            KeyCode = 0
            HTMLHelp_ShowTopic("stockkartevoreinstellung.htm")
        End If

    End Sub

#End Region


End Class
