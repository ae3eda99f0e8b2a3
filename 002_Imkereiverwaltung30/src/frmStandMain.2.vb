Partial Public Class frmStandMain
    Inherits System.Windows.Forms.Form

    Private Sub frmStandMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        myDGVSettings = New clsDGVSettings(DGVStand)
        Form_in_Form_bringen(Me)
        ' The column checks run before any data is read, so later queries and bindings find the
        ' new fields.
        Neues_Feld_Bieneninspektor()
        Neues_Feld_ImkerNummer()
        Neues_Feld_Fluradresse()
        Control_Settings()
        Get_Meine_Adresse()
        Get_Stand_Daten_DGV()
        ' DoEvents lets the form repaint between the slower loading steps.
        My.Application.DoEvents()
        ' After the stands are loaded, an empty list puts the form straight into new-entry mode.
        If BSStand.Count = 0 Then NEU = True
        Combo_Einlesen_Veterinär()
        Combo_Einlesen_Inspektor()
        Get_Völker()
        My.Application.DoEvents()
        Daten_Anbinden_Textfelder()
        Control_Delete_Button(False)
        Text_Check(Me.Controls, False)

        CreateKontextMenu_Print()
        Set_Toolbar_Tooltipps()

    End Sub

    Private Sub Neues_Feld_Fluradresse()
        ' ========================
        ' ######################################################################
        ' Abfrage nach Existenz des Feldes [Fluradresse]
        ' ######################################################################
        If ModuleTabellenexist.dbFieldExists("StandKoordinaten", "Fluradresse") = False Then
            ' Neue Spalte einfügen
            SQL = "ALTER TABLE StandKoordinaten ADD COLUMN [Fluradresse] varchar(35)"
            Call execNQuery(SQL)
            ' Wert vergeben für Metafeld
            SQL = "UPDATE StandKoordinaten SET Fluradresse = 0"
            ' The UPDATE must follow the ALTER, because the column has to exist before existing
            ' rows can be given a value.
            Call execNQuery(SQL)
        End If

    End Sub

    Private Sub Get_Meine_Adresse()
        'ds füllen
        la = New OleDb.OleDbDataAdapter("select * from  MyAdress", mCnnStr)
        mCnn.Open()
        Dim ds As New DataSet
        ' The table name given to Fill must match the name used in the lookup below, or dt is
        ' Nothing.
        la.Fill(ds, "MyAdress")
        mCnn.Close()
        Dim dt As DataTable = ds.Tables("MyAdress")
        BSMyAdress.DataSource = dt
    End Sub

    Private Sub Control_Settings()
        Me.Text = GetMenuCaption("mnustandverwaltung")
        ' The grid fills the form width less 30 pixels, so a 1000 pixel form gives a 970 pixel
        ' grid starting 5 pixels from the edge.
        DGVStand.Width = Me.Width - 30
        DGVStand.Left = 5
        GroupBoxStand.Left = DGVStand.Left
        GroupBoxStand.Top = 280
        GroupBoxStand.Text = GetTerm("datenallgemein")
        ' The quality and plants group boxes share the same position to the right of the general
        ' box, and only one is meant to be visible at a time.
        GroupBoxStandQualität.Left = GroupBoxStand.Width + 20
        GroupBoxStandQualität.Top = 280
        GroupBoxStandQualität.Width = 560
        GroupBoxStandQualität.Text = GetTerm("qualität")
        GroupStandPflanzen.Left = GroupBoxStand.Width + 20
        GroupStandPflanzen.Top = 280
        GroupStandPflanzen.Width = 560
        GroupStandPflanzen.Text = GetTerm("pflanzen")
        ' btnPflanzen and btnQualität sit on the same spot, and only btnPflanzen is shown at
        ' start.
        btnPflanzen.Top = 205
        btnPflanzen.Left = 370
        btnPflanzen.Visible = True
        btnQualität.Top = 205
        btnQualität.Left = 370
        btnQualität.Visible = False
        PictureBox1.Top = 590
        PictureBox1.Left = 890
        PictureBox1.Visible = False
        btnBild.Top = PictureBox1.Top
        ' The picture button sits 25 pixels to the left of the picture box, on the same top line.
        btnBild.Left = PictureBox1.Left - 25
        ToolTip1.SetToolTip(btnBild, GetTerm("bildpfad"))
        Set_Labels_Standdaten()
        DataGrid_einrichten(DGVStand, 30, 35)
        DataGrid_einrichten(DGVPflanzen, 30, 35)
        btnSave.Enabled = False
        GroupStandPflanzen.Visible = False
        lblBildpfad.Visible = False
        txtBildpfad.Visible = False
        ToolTip1.SetToolTip(btnMaps, Toolmsg)

    End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, _
                                                                                        TSSave.Click, _
                                                                                        TSCancel.Click, _
                                                                                        TSFahrzeug.Click, _
                                                                                        TSVisual.Click, _
                                                                                        TSErnte.Click, _
                                                                                        TSStandwechsel.Click, _
                                                                                        TSVoelker.Click, _
                                                                                        TSBestandsbuch.Click, _
                                                                                        TSFirst.Click, _
                                                                                        TSBack.Click, _
                                                                                        TSNext.Click, _
                                                                                        TSLast.Click, _
                                                                                        TSHelp.Click, _
                                                                                        TSExit.Click

        ' Routing goes by the control's Name, and there is no Else branch, so renaming a toolbar
        ' button in the designer makes its click silently do nothing.
        Select Case sender.name
            Case "TSNeu" : Call Neuer_Stand()
            Case "TSSave" : Call Speichern_Neue_Standdaten()
            Case "TSCancel" : Call Position_Stand_löschen()
            Case "TSPrint" : Call Drucken_Standliste()
            Case "TSFahrzeug" : Call StandBesuch_aktieren()
            Case "TSVisual" : Call Visualisierung_aktieren()
            Case "TSErnte" : Call Schleuderung_aktieren()
            Case "TSStandwechsel" : Call StandWechselGross_aktieren()
            Case "TSVoelker" : Call VölkerErstellen_aktieren()
            Case "TSBestandsbuch" : Call Bestandsbuch_aktieren()
            Case "TSFirst" : Call BSStand.MoveFirst()
            Case "TSBack" : Call BSStand.MovePrevious()
            Case "TSNext" : Call BSStand.MoveNext()
            Case "TSLast" : Call BSStand.MoveLast()
            Case "TSHelp" : Call Hilfe_aufrufen()
            Case "TSExit" : Close()
        End Select
    End Sub

    Private Sub btnAmtsmeldung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmtsmeldung.Click
        Bestandskontrolle_aktieren()
    End Sub

    Private Sub txtInspektorHelpID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInspektorHelpID.TextChanged
        ' The ID box always mirrors the helper field, so the stored inspector ID follows whatever
        ' is written there.
        txtInspektorID.Text = txtInspektorHelpID.Text
    End Sub

    Public Sub CreateKontextMenu_Print()
        ' The owners are created with empty text, so appending their Text to a caption only adds
        ' the preceding space.
        Dim myPrintItem1 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click1")
        Dim myPrintItem2 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click2")
        Dim myPrintItem3 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click3")
        Dim myPrintItem4 As ToolStripMenuItem = CreateMenuItem(text:="", name:="Click4")
        ' Subitems definieren
        Dim myPrintSubItem As ToolStripMenuItem
        Dim whatPrint As String = GetTerm("printlist")
        ' Click1 --> Liste der Bienenstände
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " " & GetTerm("bienenstand") & " " & myPrintItem1.Text, name:="Click1")
        AddSubItem(owner:=myPrintItem1, item:=myPrintSubItem)
        ' Click2 --> Liste der Bienenvölker
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " " & GetTerm("bienenvölker") & myPrintItem2.Text, name:="Click2")
        AddSubItem(owner:=myPrintItem2, item:=myPrintSubItem)
        ' Click3 --> Liste der Honigernte
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " " & GetTerm("honigernte") & " " & myPrintItem3.Text, name:="Click3")
        AddSubItem(owner:=myPrintItem3, item:=myPrintSubItem)
        ' Click4 --> Liste der QR-Codes
        myPrintSubItem = CreateMenuItem(text:=whatPrint & " -QR-Codes " & myPrintItem4.Text, name:="Click4")
        AddSubItem(owner:=myPrintItem4, item:=myPrintSubItem)

        myMenu.Items.Add(myPrintItem1)
        myMenu.Items.Add(New ToolStripSeparator())


    End Sub

    Private Function CreateMenuItem(ByVal text As String, _
                                Optional ByVal name As String = "") As System.Windows.Forms.ToolStripMenuItem
        ' Every item built here, owner or sub-item, is wired to ContextMenu_Click, which picks the
        ' print routine by the item's Name.
        Dim handler As System.EventHandler = AddressOf ContextMenu_Click
        Dim item As New System.Windows.Forms.ToolStripMenuItem(text, Nothing, handler, name)
        Return item
    End Function

    Private Sub AddSubItem(ByVal owner As System.Windows.Forms.ToolStripMenuItem, ByVal item As System.Windows.Forms.ToolStripMenuItem)
        ' The sub-item is placed directly in the TSPrint drop-down, which is where the print lists
        ' are offered.
        TSPrint.DropDownItems.Add(item)
        ' The owner's own click handler is removed, so clicking an owner entry prints nothing and
        ' only the sub-item, which carries the same name, starts the print.
        RemoveHandler owner.Click, AddressOf ContextMenu_Click
    End Sub

    Private Sub ContextMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CType throws if the sender is not a ToolStripMenuItem, and a name other than Click1 to
        ' Click4 does nothing.
        Dim item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Select Case item.Name
            Case "Click1" : Call Drucken_Standliste()
            Case "Click2" : Call Drucken_Völkerliste()
            Case "Click3" : Call Drucken_Honigliste()
            Case "Click4" : Call Drucken_QR_Liste()
        End Select
    End Sub

    ''' <summary>
    ''' This handler runs on MouseEnter, so the lease data is queried again every time the pointer
    ''' enters the button.
    ''' </summary>
    Private Sub btnAdressen_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdressen.MouseEnter
        ' Toolmsg is cleared first, so a failed lookup never shows the landlord of the previously
        ' selected stand.
        Toolmsg = ""
        Try

            ' OleDb binds parameters by position, so the single ? receives StandID whatever name
            ' the parameter is given.
            la = New OleDb.OleDbDataAdapter("select * from Standverpaechter WHERE StandID=?", mCnnStr)
            la.SelectCommand.Parameters.AddWithValue("@StandID", StandID)
            mCnn.Open()
            Dim ds As New DataSet
            la.Fill(ds, "Standverpaechter")
            mCnn.Close()
            Dim dt As DataTable = ds.Tables("Standverpaechter")
            BSPacht.DataSource = dt
            ' Chr(10) separates the lines of the tooltip, for example name, town, lease and lease
            ' end date on four lines.
            Toolmsg = CStr(BSPacht.Current("Name")) & Chr(10) & _
                    CStr(BSPacht.Current("Wohnort")) & Chr(10) & _
                    CStr(BSPacht.Current("Pacht")) & Chr(10) & _
                    CStr(BSPacht.Current("Pachtablaufdatum")) & Chr(10)

        Catch ex As Exception
            ' With no landlord row, or a field that cannot be converted, the tooltip shows a
            ' question mark instead.
            Toolmsg = Toolmsg & " ?" & Chr(10) & Chr(10)
        End Try

        ToolTip1.SetToolTip(btnAdressen, Toolmsg)

    End Sub

End Class
