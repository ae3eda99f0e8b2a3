' Provides the dialog for entering one day's weather record. The user picks a sky condition, wind
' direction and strength, element, zodiac sign and moon phase by clicking pictures, and enters
' temperatures, humidity, pressure and precipitation in numeric fields. On load, the grid is bound
' to the Wetter rows of the current year and the last used values are read back from the registry.
' Moon phase and zodiac are derived from the picker's date and derived again whenever the date
' changes. Each picture group works the same way: a click handler stores a small index in a form
' field, and a setter clears every border in the group, raises the one matching that index and
' writes the localized term into a text box. Saving inserts one row built from those fields,
' writes the defaults to the registry and has the weather overview form redisplay; closing also
' writes the defaults before the connection is closed and the form disposed.
Imports System.Data.OleDb

Public Class frmWettereingabe
    Private myDGVSettings As clsDGVSettings
    Private conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Adapter for the Wetter table, replaced on each FillDGVWetter call; its BindingSource feeds
    ''' BindingSourceWetter and through it the grid.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Selected sky condition, 1 to 9, matching Wetter1 to Wetter9; 0, the registry default, raises
    ''' no picture. It is saved in the Wetter column and in the registry.
    ''' </summary>
    Private Wetterindex As Short
    ''' <summary>
    ''' Moon phase step shown by BigMond: 0 to 30 when derived from the date, cycled between 1 and
    ''' 30 by the arrow buttons, and saved as Mondphase.
    ''' </summary>
    Private MondNum As Short
    ''' <summary>
    ''' Wind strength index into Windarray; the arrow buttons keep it between 1 and 6, while a
    ''' stored registry value of 0 selects the unfilled slot 0.
    ''' </summary>
    Private WindMesser As Short
    ''' <summary>
    ''' Wind direction: 0 for no wind and 1 to 8 clockwise from north, in the case order of
    ''' Windrichtung_ermitteln.
    ''' </summary>
    Private Windrichtung As Short
    ''' <summary>
    ''' Element 1 to 4 (root, leaf, blossom, fruit pictures); set by a picture click or implied by
    ''' the zodiac sign, with three signs per element.
    ''' </summary>
    Private Element As Short
    ''' <summary>
    ''' Zodiac sign 1 to 12 in the order of the PicStern controls, not in calendar order: signs 1 to
    ''' 3 belong to element 1, signs 4 to 6 to element 2, and so on.
    ''' </summary>
    Private Zodiac As Short
    ''' <summary>
    ''' Sum of fort1 to fort4, shown in ProgressBar1; each part is 0 or 1 and marks one completed
    ''' input group. Here fort1 is set by a weather choice and fort2 by a wind direction choice.
    ''' </summary>
    Private Fortschritt As Short = 0
    Private fort1 As Short
    Private fort2 As Short
    Private fort3 As Short
    Private fort4 As Short

    ''' <summary>
    ''' Localized wind strength labels at indices 1 to 6; index 0 stays Nothing, so a stored
    ''' strength of 0 leaves txtWind empty.
    ''' </summary>
    Private Windarray(6) As String

    ''' <summary>
    ''' Order matters here: Windarray must be filled before VoreinstellungenHolen indexes it, and
    ''' the sign pictures are given their images before today's date is assigned, because that
    ''' assignment can raise ValueChanged and its handler then redraws the signs.
    ''' </summary>
    Private Sub frmWettereingabe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Height = frmMain.Height
      
        Me.Top = frmMain.Top

        ' ClickID carries the year into the grid filter; later SelectionChanged overwrites it with
        ' the selected row's ID.
        ClickID = GJahr
       
        ' Loads every record whose Jahr equals the year; MoveLast then makes the last loaded row
        ' current.
        Call FillDGVWetter("Wetter", "Jahr", ClickID, True)
        Me.BindingSourceWetter.MoveLast()

        ' Uses the picker's initial value; the later assignment of today's date derives phase and
        ' zodiac again only if it changes the value.
        Mondphase(DateTimePicker1.Value.ToOADate)


        ' Slots 1 to 6 match the range the wind buttons allow; slot 0 is never filled.
        Windarray(1) = GetTerm("windkein")
        Windarray(2) = GetTerm("windleicht")
        Windarray(3) = GetTerm("windmäßig")
        Windarray(4) = GetTerm("windstark")
        Windarray(5) = GetTerm("windsturm")
        Windarray(6) = GetTerm("windorkan")

        Sternzeichen_setzen_nach_Tierkreisname()

        VoreinstellungenHolen()

    

        ' Saving stays disabled until TSNeu prepares a new entry through Textfelder_leeren.
        Control_SaveButton(False)
        DateTimePicker1.Value = Date.Today
        Set_Toolbar_Tooltipps()

        ' Group captions come from shared localized variables and a menu caption lookup.
        GroupBarometer.Text = var_Barometer
        GroupHygrometer.Text = var_Hygrometer
        GroupMondphasen.Text = var_Mondphasen
        GroupNiederschlag.Text = var_Niederschlag
        GroupTierkreise.Text = var_Sternzeichen
        GroupElemente.Text = var_Elemente
        GroupWindrichtung.Text = var_Windrichtung
        GroupWindstärke.Text = var_Windstaerke
        GroupWetter.Text = GetMenuCaption("mnuwetter")

    End Sub
    ''' <summary>
    ''' One handler serves all four toolbar buttons and dispatches on the control name through late
    ''' binding, so a button renamed in the designer no longer matches its branch.
    ''' </summary>
    Private Sub TSNeu_Click(sender As Object, e As EventArgs) Handles TSNeu.Click, TSExit.Click, TSSave.Click, TSHelp.Click

        Select Case sender.name
            Case "TSNeu"
                Textfelder_leeren()
            Case "TSSave"
                Neues_Wetter_anlegen()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close() ' Mono: erst schließen (FormClosing ruft Schließen), sonst bleiben die Fenster darunter gesperrt
        End Select
    End Sub
    Private Sub Set_Toolbar_Tooltipps()
        ' Each tooltip starts with ToolInfo and ends with a line feed plus a space; the button
        ' text comes from a separate term.
        TSNeu.ToolTipText = ToolInfo & GetTerm("tippNeu") & vbLf & " "
        TSNeu.Text = GetTerm("Neu")
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")
        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")
        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
    End Sub

    Private Sub Control_NeuButton(ByVal modi As Boolean)
        TSNeu.Enabled = modi
    End Sub

    Private Sub Control_SaveButton(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub


    ''' <summary>
    ''' Builds a table adapter for Tabelle restricted to rows where IDCode matches Clickcode, with
    ''' Alle passed through. The grid is rebound only when FillTable reports success; otherwise it
    ''' keeps its previous data source.
    ''' </summary>
    Private Sub FillDGVWetter(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        Me.mTA = GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        Me.mTA.ReadOnly = False
        If Me.mTA.FillTable Then
            Me.BindingSourceWetter.DataSource = Me.mTA.BindingSource
            Me.DataGridView1.DataSource = Me.BindingSourceWetter
        End If
    End Sub
    ''' <summary>
    ''' Restores the last saved inputs from the current user's registry, each defaulting to 0. All
    ''' reads share one Try: an unconvertible value, or a WindMesser above 6, throws. The exception
    ''' is swallowed, so the remaining values keep their designer defaults and the highlighting
    ''' steps at the end are skipped.
    ''' </summary>
    Private Sub VoreinstellungenHolen()
        Try
            txtTemperatur_von.Value = CDec(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Temperatur_von", "0"))
            txtTemperatur_bis.Value = CDec(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Temperatur_bis", "0"))
            txtNiederschlag.Value = CDec(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Niederschlag", "0"))
            txtBarometer.Value = CDec(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Barometer", "0"))
            txtHygrometer.Value = CDec(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Hygrometer", "0"))
            txtNiederschlag.Value = CDec(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Niederschlag", "0"))
            Wetterindex = CShort(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Wetterindex", "0"))
            Windrichtung = CShort(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Windrichtung", "0"))
            WindMesser = CShort(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\WindMesser", "0"))
            ' Needs Windarray to be filled already, which the Load handler does first.
            txtWind.Text = Windarray(WindMesser)
            ' Both setters also raise the progress bar, so restored defaults count as completed
            ' input even when the stored index is 0.
            Wetter_setzen_nachVoreinstellung()
            Windrichtung_ermitteln()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' No text box is cleared here: only the progress counters are zeroed and saving is enabled, so
    ''' the current selections and values carry over into the next record.
    ''' </summary>
    Private Sub Textfelder_leeren()
        fort1 = 0
        fort2 = 0
        fort3 = 0
        fort4 = 0
        Fortschritt = 0
        Control_SaveButton(True)
    End Sub
    ''' <summary>
    ''' The nine direction handlers differ only in the index they store, and each index must match
    ''' its case in Windrichtung_ermitteln.
    ''' </summary>
    Private Sub PickeinWind_Click(sender As System.Object, e As System.EventArgs) Handles PickeinWind.Click
        Windrichtung = 0
        Windrichtung_ermitteln()
    End Sub
    Private Sub PNord_Click(sender As System.Object, e As System.EventArgs) Handles PNord.Click
        Windrichtung = 1
        Windrichtung_ermitteln()
    End Sub
    Private Sub PNordOst_Click(sender As System.Object, e As System.EventArgs) Handles PNordOst.Click
        Windrichtung = 2
        Windrichtung_ermitteln()
    End Sub
    Private Sub POst_Click(sender As System.Object, e As System.EventArgs) Handles POst.Click
        Windrichtung = 3
        Windrichtung_ermitteln()
    End Sub
    Private Sub PSüdOst_Click(sender As System.Object, e As System.EventArgs) Handles PSüdOst.Click
        Windrichtung = 4
        Windrichtung_ermitteln()
    End Sub
    Private Sub PSüd_Click(sender As System.Object, e As System.EventArgs) Handles PSüd.Click
        Windrichtung = 5
        Windrichtung_ermitteln()
    End Sub
    Private Sub PSüdWest_Click(sender As System.Object, e As System.EventArgs) Handles PSüdWest.Click
        Windrichtung = 6
        Windrichtung_ermitteln()
    End Sub
    Private Sub PWest_Click(sender As System.Object, e As System.EventArgs) Handles PWest.Click
        Windrichtung = 7
        Windrichtung_ermitteln()
    End Sub
    Private Sub PNordWest_Click(sender As System.Object, e As System.EventArgs) Handles PNordWest.Click
        Windrichtung = 8
        Windrichtung_ermitteln()
    End Sub
    ''' <summary>
    ''' Clears every direction picture so that only one is raised afterwards.
    ''' </summary>
    Private Sub Windrichtungen_zuücksetzen()
        PNord.BorderStyle = BorderStyle.None
        PNordOst.BorderStyle = BorderStyle.None
        PWest.BorderStyle = BorderStyle.None
        PSüdWest.BorderStyle = BorderStyle.None
        PSüd.BorderStyle = BorderStyle.None
        PSüdOst.BorderStyle = BorderStyle.None
        POst.BorderStyle = BorderStyle.None
        PNordWest.BorderStyle = BorderStyle.None
        PickeinWind.BorderStyle = BorderStyle.None

    End Sub

    ''' <summary>
    ''' Resets all nine borders, raises the one for Windrichtung and shows its localized name. A
    ''' value outside 0 to 8 matches no case, so nothing is raised and the text is unchanged, yet
    ''' fort2 is still set.
    ''' </summary>
    Private Sub Windrichtung_ermitteln()
        Windrichtungen_zuücksetzen()

        Select Case Windrichtung

            Case 0
                PickeinWind.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("windkein")

            Case 1
                PNord.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("Nord")

            Case 2
                PNordOst.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("NordOst")

            Case 3
                POst.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("Ost")

            Case 4
                PSüdOst.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("SüdOst")

            Case 5
                PSüd.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("Süd")

            Case 6
                PSüdWest.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("SüdWest")

            Case 7
                PWest.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("West")

            Case 8
                PNordWest.BorderStyle = BorderStyle.Fixed3D
                txtWindrichtung.Text = GetTerm("NordWest")

        End Select
        ' Any call counts as a chosen direction for the progress bar.
        fort2 = 1

        Call Fortschritt_anzeigen()

    End Sub
    ''' <summary>
    ''' The nine weather handlers store 1 to 9, one more than the case they select in
    ''' Wetter_setzen_nachVoreinstellung.
    ''' </summary>
    Private Sub Wetter1_Click(sender As System.Object, e As System.EventArgs) Handles Wetter1.Click
        Wetterindex = 1
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter2_Click(sender As System.Object, e As System.EventArgs) Handles Wetter2.Click
        Wetterindex = 2
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter3_Click(sender As System.Object, e As System.EventArgs) Handles Wetter3.Click
        Wetterindex = 3
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter4_Click(sender As System.Object, e As System.EventArgs) Handles Wetter4.Click
        Wetterindex = 4
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter5_Click(sender As System.Object, e As System.EventArgs) Handles Wetter5.Click
        Wetterindex = 5
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter6_Click(sender As System.Object, e As System.EventArgs) Handles Wetter6.Click
        Wetterindex = 6
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter7_Click(sender As System.Object, e As System.EventArgs) Handles Wetter7.Click
        Wetterindex = 7
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter8_Click(sender As System.Object, e As System.EventArgs) Handles Wetter8.Click
        Wetterindex = 8
        Wetter_setzen_nachVoreinstellung()
    End Sub
    Private Sub Wetter9_Click(sender As System.Object, e As System.EventArgs) Handles Wetter9.Click
        Wetterindex = 9
        Wetter_setzen_nachVoreinstellung()
    End Sub
    ''' <summary>
    ''' Clears all nine weather pictures before one is raised.
    ''' </summary>
    Private Sub Wetter_zurücksetzen()
        Wetter1.BorderStyle = BorderStyle.None
        Wetter2.BorderStyle = BorderStyle.None
        Wetter3.BorderStyle = BorderStyle.None
        Wetter4.BorderStyle = BorderStyle.None
        Wetter5.BorderStyle = BorderStyle.None
        Wetter6.BorderStyle = BorderStyle.None
        Wetter7.BorderStyle = BorderStyle.None
        Wetter8.BorderStyle = BorderStyle.None
        Wetter9.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Shifts Wetterindex to zero-based cases: index 1 (Wetter1) is case 0 and index 9 is case 8.
    ''' Index 0, the registry default, gives -1, so no picture is raised and txtWetter keeps its
    ''' previous text, but fort1 is still set.
    ''' </summary>
    Private Sub Wetter_setzen_nachVoreinstellung()
        Wetter_zurücksetzen()
        Select Case Wetterindex - 1
            Case 0
                Wetter1.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("sonne")
            Case 1
                Wetter2.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wetterleicht")
            Case 2
                Wetter3.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wetterstark")
            Case 3
                Wetter4.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wetterleichterregen")
            Case 4
                Wetter5.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wetterstarkerregen")
            Case 5
                Wetter6.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wetterleichterschnee")
            Case 6
                Wetter7.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wetterstarkerschnee")
            Case 7
                Wetter8.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wettergewitter")
            Case 8
                Wetter9.BorderStyle = BorderStyle.Fixed3D
                txtWetter.Text = GetTerm("wettersturm")
        End Select
        fort1 = 1
        Call Fortschritt_anzeigen()

    End Sub
    ''' <summary>
    ''' Clamped at 6, the last filled slot of Windarray; from 6, a press stays at 6.
    ''' </summary>
    Private Sub WindUp_Click(sender As System.Object, e As System.EventArgs) Handles WindUp.Click
        WindMesser = WindMesser + 1
        If WindMesser > 6 Then WindMesser = 6
        txtWind.Text = Windarray(WindMesser)
    End Sub
    ''' <summary>
    ''' Clamped at 1, so slot 0 is reached only through a stored registry value; from 0, a press
    ''' gives -1, which becomes 1.
    ''' </summary>
    Private Sub WindDown_Click(sender As System.Object, e As System.EventArgs) Handles WindDown.Click
        WindMesser = WindMesser - 1
        If WindMesser < 1 Then WindMesser = 1
        txtWind.Text = Windarray(WindMesser)
    End Sub
    ''' <summary>
    ''' A direct element choice leaves Zodiac unchanged, so element and sign are stored
    ''' independently.
    ''' </summary>
    Private Sub picElementWurzel_Click(sender As System.Object, e As System.EventArgs) Handles picElementWurzel.Click
        Element = 1
        Elemente_setzen()
    End Sub
    Private Sub picElementBlatt_Click(sender As System.Object, e As System.EventArgs) Handles picElementBlatt.Click
        Element = 2
        Elemente_setzen()
    End Sub
    Private Sub picElementBlüte_Click(sender As System.Object, e As System.EventArgs) Handles picElementBlüte.Click
        Element = 3
        Elemente_setzen()
    End Sub
    Private Sub picElementFrucht_Click(sender As System.Object, e As System.EventArgs) Handles picElementFrucht.Click
        Element = 4
        Elemente_setzen()
    End Sub
    ''' <summary>
    ''' Clears the four element pictures before one is raised.
    ''' </summary>
    Private Sub Elemente_zurücksetzen()
        picElementWurzel.BorderStyle = BorderStyle.None
        picElementBlatt.BorderStyle = BorderStyle.None
        picElementBlüte.BorderStyle = BorderStyle.None
        picElementFrucht.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Uses the same zero-based shift as the weather: Element 1 is case 0. A value outside 1 to 4
    ''' raises nothing. This setter does not touch the progress counters.
    ''' </summary>
    Private Sub Elemente_setzen()
        Elemente_zurücksetzen()
        Select Case Element - 1
            Case 0
                picElementWurzel.BorderStyle = BorderStyle.Fixed3D
                txtElemente.Text = GetTerm("elementwurzel")
            Case 1
                picElementBlatt.BorderStyle = BorderStyle.Fixed3D
                txtElemente.Text = GetTerm("elementblatt")
            Case 2
                picElementBlüte.BorderStyle = BorderStyle.Fixed3D
                txtElemente.Text = GetTerm("elementbluete")
            Case 3
                picElementFrucht.BorderStyle = BorderStyle.Fixed3D
                txtElemente.Text = GetTerm("elementfrucht")
        End Select

     
    End Sub
    ''' <summary>
    ''' Binds twelve images to the PicStern controls in their display order; Sternzeichen32 must
    ''' hold at least twelve images, or the indexer throws.
    ''' </summary>
    Private Sub Sternzeichen_zuordnen()
        PicStern1.Image = Sternzeichen32.Images(0)
        PicStern11.Image = Sternzeichen32.Images(1)
        PicStern111.Image = Sternzeichen32.Images(2)
        PicStern2.Image = Sternzeichen32.Images(3)
        PicStern22.Image = Sternzeichen32.Images(4)
        PicStern222.Image = Sternzeichen32.Images(5)
        PicStern3.Image = Sternzeichen32.Images(6)
        PicStern33.Image = Sternzeichen32.Images(7)
        PicStern333.Image = Sternzeichen32.Images(8)
        PicStern4.Image = Sternzeichen32.Images(9)
        PicStern44.Image = Sternzeichen32.Images(10)
        PicStern444.Image = Sternzeichen32.Images(11)

    End Sub


    ''' <summary>
    ''' Each sign handler resets the sign borders, stores the sign number, raises its own picture
    ''' and forces the element of its group of three, so Element follows the sign.
    ''' </summary>
    Private Sub PicStern1_Click(sender As System.Object, e As System.EventArgs) Handles PicStern1.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 1
        PicStern1.BorderStyle = BorderStyle.Fixed3D
        Element = 1
        Elemente_setzen()
    End Sub
    Private Sub PicStern11_Click(sender As System.Object, e As System.EventArgs) Handles PicStern11.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 2
        PicStern11.BorderStyle = BorderStyle.Fixed3D
        Element = 1
        Elemente_setzen()
    End Sub
    Private Sub PicStern111_Click(sender As System.Object, e As System.EventArgs) Handles PicStern111.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 3
        PicStern111.BorderStyle = BorderStyle.Fixed3D
        Element = 1
        Elemente_setzen()
    End Sub
    Private Sub PicStern2_Click(sender As System.Object, e As System.EventArgs) Handles PicStern2.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 4
        PicStern2.BorderStyle = BorderStyle.Fixed3D
        Element = 2
        Elemente_setzen()
    End Sub
    Private Sub PicStern22_Click(sender As System.Object, e As System.EventArgs) Handles PicStern22.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 5
        PicStern22.BorderStyle = BorderStyle.Fixed3D
        Element = 2
        Elemente_setzen()
    End Sub
    Private Sub PicStern222_Click(sender As System.Object, e As System.EventArgs) Handles PicStern222.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 6
        PicStern222.BorderStyle = BorderStyle.Fixed3D
        Element = 2
        Elemente_setzen()
    End Sub
    Private Sub PicStern3_Click(sender As System.Object, e As System.EventArgs) Handles PicStern3.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 7
        PicStern3.BorderStyle = BorderStyle.Fixed3D
        Element = 3
        Elemente_setzen()
    End Sub
    Private Sub PicStern33_Click(sender As System.Object, e As System.EventArgs) Handles PicStern33.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 8
        PicStern33.BorderStyle = BorderStyle.Fixed3D
        Element = 3
        Elemente_setzen()
    End Sub
    Private Sub PicStern333_Click(sender As System.Object, e As System.EventArgs) Handles PicStern333.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 9
        PicStern333.BorderStyle = BorderStyle.Fixed3D
        Element = 3
        Elemente_setzen()
    End Sub
    Private Sub PicStern4_Click(sender As System.Object, e As System.EventArgs) Handles PicStern4.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 10
        PicStern4.BorderStyle = BorderStyle.Fixed3D
        Element = 4
        Elemente_setzen()
    End Sub
    Private Sub PicStern44_Click(sender As System.Object, e As System.EventArgs) Handles PicStern44.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 11
        PicStern44.BorderStyle = BorderStyle.Fixed3D
        Element = 4
        Elemente_setzen()
    End Sub
    Private Sub PicStern444_Click(sender As System.Object, e As System.EventArgs) Handles PicStern444.Click
        Sternzeichen_zurücksetzen()
        Zodiac = 12
        PicStern444.BorderStyle = BorderStyle.Fixed3D
        Element = 4
        Elemente_setzen()
    End Sub

    ''' <summary>
    ''' Clears all twelve sign pictures; Sternzeichen_setzen_nach_Tierkreisname relies on this
    ''' having run, because it only raises a border.
    ''' </summary>
    Private Sub Sternzeichen_zurücksetzen()
        PicStern1.BorderStyle = BorderStyle.None
        PicStern11.BorderStyle = BorderStyle.None
        PicStern111.BorderStyle = BorderStyle.None
        PicStern2.BorderStyle = BorderStyle.None
        PicStern22.BorderStyle = BorderStyle.None
        PicStern222.BorderStyle = BorderStyle.None
        PicStern3.BorderStyle = BorderStyle.None
        PicStern33.BorderStyle = BorderStyle.None
        PicStern333.BorderStyle = BorderStyle.None
        PicStern4.BorderStyle = BorderStyle.None
        PicStern44.BorderStyle = BorderStyle.None
        PicStern444.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Sternzeichen_setzen_nach_Tierkreisname()
        'holt sich anhand des Wettertages den aktuellen Tierkreis und den zugehörigen Zodiac und das Element
        Call Sternzeichen_zuordnen()
        ' Sets the shared Tierkreisname from the picker's date; the Select below must list exactly
        ' the names produced there, or no sign is raised and Element and Zodiac keep their
        ' previous values.
        Call TierkreisZeichen_suchen()
        txtSternkreiszeichen.Text = Tierkreisname

        ' Maps each name to its PicStern position and element group, with the same numbering the
        ' click handlers use: for example, Krebs is the fifth picture, Zodiac 5, element 2.
        Select Case Tierkreisname
            Case "Stier"
                PicStern1.BorderStyle = BorderStyle.Fixed3D
                Element = 1
                Zodiac = 1
            Case "Jungfrau"
                PicStern11.BorderStyle = BorderStyle.Fixed3D
                Element = 1
                Zodiac = 2
            Case "Widder"
                PicStern111.BorderStyle = BorderStyle.Fixed3D
                Element = 1
                Zodiac = 3
            Case "Fische"
                PicStern2.BorderStyle = BorderStyle.Fixed3D
                Element = 2
                Zodiac = 4
            Case "Krebs"
                PicStern22.BorderStyle = BorderStyle.Fixed3D
                Element = 2
                Zodiac = 5
            Case "Skorpion"
                PicStern222.BorderStyle = BorderStyle.Fixed3D
                Element = 2
                Zodiac = 6
            Case "Wassermann"
                PicStern3.BorderStyle = BorderStyle.Fixed3D
                Element = 3
                Zodiac = 7
            Case "Zwillinge"
                PicStern33.BorderStyle = BorderStyle.Fixed3D
                Element = 3
                Zodiac = 8
            Case "Waage"
                PicStern333.BorderStyle = BorderStyle.Fixed3D
                Element = 3
                Zodiac = 9
            Case "Steinbock"
                PicStern4.BorderStyle = BorderStyle.Fixed3D
                Element = 4
                Zodiac = 10
            Case "Löwe"
                PicStern44.BorderStyle = BorderStyle.Fixed3D
                Element = 4
                Zodiac = 11
            Case "Schütze"
                PicStern444.BorderStyle = BorderStyle.Fixed3D
                Element = 4
                Zodiac = 12
        End Select

        ' Redraws the element group for the derived Element.
        Call Elemente_setzen()


    End Sub

    ''' <summary>
    ''' Keeps the moon phase, sign and element consistent with the chosen date.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Mondphase(DateTimePicker1.Value.ToOADate)
        ' Tierkreis und Element folgen ebenfalls dem Wettertag (nicht schon in InitializeComponent, vor den Bildern)
        If Sternzeichen32.Images.Count = 0 Then Exit Sub
        ' Needed because the setter below only raises a border and would otherwise leave the
        ' previous sign highlighted too.
        Sternzeichen_zurücksetzen()
        Sternzeichen_setzen_nach_Tierkreisname()
    End Sub

    ' Sternzeichen (Stand der Sonne) des Wettertages: das letzte Zeichen, dessen Beginn (MMTT) erreicht ist
    Private Sub TierkreisZeichen_suchen()
        ' Each beginning is encoded as month*100+day, and the loop keeps the last beginning on or
        ' before the date. For example, 15 March gives 315, which passes 121 and 220 but not 321,
        ' so the result is Fische. Dates before 121 pass none and keep the initial Steinbock, as
        ' do dates from 1222 on.
        Dim Beginn() As Integer = {121, 220, 321, 421, 521, 622, 723, 824, 924, 1024, 1123, 1222}
        Dim Namen() As String = {"Wassermann", "Fische", "Widder", "Stier", "Zwillinge", "Krebs", "Löwe", "Jungfrau", "Waage", "Skorpion", "Schütze", "Steinbock"}
        ' The year is ignored; multiplying the month by 100 keeps every day number below the next
        ' month's range, so plain integer comparison orders the dates.
        Dim Tag As Integer = DateTimePicker1.Value.Month * 100 + DateTimePicker1.Value.Day
        Tierkreisname = "Steinbock"
        For n As Integer = 0 To 11
            If Tag >= Beginn(n) Then Tierkreisname = Namen(n)
        Next
    End Sub
    ''' <summary>
    ''' Derives a phase step from the OLE Automation day count of a date and shows the matching
    ''' image. An exception leaves the previous phase and image in place.
    ''' </summary>
    Public Sub Mondphase(dtpValue As Double)

        Try

            Dim TotalDays As Double = dtpValue

            'Anzahl der Mondzyklen (29,53 Tage)
            TotalDays = (TotalDays / 29.530589) + 0.9291176
            ' Keeps only the fraction of the current cycle, from 0 up to just below 1.
            TotalDays = TotalDays - Int(TotalDays)
            'this gives the current moon phase as a value
            MondNum = CShort(0 + (Int(TotalDays * 30 + 0.5)))

            txtMondphase.Text = CStr(MondNum)
            If MondNum > 30 Then MondNum = 1

            ' dickeMonde needs an image for each step that can occur; a missing index throws and
            ' is caught below, leaving the old image shown.
            BigMond.Image = dickeMonde.Images(MondNum)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Steps one phase back, wrapping from 1 to 30, and shows the step in Label2. MondNum is the
    ''' value saved, so a manual step replaces the one derived from the date.
    ''' </summary>
    Private Sub btnMondBack_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMondBack.MouseDown
        MondNum = MondNum - 1
        If MondNum < 1 Then MondNum = 30
        BigMond.Image = dickeMonde.Images(MondNum)
        Label2.Text = CStr(MondNum)
    End Sub

    ''' <summary>
    ''' Steps one phase forward, wrapping from 30 back to 1.
    ''' </summary>
    Private Sub btnMondNext_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMondNext.MouseDown
        MondNum = MondNum + 1
        If MondNum > 30 Then MondNum = 1
        BigMond.Image = dickeMonde.Images(MondNum)
        Label2.Text = CStr(MondNum)
    End Sub

    ''' <summary>
    ''' Inserts one row with a fresh ID, read through MyNewID after Make_My_New_Id, plus the form's
    ''' current selections. Every value, numeric ones included, is written as a quoted string
    ''' literal. The text fields go through Val, so input without a leading number becomes 0.
    ''' Afterwards, the values become the next defaults and the overview form reloads.
    ''' </summary>
    Private Sub Neues_Wetter_anlegen()
        Dim tmp As String = ""
        Make_My_New_Id()
        ' Datum is the picker's display text, so its layout follows the picker's format setting.
        Datum = DateTimePicker1.Text
        ' Year and month are taken from the picker's date value, independent of the text layout.
        Jahr = DateTimePicker1.Value.Year
        Monat = DateTimePicker1.Value.Month

        Datum = DateTimePicker1.Text

        SQL = "INSERT INTO Wetter (ID,Jahr,Monat,Datum," & _
                                  "Wetter,Temperatur,TemperaturBis,Windrichtung,Wind,Hygrometer,Barometer, Niederschlag,Elemente,Mondphase,Sternzeichen) " & _
                                    "VALUES ('" & MyNewID & "', '" & _
                                              Jahr & "', '" & _
                                              Monat & "', '" & _
                                              Datum & "', '" & _
                                                 Wetterindex & "', '" & _
                                                  Val(txtTemperatur_von.Text) & "', '" & _
                                                  Val(txtTemperatur_bis.Text) & "', '" & _
                                              Windrichtung & "', '" & _
                                              WindMesser & "', '" & _
                                              Val(txtHygrometer.Text) & "', '" & _
                                              Val(txtBarometer.Text) & "', '" & _
                                              Val(txtNiederschlag.Text) & "', '" & _
                                              Element & "', '" & _
                                              MondNum & "', '" & _
                                              Zodiac & "')"

        ' Writes the statement to the debug output only.
        Debug.Print(SQL)
        execNQuery(SQL)
        ' The defaults are stored only after the insert call returns.
        Call Registry_Werte_setzen()
        frmWetter.Daten_Anzeigen()
    End Sub

    ''' <summary>
    ''' Writes to the same key and value names that VoreinstellungenHolen reads. Element, Zodiac and
    ''' the moon phase are not stored; they are derived from the date again on the next load.
    ''' </summary>
    Private Sub Registry_Werte_setzen()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Temperatur_von", txtTemperatur_von.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Temperatur_bis", txtTemperatur_bis.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Barometer", txtBarometer.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Hygrometer", txtHygrometer.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Niederschlag", txtNiederschlag.Value)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Wetterindex", Wetterindex)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\Windrichtung", Windrichtung)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Wetter\WindMesser", WindMesser)
    End Sub

    ''' <summary>
    ''' Keeps the shared ClickID at the ID of the current grid row; with no current row, it keeps
    ''' its previous value, initially the year.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If Me.BindingSourceWetter.Current IsNot Nothing Then
            ClickID = Me.BindingSourceWetter.Current("ID")
        End If
    End Sub
    ''' <summary>
    ''' Each part is 0 or 1, so the sum runs from 0 to 4; ProgressBar1's Maximum must be at least
    ''' that, or assigning Value throws.
    ''' </summary>
    Private Sub Fortschritt_anzeigen()
        Fortschritt = fort1 + fort2 + fort3 + fort4
        ProgressBar1.Value = Fortschritt
    End Sub

    ''' <summary>
    ''' Opens the same topic that F1 opens in the KeyDown handler.
    ''' </summary>
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("wettereingabe.htm")
    End Sub
    ''' <summary>
    ''' F1 opens the help topic for this dialog, the same one the toolbar's help button opens.
    ''' </summary>
    Private Sub frmWettereingabe_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("wettereingabe.htm")


        End If
    End Sub

    ''' <summary>
    ''' Runs on each close of the form, whether through TSExit or the window's own close box, so the
    ''' defaults are saved then too.
    ''' </summary>
    Private Sub frmWettereingabe_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Schließen()
    End Sub
    ''' <summary>
    ''' Saves the defaults and closes the shared connection before disposal. While a handle exists,
    ''' Dispose is queued with BeginInvoke, so it runs after the closing event has finished rather
    ''' than inside it.
    ''' </summary>
    Private Sub Schließen()

        Registry_Werte_setzen()
        CloseMyConnect()

        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog

    End Sub
End Class
