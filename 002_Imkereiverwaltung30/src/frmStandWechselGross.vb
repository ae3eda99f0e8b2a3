Option Explicit On

Imports System.Data.OleDb
Imports System.Math
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
''' <summary>
''' Form for moving many hives at once. Box1 shows the active hives of the source site picked in
''' ComboBox1, and Box2 to Box4 are up to three target sites. Every Ctrl-drop is staged in the
''' Standwechsel table, and only Save writes it to Stockkarten and the movement log.
''' </summary>
Public Class frmStandWechselGross
    Public WithEvents mTA As clsDbIO.clsTableAdapter

    Private STOCK_SIZE As Byte = 60
    Private Const SNAP_DIST As Byte = 10

    Private la As OleDbDataAdapter = Nothing
    Dim SQLStr As String
    Dim ZeichenFarbe As Int16
    Dim MaxVölker As Int16
    Dim backBit As Bitmap
    Dim mButtonList As New List(Of Button)
    Private bieneImage As Image
    Private moveOffset As Point
    Dim VergleichsMerkerStock As String
    Dim Standname As String
    Private mPos As Point         'Position der Maus
    Private mOldCursor As Cursor  'wichtig um den Cursor wieder rückbaubar zu machen
    Dim AlterStandName As String
    Dim AlteStandID As Integer
    Dim Bereich1 As Boolean = False
    Dim Bereich2 As Boolean = False
    Dim Bereich3 As Boolean = False
    Dim Bereich4 As Boolean = False
    Dim SnapZähler1 As Int16 = 0
    Dim SnapZähler2 As Int16 = 0
    Dim SnapZähler3 As Int16 = 0
    Dim SnapZähler4 As Int16 = 0
    Dim StandwechselErfolgt As Boolean = False

    Private Sub frmStandWechselGross_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call modSubModule.Form_in_Form_bringen(Me)

        'Wenn eines der Felder nicht verfügbar ist, dann anlegen diese sind wichtig für die Umverteilung der unterschiedlichen Dinge
        Call modSubModule.Neue_Felder_in_Tabelle_Standwechsel()

        'Die Stände werden als Combo ausgedruckt
        Call Get_Stand_Combos()

        'Daten für Völker aus Standdatei und Stockkartendatei zusammensuchen!
        Call Get_Völker()

        'In Standwechseltabelle die Völker + Standdaten einlesen, um nachher zu speichern.
        Call Stockwerte_einlesen()

        'Merker für Völkerid - also alles im Bildschirmausblick wird nach der Bestätigung um die Merkerid geschrumpft.
        VergleichsMerkerStock = VolkIDMerk

        'für das ganze Formular
        Me.DoubleBuffered = True
        'wieder in bildschirmgerechte Größe bringen - auf Basis der Buttons- siehe OnePage-Lösung für Messeauftritt -Kopie
        Stände_Positionieren()

        ' Save stays disabled until a drop stages a move.
        Call Control_SaveButton(False)
        lblBox1.Text = GetTerm("name")
        lblBox2.Text = lblBox1.Text
        lblBox3.Text = lblBox2.Text
        lblBox4.Text = lblBox3.Text
        Call Set_Toolbar_Tooltipps()
    End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                                         TSSave.Click,
                                                         TSWechsel.Click,
                                                         TSHelp.Click,
                                                         TSExit.Click
        ' Dispatches on the designer Name of the clicked button through a late-bound call, so
        ' renaming a button breaks this Select.
        Select Case sender.name
            Case "TSSave"
                Call Standwechsel_Übertragen()
            Case "TSWechsel"
                frmStandwechsel.ShowDialog()
            Case "TSHelp"
                Call Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select
    End Sub

#Region "Toolbar"
    Private Sub Set_Toolbar_Tooltipps()
        TSSave.ToolTipText = ToolInfo & GetTerm("tippsave") & vbLf & " "
        TSSave.Text = GetTerm("save")

        TSWechsel.ToolTipText = ToolInfo & GetTerm("standwechsel") & " " & GetTerm("allevoelker")
        TSWechsel.Text = GetTerm("standwechsel")

        TSHelp.ToolTipText = ToolInfo & GetTerm("tipphelp") & vbLf & " "
        TSHelp.Text = GetTerm("help")

        TSExit.ToolTipText = ToolInfo & GetTerm("tippExit") & vbLf & " "
        TSExit.Text = GetTerm("exit")
        lblSTRG.Text = GetMessage("pressSTRG")
    End Sub
#End Region

#Region "Menu"
    Private Sub Control_SaveButton(ByVal modi As Boolean)
        TSSave.Enabled = modi
    End Sub
#End Region

    ''' <summary>
    ''' The snap offsets and the region tests depend on these values. Box2.Top is 65 + 320 + 10 =
    ''' 395, and Box3 and Box4 start at 315 and 620, matching the 300 and 600 added in
    ''' EinrastenLinks.
    ''' </summary>
    Private Sub Stände_Positionieren()
        Box1.Top = 65
        Box1.Left = 10
        Box1.Height = 320
        Box1.Width = 990
        Box1.BackColor = Color.Beige


        Box2.Top = Box1.Top + Box1.Height + 10
        Box2.Left = 10
        Box2.Height = Box1.Height
        Box2.Width = 300

        Box3.Top = Box1.Top + Box1.Height + 10
        Box3.Left = 315
        Box3.Height = Box1.Height
        Box3.Width = 300

        Box4.Top = Box1.Top + Box1.Height + 10
        Box4.Left = 620
        Box4.Height = Box1.Height
        Box4.Width = 380

    End Sub

    ''' <summary>
    ''' txtBox1 is bound to StandID of BSStand0, so choosing another source site fires this event.
    ''' The text must convert to an Integer. Reloading also clears the staging table, which drops
    ''' any unsaved moves.
    ''' </summary>
    Private Sub txtBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBox1.TextChanged
        Dim MerkerID As Integer = txtBox1.Text
        Call Get_Völker()
        'In Standwechseltabelle die Völker + Standdaten einlesen, um nachher zu speichern.
        Call Stockwerte_einlesen()
    End Sub

#Region "Daten aus Datenbank einlesen"
    Public Sub Get_Völker()
        Call CloseMyConnect()
        'Völkerdaten einlesen: - Dataset und Tabelle anlegen, die die Daten aufnehmen

        StandID = BSStand0.Current("StandID")

        ' Only active hives of the site currently selected in BSStand0 are listed, ordered by
        ' VolkID.
        la = New OleDbDataAdapter("select * from Stockkarten WHERE inaktiv = False AND STANDID =" & StandID & " Order by VolkID", mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Stockkarten")
        Finally
            mCnn.Close()
        End Try
        Dim mTable As DataTable
        mTable = ds.Tables("Stockkarten")
        BSVölker.DataSource = mTable
        MaxVölker = BSVölker.Count
        Call Buttons_für_Völker_erstellen_Stand0()
    End Sub
    ''' <summary>
    ''' Lays the buttons out row by row from X = 20 and wraps against the form width, not Box1. With
    ''' Width = 1024, a row holds 16 buttons, at X = 20, 80, and so on up to 920.
    ''' </summary>
    Private Sub Buttons_für_Völker_erstellen_Stand0()

        'Schleife: jedesmal wenn ein Datensatz verlesen wird, wird die Position um den Wert setzen ins Bild gebracht.
        Dim VerfügbareHöhe As Int16 = Box1.Top + 25
        Dim aktuelleXPos As Int16 = 20
        Dim NeueButton As Button
        Dim Linker_Rand As Int16 = 0
        Dim Breite, Höhe As Int16
        Dim Beute As String
        'Zurück an den Anfang der BS
        BSVölker.MoveFirst()

        ' Old buttons are removed before new ones are added, so only the current set stays in
        ' mButtonList.
        Call Alle_Völkerbuttons_löschen()
        mButtonList.Clear()

        ' MaxVölker must already hold BSVölker.Count. The loop walks the rows through Current and
        ' MoveNext.
        For aktuelle_Zeile As Integer = 1 To MaxVölker
            NeueButton = New Button

            Beute = BSVölker.Current("Beutenkennung").PadRight(12)
            msgTopp = BSVölker.Current("VolkID") & "  "
            NeueButton.Text = msgTopp & Chr(10) & Beute & "  Kö : " & BSVölker.Current("Zeichennummer")
            Höhe = STOCK_SIZE
            Breite = STOCK_SIZE

            NeueButton.Size = New Size(Breite, Höhe)
            Linker_Rand = Width - 20
            If aktuelleXPos > Linker_Rand - Breite Then
                aktuelleXPos = 20
                VerfügbareHöhe = VerfügbareHöhe + Höhe
            End If
            NeueButton.Location = New Point(aktuelleXPos, VerfügbareHöhe)
            aktuelleXPos = aktuelleXPos + Breite
            ZeichenFarbe = BSVölker.Current("Zeichenfarbe")
            NeueButton.Image = frmImage.Königinnen_48_2.Images.Item(ZeichenFarbe)

            NeueButton.TextAlign = ContentAlignment.BottomLeft
            NeueButton.ImageAlign = ContentAlignment.TopCenter

            AddHandler NeueButton.MouseDown, AddressOf Control_MouseDown 'für den Rechtsklick auf Buttons
            AddHandler NeueButton.MouseMove, AddressOf Control_MouseMove 'für MausDragundDrop
            AddHandler NeueButton.MouseUp, AddressOf Control_MouseUp 'für den Rechtsklick auf Buttons

            Me.Controls.Add(NeueButton)
            mButtonList.Add(NeueButton)
            NeueButton.BringToFront()
            BSVölker.MoveNext()
        Next
    End Sub
    Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Ausgangspunkt und Cursor für das Verschieben merken (gelesen in MouseMove und MouseUp)
        mPos = e.Location
        mOldCursor = CType(sender, Control).Cursor
    End Sub
    Private Sub Control_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim Bereich As Int16
        Dim ctrl As Control
        ctrl = sender
        ' NeueStandID stays 0 unless a Ctrl-drop below picks a region; only a Ctrl-drop is staged.
        Dim NeueStandID As Integer
        Dim VolkID As Integer
        'Cursor auf v zurückstellen, das ursprungscursorbild wiedergeben!
        ctrl.Cursor = mOldCursor
        ctrl.Size.ToString()
        ctrl.Location.ToString()

        'Wenn die TAsten  Volknummer und button.click=true dann klick=aktuelle Nummer gestattet Stock auszuvählen.

        'Wenn STRG und button.click=true dann verschieben

        Dim MaxX, MINy As Integer

        ' Reads the VolkID back from the button text built in Buttons_für_Völker_erstellen_Stand0,
        ' which starts with the ID plus two spaces. Only the first four characters are read, so
        ' "12  ..." gives 12, and the ID must have at most four digits.
        VolkID = (Mid(ctrl.Text, 1, 4))

        ' The check is an exact match, so Ctrl together with Shift or Alt does not count as a
        ' move.
        If ModifierKeys = Keys.Control Then
            ctrl.BackColor = Color.GreenYellow
        End If

        'Überprüfung Bereich - 4 Bereiche abfragen.
        MaxX = ctrl.Location.X
        MINy = ctrl.Location.Y

        ' The region comes from the button's top-left corner, not the drop point. The Box3 test
        ' runs after the Box4 test so it can override it. For example, X = 400 with Box3.Left =
        ' 315 and Box4.Left = 620 gives region 3.
        If MINy > Box2.Top Then
            Bereich1 = False
            Bereich2 = False
            Bereich3 = False
            Bereich4 = True
            'Ermittlung Bereich 4 Abfrage xpos in Bereich wenn NEin ist dann wird der Bereich erkannt.
            If MaxX < Box4.Left Then
                Bereich3 = True
                Bereich4 = False
            End If
            If MaxX < Box3.Left Then
                Bereich2 = True
                Bereich3 = False
                Bereich4 = False
            End If
        End If
        ' A top exactly equal to Box2.Top matches neither branch, so the flags and the region from
        ' the previous drop are kept.
        If MINy < Box2.Top Then
            Bereich1 = True
            Bereich2 = False
            Bereich3 = False
            Bereich4 = False
        End If
        'Mitte von 1 erkennen muss unterhalb liegen! der Mitte des obersten Bereichs.
        If Bereich1 = True Then Bereich = 1
        If Bereich2 = True Then Bereich = 2
        If Bereich3 = True Then Bereich = 3
        If Bereich4 = True Then Bereich = 4
        'Nur wenn control + drag and drop


        If ModifierKeys = Keys.Control Then
            'In den gewählten Bereich snappen.

            Select Case Bereich
                ' Region 1 sets only Left and keeps the dropped height, because EinrastenOben
                ' places rows relative to Box2 only.
                Case 1
                    NeueStandID = txtBox1.Text
                    Standname = ComboBox1.Text
                    Call Snap_In(Bereich)
                    'Neue Positionierung setzen
                    ctrl.Left = EinrastenLinks(SnapZähler1, Bereich)
                    ctrl.Width = STOCK_SIZE
                    ctrl.Height = STOCK_SIZE

                Case 2
                    NeueStandID = txtBox2.Text
                    Standname = ComboBox2.Text
                    Call Snap_In(Bereich)
                    'Neue Positionierung setzen
                    ctrl.Left = EinrastenLinks(SnapZähler2, Bereich)
                    ctrl.Top = EinrastenOben(SnapZähler2)
                    ctrl.Width = STOCK_SIZE
                    ctrl.Height = STOCK_SIZE

                Case 3

                    NeueStandID = txtBox3.Text
                    Standname = ComboBox3.Text
                    Call Snap_In(Bereich)
                    'Neue Positionierung setzen
                    ctrl.Left = EinrastenLinks(SnapZähler3, Bereich)
                    ctrl.Top = EinrastenOben(SnapZähler3)
                    ctrl.Width = STOCK_SIZE
                    ctrl.Height = STOCK_SIZE
                Case 4
                    NeueStandID = txtBox4.Text
                    Standname = ComboBox4.Text
                    Call Snap_In(Bereich)
                    'Neue Positionierung setzen
                    ctrl.Left = EinrastenLinks(SnapZähler4, Bereich)
                    ctrl.Top = EinrastenOben(SnapZähler4)
                    ctrl.Width = STOCK_SIZE
                    ctrl.Height = STOCK_SIZE
            End Select
            'Beim Mouse up mit STRG --> die Tabelle STandwechsel ändern und den entsprechenden Wert eintragen  NeueStandID
            Call Neue_Standposition_speichern_in_Tabelle_Standwechsel(VolkID, NeueStandID, Standname)
        End If
    End Sub

    ''' <summary>
    ''' Counts drops per region, and the count picks the next grid slot. Once a hive is dropped on a
    ''' target, that target's combo is locked so its site cannot change under staged rows. These
    ''' counters are reset only in the Resize handler.
    ''' </summary>
    Private Sub Snap_In(ByVal modus As Int16)
        Select Case modus
            Case 1
                SnapZähler1 = SnapZähler1 + 1
            Case 2
                SnapZähler2 = SnapZähler2 + 1
                ComboBox2.Enabled = False
            Case 3
                SnapZähler3 = SnapZähler3 + 1
                ComboBox3.Enabled = False
            Case 4
                SnapZähler4 = SnapZähler4 + 1
                ComboBox4.Enabled = False


        End Select
    End Sub

    ''' <summary>
    ''' Column of a 3 by 3 grid, with column = (slot - 1) Mod 3 and a step of STOCK_SIZE + 5. Region
    ''' 3 adds 300 and region 4 adds 600. For example, slot 5 in region 3 gives 20 + 65 + 300 = 385.
    ''' A slot outside 1 to 9 returns 0.
    ''' </summary>
    Private Function EinrastenLinks(ByVal Snapzahl As Int16, ByVal modi As Int16) As Int16
        Dim ErhöhungLinks, GesamtLinks As Int16
        If modi = 3 Then
            ErhöhungLinks = 300
        ElseIf modi = 4 Then
            ErhöhungLinks = 600
        End If


        Select Case Snapzahl
            Case 1
                GesamtLinks = 20 + ErhöhungLinks
            Case 2
                GesamtLinks = 20 + STOCK_SIZE + 5 + ErhöhungLinks
            Case 3
                GesamtLinks = 20 + ((STOCK_SIZE + 5) * 2) + ErhöhungLinks
            Case 4
                GesamtLinks = 20 + ErhöhungLinks
            Case 5
                GesamtLinks = 20 + STOCK_SIZE + 5 + ErhöhungLinks
            Case 6
                GesamtLinks = 20 + ((STOCK_SIZE + 5) * 2) + ErhöhungLinks
            Case 7
                GesamtLinks = 20 + ErhöhungLinks
            Case 8
                GesamtLinks = 20 + STOCK_SIZE + 5 + ErhöhungLinks
            Case 9
                GesamtLinks = 20 + ((STOCK_SIZE + 5) * 2) + ErhöhungLinks
        End Select

        Return GesamtLinks
    End Function

    ''' <summary>
    ''' Row of the same grid, with row = (slot - 1) \ 3. With Box2.Top = 395, slot 7 gives 395 + 30
    ''' + 130 = 555. A slot outside 1 to 9 returns 0.
    ''' </summary>
    Private Function EinrastenOben(ByVal Snapzahl As Int16) As Int16

        Dim GesamtOben As Int16
        Select Case Snapzahl
            Case 1
                GesamtOben = Box2.Top + 30
            Case 2
                GesamtOben = Box2.Top + 30
            Case 3
                GesamtOben = Box2.Top + 30
            Case 4
                GesamtOben = Box2.Top + 30 + STOCK_SIZE + 5
            Case 5
                GesamtOben = Box2.Top + 30 + STOCK_SIZE + 5
            Case 6
                GesamtOben = Box2.Top + 30 + STOCK_SIZE + 5
            Case 7
                GesamtOben = Box2.Top + 30 + ((STOCK_SIZE + 5) * 2)
            Case 8
                GesamtOben = Box2.Top + 30 + ((STOCK_SIZE + 5) * 2)
            Case 9
                GesamtOben = Box2.Top + 30 + ((STOCK_SIZE + 5) * 2)
        End Select

        Return GesamtOben
    End Function


    ''' <summary>
    ''' Updates only the staged row and writes no log. The old site is the source site of Box1
    ''' (txtBox1, ComboBox1). Single quotes in names are doubled for the SQL literal.
    ''' </summary>
    Private Sub Neue_Standposition_speichern_in_Tabelle_Standwechsel(ByVal Volki As Integer, ByVal WechselID As Integer, ByVal Standname As String)
        'hier wird lediglich in Standwechsel die ID und Bezeichnung eingetragen.
        'Log wird nicht geführt.

        SQLStr = "UPDATE Standwechsel SET StandID= '" & WechselID & "',Standname= '" & Replace(Standname, "'", "''") & "',StandIDAlt= '" & txtBox1.Text & "',StandNameAlt= '" & Replace(ComboBox1.Text, "'", "''") & "' WHERE VolkID = " & Volki
        Call execNQuery(SQLStr)

        StandwechselErfolgt = True
        Call Control_SaveButton(True)
    End Sub
    Private Sub Standwechsel_Übertragen()
        'Note:  This code will allow saving and updating records
        'VolkID, StandwechselID, 
        Call GetStandwechsel("Standwechsel", "", "", False)

        Dim Anzahlwerte, Zeile As Int16
        Dim Volki As String
        Dim StandID As String
        Dim AktuellerStandName As String

        Dim TypID As String, BeutenID As String

        Zeile = 0

        Anzahlwerte = BSStandwerte.Count
        BSStandwerte.MoveFirst()
        ' MoveNext comes before the writes, so a failing write still moves on to the next row. An
        ' error while reading the fields above skips the MoveNext, and all errors in a row are
        ' swallowed.
        For Zeile = 1 To Anzahlwerte
            Try
                If Not IsDBNull(BSStandwerte.Current("VolkID")) Then
                    Volki = BSStandwerte.Current("VolkID")
                Else : Volki = 0
                End If

                If Not IsDBNull(BSStandwerte.Current("StandID")) Then
                    StandID = BSStandwerte.Current("StandID")
                Else : StandID = 0
                End If

                If Not IsDBNull(BSStandwerte.Current("Standname")) Then
                    Standname = BSStandwerte.Current("Standname")
                Else : Standname = 0
                End If

                If Not IsDBNull(BSStandwerte.Current("StandIDAlt")) Then
                    AlteStandID = CStr(BSStandwerte.Current("StandIDAlt"))
                Else : AlteStandID = 0
                End If

                If Not IsDBNull(BSStandwerte.Current("Standnamealt")) Then
                    AlterStandName = BSStandwerte.Current("Standnamealt")
                Else : AlterStandName = 0
                End If

                BSStandwerte.MoveNext()

                ' The hive record is updated for every staged row, including rows whose site did
                ' not change.
                SQLStr = "UPDATE Stockkarten SET StandID= '" & StandID & "',Stand= '" & Replace(Standname, "'", "''") & "' WHERE VolkID = " & Volki
                Call execNQuery(SQLStr)

                'Eintragen in Standbewegungsbuch
                If AlteStandID <> 0 Then
                    'nur wenn die alte Stand-ID bekannt ist, erfolgt ein Eintrag!!
                    TypID = GetVolkTyp(Volki)
                    ' Log entries are written only when the staged StandIDAlt is not 0. The first
                    ' call books one unit out of the old site, named after ComboBox1, and the
                    ' second books it into the new site.
                    BeutenID = GetBeukenn(Volki)
                    AktuellerStandName = ComboBox1.Text
                    'Beim bisherigen Stand --> Entnahme vom ARBEITSBESTAND --> Zugang beim gewählten Stand.
                    Call Stand_StandBestandskontrolleBewegung_Speichern(False, AlteStandID, AktuellerStandName, Date.Today.Year, Date.Today, "1", BeutenID, Standname, Standname, TypID, GetTerm("standwechsel"), "")
                    Call Stand_StandBestandskontrolleBewegung_Speichern(True, StandID, Standname, Date.Today.Year, Date.Today, "1", BeutenID, AlterStandName, "", TypID, GetTerm("standwechsel"), "")

                End If
            Catch ex As Exception

            End Try
            Volki = ""
            StandID = ""
            Standname = ""
        Next

        'Wenn Felder für Stand-ID löschen

        StandwechselErfolgt = False
        ' Saving rebuilds the buttons and clears the staging table, so nothing is left staged
        ' afterwards.
        Call Control_SaveButton(False)
        'Anzeige in neuer Form aufbauen!
        Call Get_Völker()

        'In Standwechseltabelle die Völker + Standdaten einlesen, um nachher zu speichern.
        Call Stockwerte_einlesen()

    End Sub
    ''' <summary>
    ''' Moves the current row of BSVölker as a side effect. On a null Typ or any error, the function
    ''' returns its implicit value, Nothing.
    ''' </summary>
    Public Function GetVolkTyp(ByVal volkid As String) As String
        Try
            BSVölker.Position = BSVölker.Find("Volkid", volkid)
            If Not IsDBNull(BSVölker.Current("Typ")) Then
                Return BSVölker.Current("Typ")
            Else : Return GetVolkTyp
            End If
        Catch ex As Exception
            'Msg wenn Verbindung fehlgeschlagen.
        End Try
    End Function
    Public Function GetBeukenn(ByVal volkid As String) As String
        Try
            BSVölker.Position = BSVölker.Find("Volkid", volkid)
            If Not IsDBNull(BSVölker.Current("Beutenkennung")) Then
                Return BSVölker.Current("Beutenkennung")
            Else : Return GetBeukenn
            End If
        Catch ex As Exception
            'Msg wenn Verbindung fehlgeschlagen.
        End Try
    End Function


    Private Sub GetStandwechsel(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        'NEw 8/5/07 make the table updatable
        mTA.ReadOnly = False
        If mTA.FillTable() Then
            BSStandwerte.DataSource = mTA.BindingSource
        End If

    End Sub

    ''' <summary>
    ''' Dragging happens only with Ctrl held and the left button pressed. The position is clamped to
    ''' the client area: a negative X becomes 15, a negative Y becomes 410, and the bottom stays 20
    ''' pixels above the limit.
    ''' </summary>
    Private Sub Control_MouseMove(ByVal Sender As Object, ByVal E As MouseEventArgs)

        If ModifierKeys = Keys.Control Then
            Dim ctrlSender As Control
            Dim xMin, xMax, yMin, yMax As Integer


            'Strg-Taste für Standwechsel und Cursorwechsel
            If E.Button = MouseButtons.Left Then

                ctrlSender = Sender
                'Aktuellen Cursor sichern aber brauch ich nicht nach class der höhe und der Breite des Fromulars weil klein.
                ctrlSender.Cursor = Cursors.Hand

                ' Setze die MAx-Werte dass niemand aus dem Bild gesiehrt wird!
                xMax = ClientSize.Width - ctrlSender.Width
                yMax = ClientSize.Height - ctrlSender.Height

                'Unteren linken Punkt von moveOffset verwenden um sicherzustellen, dass der Button nicht abgeschnitten wird.
                xMin = (ctrlSender.Left + (E.X - mPos.X))
                yMin = (ctrlSender.Top + (E.Y - mPos.Y))

                If xMin < 0 Then xMin = 15
                If xMin > xMax Then xMin = xMax
                If yMin < 0 Then yMin = 410
                If yMin > yMax - 20 Then yMin = yMax - 20
                ctrlSender.Left = xMin
                ctrlSender.Top = yMin

                ctrlSender.BringToFront()
            End If

        End If
    End Sub


    ''' <summary>
    ''' Empties Standwechsel and inserts one row per listed hive with its current site. After this
    ''' the staging table mirrors Box1, and an unmoved hive saves back to its own site.
    ''' </summary>
    Private Sub Stockwerte_einlesen()
        'und die Wohnortort aller Stöcke mit entsprechender Stand-ID einlesen, um den Oberen Stand nicht zu überschreiben.

        Dim totalZeile, aktuelleZeile As Int16
        Dim StandID As String
        Dim stockbewohner As String
        Dim VolkID As String
        'Tabelle Standwechsel lehren
        SQL = "DELETE FROM Standwechsel"
        Call execNQuery(SQL)
        'Anzahl der Stöcke feststellen
        MaxVölker = BSVölker.Count
        BSVölker.MoveFirst()
        'Für die Anzahl der Stöcke eine Schleife durchlaufen
        For aktuelleZeile = 1 To MaxVölker
            VolkID = BSVölker.Current("VolkID")
            StandID = BSVölker.Current("StandID")
            stockbewohner = BSVölker.Current("Stand")

            'Als Dummy sicherheitshalber die Bezeichnung des zuvor eingeladenen Standes übertragen!!

            SQL = "INSERT INTO Standwechsel (VolkID,StandID,Standname) VALUES ('" & VolkID & "', '" & StandID & "', '" & Replace(stockbewohner, "'", "''") & "')"
            Call execNQuery(SQL)

            BSVölker.MoveNext()
        Next
        ' Staging restarts here, so the target combos are unlocked again.
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        ComboBox3.Enabled = True
        ComboBox4.Enabled = True
    End Sub

    Private Sub Alle_Völkerbuttons_löschen()
        Try
            Dim ctrl As Button
            For Each ctrl In mButtonList
                Me.Controls.Remove(ctrl)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilding puts every button back into Box1, so the snap counters and region flags restart
    ''' to match. Staged rows in Standwechsel are kept.
    ''' </summary>
    Private Sub frmStandWechselGross_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize

        Call Buttons_für_Völker_erstellen_Stand0()
        SnapZähler1 = 0
        SnapZähler2 = 0
        SnapZähler3 = 0
        SnapZähler4 = 0

        Bereich1 = False
        Bereich2 = False
        Bereich3 = False
        Bereich4 = False
    End Sub

    Private Sub FillStandAlle(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)

        'NEw 8/5/07 make the table updatable
        mTA.ReadOnly = False

        If mTA.FillTable() Then
            BSStand.DataSource = mTA.BindingSource
        End If

    End Sub

    ''' <summary>
    ''' All four BindingSources share one table but keep their own current row, so each combo
    ''' selects independently. Targets are preset to the second, third and fourth site when that
    ''' many exist.
    ''' </summary>
    Private Sub Get_Stand_Combos()
        la = New OleDbDataAdapter("select StandID,Adresse1 from Stand", mCnnStr)
        mCnn.Open()
        Dim dsStand As New DataSet
        Dim mTable As DataTable
        Try
            la.Fill(dsStand, "Stand")
        Finally
            mCnn.Close()
        End Try
        mTable = dsStand.Tables("Stand")
        'Die ERgebnisse in die BS übertragen ACHTUNG Kunden ist keine möglich als Bezeichnung!!!
        BSStand0.DataSource = mTable
        BSStand1.DataSource = mTable
        BSStand2.DataSource = mTable
        BSStand3.DataSource = mTable
        Dim AnzahlStände As Integer = BSStand0.Count
        'Die EInträge in die Combos duplizieren

        With ComboBox1
            .DataSource = BSStand0
            .DisplayMember = "Adresse1"
            .ValueMember = "Adresse1"
            .SelectedIndex = 0
        End With
        ' Selects the source site passed in through Tag, matched against Adresse1.
        ComboBox1.Text = Me.Tag

        Try
            ' These text boxes sit at negative X and are never seen. They only carry the bound
            ' StandID that a drop reads.
            txtBox1.DataBindings.Clear()
            txtBox1.DataBindings.Add("Text", BSStand0, "StandID")
        Catch ex As Exception
        End Try

        With ComboBox2
            .DataSource = BSStand1
            .DisplayMember = "Adresse1"
            If AnzahlStände > 1 Then
                .SelectedIndex = 1
            End If
        End With
        Try
            txtBox2.DataBindings.Add("Text", BSStand1, "StandID")
        Catch ex As Exception
        End Try


        With ComboBox3
            .DataSource = BSStand2
            .DisplayMember = "Adresse1"
            If AnzahlStände > 2 Then
                .SelectedIndex = 2
            End If
        End With
        Try
            txtBox3.DataBindings.Add("Text", BSStand2, "StandID")
        Catch ex As Exception
        End Try


        With ComboBox4
            .DataSource = BSStand3
            .DisplayMember = "Adresse1"
            If AnzahlStände > 3 Then
                .SelectedIndex = 3
            End If
        End With
        Try
            txtBox4.DataBindings.Add("Text", BSStand3, "StandID")
        Catch ex As Exception
        End Try

    End Sub

#End Region

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("standwechsel.htm")
    End Sub

    Private Sub frmStandWechselGross_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)
        ' KeyPreview is on in the designer, so F1 opens the help from any control on the form.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call HTMLHelp_ShowTopic("standwechsel.htm")
        End If
    End Sub

    ''' <summary>
    ''' Staged moves can still be saved here on Yes, and errors are ignored. The form always closes.
    ''' </summary>
    Private Sub frmStandWechselGross_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If StandwechselErfolgt Then
            msg = GetTerm("standwechsel") & " " & GetTerm("uebernehmen") & "  ?"
            msgTopp = GetTerm("achtung")
            If MessageBox.Show((msg), msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then       'Öffnet Meßagebox Frage
                Try
                    Call Standwechsel_Übertragen()
                Catch ex As Exception
                End Try
            End If
        End If
        e.Cancel = False
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        CloseMyConnect()
    End Sub

End Class
