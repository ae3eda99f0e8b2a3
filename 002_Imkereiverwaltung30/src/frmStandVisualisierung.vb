Imports System.Data.OleDb

''' <summary>
''' Lageplan eines Standes: die Völker (Stockkarten.WertX/WertY) und die vier Himmelsrichtungen
''' (Standwerte, Richtung 1-4) lassen sich mit der Maus verschieben; ein Klick auf ein Volk öffnet die Stockkarte.
''' Eingabe: die globale StandID des aufrufenden Formulars.
''' </summary>
Public Class frmStandVisualisierung

    Private mPos As Point          'Position der Maus beim Drücken
    Private Verschoben As Boolean  'zwischen MouseDown und MouseUp bewegt: kein Klick

    Private Sub frmStandVisualisierung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("visualisierung")
        TSSave.Text = Terms.GetTerm("save")
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.Text = Terms.GetTerm("exit")
        Call Lageplan_zeichnen()
    End Sub

    Private Sub Lageplan_zeichnen()
        PanelStand.Controls.Clear()
        Dim XP As Integer = 10
        For Each Volk As DataRow In Tabelle_lesen("select * from Stockkarten WHERE inaktiv = False AND StandID = ? Order by VolkID").Rows
            Dim Knopf As New Button
            Knopf.Tag = Volk("VolkID")
            Knopf.Name = "Volk"
            Knopf.Text = Volk("Beutenkennung").ToString & vbLf & "Kö : " & Volk("Zeichennummer").ToString
            Knopf.Size = New Size(80, 70)
            Knopf.Image = frmImage.Königinnen_48_2.Images.Item(CInt(Val(Volk("Zeichenfarbe") & "")))
            Knopf.TextAlign = ContentAlignment.BottomCenter
            Knopf.ImageAlign = ContentAlignment.TopCenter
            ' Ohne gespeicherte Lage stehen die Völker nebeneinander
            If Val(Volk("WertX") & "") = 0 And Val(Volk("WertY") & "") = 0 Then
                Knopf.Location = New Point(XP, 300) : XP += 85
            Else
                Knopf.Location = New Point(Volk("WertX"), Volk("WertY"))
            End If
            Ziehbar_machen(Knopf)
            AddHandler Knopf.MouseUp, AddressOf Volk_MouseUp
        Next
        For Each Richtung As DataRow In Tabelle_lesen("select * from Standwerte WHERE StandID = ? Order by Richtung").Rows
            Dim Marke As New Label
            Marke.Tag = Richtung("ID")
            Marke.Name = "Richtung"
            ' Richtung 1 links, 2 oben, 3 rechts, 4 unten (Grundwerte eines neuen Standes)
            Marke.Text = Mid("WNOS", CInt(Richtung("Richtung")), 1)
            Marke.Font = New Font(Font.FontFamily, 16, FontStyle.Bold)
            Marke.AutoSize = True
            Marke.Location = New Point(Richtung("WertX"), Richtung("WertY"))
            Ziehbar_machen(Marke)
        Next
    End Sub

    Private Function Tabelle_lesen(ByVal sqlText As String) As DataTable
        Dim la As New OleDbDataAdapter(sqlText, mCnnStr)
        la.SelectCommand.Parameters.AddWithValue("?", StandID)
        Dim ds As New DataSet
        la.Fill(ds, "Liste")
        Return ds.Tables("Liste")
    End Function

    Private Sub Ziehbar_machen(ByVal ctrl As Control)
        AddHandler ctrl.MouseDown, AddressOf Control_MouseDown
        AddHandler ctrl.MouseMove, AddressOf Control_MouseMove
        PanelStand.Controls.Add(ctrl)
        ctrl.BringToFront()
    End Sub

    Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        mPos = e.Location
        Verschoben = False
    End Sub

    Private Sub Control_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim ctrl As Control = sender
        ' Innerhalb der (rollbaren) Fläche bleiben
        ctrl.Left = Math.Max(0, Math.Min(PanelStand.DisplayRectangle.Width - ctrl.Width, ctrl.Left + e.X - mPos.X))
        ctrl.Top = Math.Max(0, Math.Min(PanelStand.DisplayRectangle.Height - ctrl.Height, ctrl.Top + e.Y - mPos.Y))
        Verschoben = True
        TSSave.Enabled = True
    End Sub

    Private Sub Volk_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If Verschoben OrElse e.Button <> MouseButtons.Left Then Exit Sub
        ' Klick: die Stockkarte des Volkes öffnen (wie frmStandMain.Übergabe)
        VolkIDMerk = sender.Tag
        Me.Tag = VolkIDMerk
        KommeVonVisualisierung = True
        ' Aus der offenen Stockkarte geöffnet: dort das Volk zeigen (ShowDialog einer offenen Form wirft)
        If frmStockkarte.Visible Then frmStockkarte.Stock_laden(VolkIDMerk) : frmStockkarte.Daten_Anzeigen_Stock() : Close() : Exit Sub
        frmStockkarte.ShowDialog()
    End Sub

    ' Lage der Völker und der Himmelsrichtungen speichern
    Private Sub Lage_speichern()
        ' Lage in der Fläche, unabhängig davon, wie weit sie gerollt ist
        Dim Rollen As Point = PanelStand.AutoScrollPosition
        For Each ctrl As Control In PanelStand.Controls
            If ctrl.Name = "Volk" Then
                Befehl_mit_Werten("UPDATE Stockkarten SET WertX=?, WertY=? WHERE VolkID=?", ctrl.Left - Rollen.X, ctrl.Top - Rollen.Y, ctrl.Tag)
            Else
                Befehl_mit_Werten("UPDATE Standwerte SET WertX=?, WertY=? WHERE ID=?", ctrl.Left - Rollen.X, ctrl.Top - Rollen.Y, ctrl.Tag)
            End If
        Next
        TSSave.Enabled = False
    End Sub

    Private Sub TSSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSSave.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSSave" : Call Lage_speichern()
            Case "TSHelp" : HTMLHelp_ShowTopic("visualisierung.htm")
            Case "TSExit" : Me.Close()
        End Select
    End Sub


    Private Sub frmStandVisualisierung_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then HTMLHelp_ShowTopic("visualisierung.htm")
    End Sub

    Private Sub frmStandVisualisierung_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

End Class
