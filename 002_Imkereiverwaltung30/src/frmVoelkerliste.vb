' Lists bee colonies from the Stockkarten table in a grid. Picture boxes and buttons filter the
' list, and the form can reactivate inactive colonies, merge two colonies and start report
' printing. Each filter handler passes a numbered query from GetRadioSQL to Stock_laden1, which
' copies every result row into mDT with a marking-colour image and binds a view of it to DGV.
' Merging needs a fixed order: TSVereinen shows the merge group, btnBasis records the colony to
' keep, btnUebernahme records the colony to remove, and only then are the two merge buttons
' enabled. SQLStr keeps the last list query, so reloads after a merge and the printed reports use
' the same selection.
Imports System.Data.OleDb
Imports System
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic

Public Class frmVoelkerliste
    Private conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Adapter for the most recent list query; Stock_laden1 replaces it on every load.
    ''' </summary>
    Private la As OleDbDataAdapter = Nothing
    Dim inaktivCheck As Boolean = False
    ''' <summary>
    ''' VolkID of the colony to be removed by a merge, set by btnUebernahme_Click, and of the colony
    ''' to be reactivated, set by Volk_Reaktivieren.
    ''' </summary>
    Dim LoeschID As Integer
    Dim LastClick As Short = 0
    Dim mDocCounter As Integer
    Dim mPageCounter As Integer
    Dim mNumPagesToPrint As Integer
    Dim mNumRowsToPrint As Integer
    Dim mZeilenzähler As Integer
    ''' <summary>
    ''' View over mDT that is bound to DGV; it is rebuilt on each load together with mDT.
    ''' </summary>
    Private WithEvents mDV As DataView
    Private WithEvents mCm As CurrencyManager
    ''' <summary>
    ''' Grid table built by Stock_laden1. Its column names are the ones Grid_einrichten and the
    ''' click handlers look up.
    ''' </summary>
    Private WithEvents mDT As DataTable
    Private mCurrentRow() As Object



    Private Sub frmStockVoelker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form_in_Form_bringen(Me)
        Me.Text = GetTerm("listendarstellung") & " " & GetTerm("bienenvölker")

        DataGrid_einrichten(DGV, 36, 36)

        ' The start list uses query 15, the same query that unchecking chkInaktiv loads.
        Stock_laden1(GetRadioSQL(SQL, 15))

        PictureBox0.Image = frmImage.Königinnen_48_2.Images(0)
        PictureBox1.Image = frmImage.Königinnen_48_2.Images(1)
        PictureBox2.Image = frmImage.Königinnen_48_2.Images(2)
        PictureBox3.Image = frmImage.Königinnen_48_2.Images(3)
        PictureBox4.Image = frmImage.Königinnen_48_2.Images(4)
        PictureBox5.Image = frmImage.Königinnen_48_2.Images(5)

        ' Full grid height while the merge group is hidden; Vereinigung_einschalten shrinks it to
        ' 340 to make room.
        DGV.Height = 500
        GroupVereinigung.Visible = False
        btnUebernahme.Text = GetTerm("Bienenvolk") & " " & GetTerm("uebernehmen")
        ControlTexte_setzen()
        ' Selects the grid row of the colony in VolkID. When that colony is not in the loaded
        ' list, the first row stays current.
        For Each r As System.Windows.Forms.DataGridViewRow In DGV.Rows
            ' Compared as text, so the Integer VolkID and the cell value match by their string
            ' form.
            If r.Cells("VolkID").Value.ToString() = CStr(VolkID) Then
                DGV.CurrentCell = r.Cells("Beutenkennung")
                Exit For
            End If
        Next
        ' Runs after the list is bound, because the columns it formats exist only once DGV has a
        ' data source.
        Grid_einrichten()
    End Sub


    '----------------------------------------------
    Private Sub TSReaktivieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSReaktivieren.Click

        Volk_Reaktivieren()

    End Sub

    '----------------------------------------------
    Private Sub TSVereinen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSVereinen.Click

        Vereinigung_einschalten()

    End Sub
    '----------------------------------------------
    Private Sub TSHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSHelp.Click

        Hilfe_aufrufen()

    End Sub
    '----------------------------------------------
    Private Sub TSExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSExit.Click

        Me.Close()

    End Sub
    '----------------------------------------------
    Private Sub ControlTexte_setzen()
        ' Every toolbar text comes from GetTerm, and its tooltip repeats that text after a warning
        ' prefix.
        TSReaktivieren.Text = GetTerm("Reaktivieren")
        TSReaktivieren.ToolTipText = "Achtung ! " & vbLf & vbLf & TSReaktivieren.Text & vbLf & vbLf

        TSVereinen.Text = GetTerm("Vereinen")
        TSVereinen.ToolTipText = "Achtung ! " & vbLf & vbLf & TSVereinen.Text & vbLf

        TSHelp.Text = GetTerm("help")
        TSHelp.ToolTipText = "Achtung ! " & vbLf & vbLf & TSHelp.Text & vbLf

        TSPrint.Text = GetTerm("printliste") & " " & GetTerm("bienenstand")
        TSPrint.ToolTipText = "Achtung ! " & vbLf & vbLf & TSPrint.Text & vbLf

        TSPrintListe.Text = GetTerm("printliste") & " " & GetTerm("bienenvolk")
        TSPrintListe.ToolTipText = "Achtung ! " & vbLf & vbLf & TSPrintListe.Text & vbLf


        TSPrintListeKontrolle.Text = GetTerm("printliste") & " " & GetTerm("ap_völkerkkontrolle")
        TSPrintListeKontrolle.ToolTipText = "Achtung ! " & vbLf & vbLf & TSPrintListeKontrolle.Text & vbLf


        TSExit.Text = GetTerm("exit")
        TSExit.ToolTipText = "Achtung ! " & vbLf & vbLf & TSExit.Text & vbLf


        GroupBeutentyp.Text = GetTerm("anzeigeoption")
        GroupVereinigung.Text = GetTerm("Bienenvolk") & " " & GetTerm("uebernehmen")
        btnBasis.Text = GetTerm("Bienenvolk")
        btnVereinigen.Text = GetTerm("uebernehmen")  '"ohne Daten übernehmen"
        btnVereinigenmit.Text = GetTerm("datenuebernahme")  ' "Mit Daten übernehmen"
        btnBasis.Text = GetTerm("Bienenvolk")

        btnZuchtvolk.Text = GetTerm("zuchtvolk")
        btnDrohnenvolk.Text = GetTerm("drohnenvolk")
        btnPrüfvolk.Text = GetTerm("pruefvolk")

    End Sub

    ''' <summary>
    ''' Opens the merge panel with all three follow-up buttons disabled. The user must first pick
    ''' the colony to keep with btnBasis, which Buttons_pruefen enables only when the list has rows.
    ''' </summary>
    Private Sub Vereinigung_einschalten()

        DGV.Height = 340
        GroupVereinigung.Visible = True
        btnUebernahme.Enabled = False
        btnVereinigen.Enabled = False
        btnVereinigenmit.Enabled = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Stock_laden1(GetRadioSQL(SQL, 15))
        Coolbar_Vereinen_Button_AN()

    End Sub

    Private Sub PicEwK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEWK.Click

        ' Stock_laden1 calls Buttons_pruefen before BSStockanzeige receives the new table, so only
        ' this second call sees the new row count. The other filter handlers repeat the same
        ' pattern.
        Stock_laden1(GetRadioSQL(SQL, 8))
        Buttons_pruefen()

    End Sub

    Private Sub PicBegattung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBegattung.Click

        Stock_laden1(GetRadioSQL(SQL, 9))
        Buttons_pruefen()

    End Sub

    Private Sub PicAbleger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAbleger.Click

        Stock_laden1(GetRadioSQL(SQL, 10))
        Buttons_pruefen()

    End Sub

    Private Sub PicWirtschaft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWirtschaft.Click

        Stock_laden1(GetRadioSQL(SQL, 11))
        Buttons_pruefen()

    End Sub


    Private Sub btnZuchtvolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZuchtvolk.Click

        Stock_laden1(GetRadioSQL(SQL, 12))
        Buttons_pruefen()

    End Sub

    Private Sub btnPrüfvolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrüfvolk.Click

        Stock_laden1(GetRadioSQL(SQL, 13))
        Buttons_pruefen()

    End Sub

    Private Sub btnDrohnenvolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrohnenvolk.Click

        Stock_laden1(GetRadioSQL(SQL, 14))
        Buttons_pruefen()

    End Sub


    Private Sub PicAlle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAlle.Click
        Stock_laden1(GetRadioSQL(SQL, 23))
        Buttons_pruefen()
    End Sub


    Private Sub chkInaktiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInaktiv.Click

        ' Checked loads query 22 and allows only reactivation. Unchecked returns to the start
        ' query 15, whose load switches reactivation off again through Buttons_pruefen.
        If chkInaktiv.Checked Then

            inaktivCheck = True
            Stock_laden1(GetRadioSQL(SQL, 22))
            ' Required because Stock_laden1 calls Buttons_pruefen, which clears the checkbox;
            ' without this line the box would appear unchecked while the inactive list is shown.
            chkInaktiv.Checked = True
            Coolbar_Vereinen_Button_AUS()
            Coolbar_Aktivieren_Button_AN()
            ' Merging is blocked while the inactive list is shown, so only the reactivate button
            ' acts on these rows.
            btnBasis.Enabled = False
            btnUebernahme.Enabled = False
            btnVereinigen.Enabled = False
            btnVereinigenmit.Enabled = False

        Else

            inaktivCheck = False
            Stock_laden1(GetRadioSQL(SQL, 15))
        End If
    End Sub


    ''' <summary>
    ''' PictureBox0 to PictureBox5 show images 0 to 5 of the queen image list and load queries 16 to
    ''' 21 in the same order.
    ''' </summary>
    Private Sub PictureBox0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox0.Click

        Stock_laden1(GetRadioSQL(SQL, 16))
        Buttons_pruefen()

    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Stock_laden1(GetRadioSQL(SQL, 17))
        Buttons_pruefen()

    End Sub


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Stock_laden1(GetRadioSQL(SQL, 18))
        Buttons_pruefen()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        Stock_laden1(GetRadioSQL(SQL, 19))
        Buttons_pruefen()

    End Sub


    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        Stock_laden1(GetRadioSQL(SQL, 20))
        Buttons_pruefen()

    End Sub


    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        Stock_laden1(GetRadioSQL(SQL, 21))
        Buttons_pruefen()

    End Sub

    '========================================================================
    Private Sub Grid_einrichten()
        ' Column names must match those added to mDT in Stock_laden1. VolkID is hidden but still
        ' read by the click handlers, and the numeric zeichenfarbe is hidden in favour of its
        ' image column.
        With DGV
            .Columns("VolkID").Visible = False

            .Columns("Rasse").Width = 150
            .Columns("Rasse").HeaderText = GetTerm("rasse")
            .Columns("Stand").Width = 150
            .Columns("Stand").HeaderText = GetTerm("bienenstand")

            .Columns("Beutenkennung").Width = 150
            .Columns("Beutenkennung").HeaderText = GetTerm("beutenkennung")
            .Columns("Beutentyp").Width = 150
            .Columns("Beutentyp").HeaderText = GetTerm("beutentyp")
            .Columns("Typ").Width = 50
            .Columns("Typ").HeaderText = "Typ " & GetTerm("nr")
            .Columns("Wabenmass").Width = 100
            .Columns("Wabenmass").HeaderText = GetTerm("wabenmass")

            .Columns("zeichennummer").Width = 100
            .Columns("zeichennummer").HeaderText = GetTerm("zeichennummer")
            .Columns("zeichenfarbe").Visible = False
            .Columns("zeichenfarbeI").Width = 50
            .Columns("zeichenfarbeI").HeaderText = GetTerm("zeichenfarbe")

        End With
    End Sub


    Sub Stock_laden1(ByVal SQL As String)
        Dim dDataSet As DataSet
        Dim i As Integer
        Dim mDR As DataRow
        CloseMyConnect()
        la = New OleDbDataAdapter(SQL, mCnnStr)
        ' Kept so that merges reload the same selection and printing reuses it as the report
        ' query.
        SQLStr = SQL
        mCnn.Open()
        dDataSet = New DataSet()
        ' Try/Finally closes mCnn even when Fill fails; the exception still reaches the caller.
        Try
            la.Fill(dDataSet, "Stockkarten")
        Finally
            mCnn.Close()
        End Try
        Dim dTable As DataTable = dDataSet.Tables("Stockkarten")
        ' Runs against the previous contents of BSStockanzeige, since the new table is assigned
        ' only on the next line.
        Buttons_pruefen()

        BSStockanzeige.DataSource = dTable
        ' The rows are copied by walking BSStockanzeige from the first position with MoveNext, so
        ' the loop must start at position 0 and run Count times. With zero rows the loop does not
        ' run and mDT stays empty.
        BSStockanzeige.MoveFirst()
        Dim max As Integer = BSStockanzeige.Count
        mDT = New DataTable()
        With mDT
            .Columns.Add("VolkID", GetType(Integer))
            .Columns.Add("Beutenkennung", GetType(String))
            .Columns.Add("Stand", GetType(String))
            .Columns.Add("Rasse", GetType(String))
            .Columns.Add("Beutentyp", GetType(String))
            .Columns.Add("Typ", GetType(String))
            .Columns.Add("Wabenmass", GetType(String))
            .Columns.Add("zeichennummer", GetType(String))
            .Columns.Add("zeichenfarbe", GetType(String))
            .Columns.Add("zeichenfarbeI", GetType(Image))
            For i = 1 To max
                mDR = .NewRow()
                mDR("VolkID") = BSStockanzeige.Current("VolkID")
                mDR("Rasse") = BSStockanzeige.Current("Rasse")
                mDR("Stand") = BSStockanzeige.Current("Stand")
                mDR("Beutenkennung") = BSStockanzeige.Current("Beutenkennung")
                mDR("Beutentyp") = BSStockanzeige.Current("Beutentyp")
                mDR("Typ") = BSStockanzeige.Current("Typ")
                mDR("Wabenmass") = BSStockanzeige.Current("Wabenmass")
                mDR("zeichennummer") = BSStockanzeige.Current("zeichennummer")
                mDR("zeichenfarbe") = BSStockanzeige.Current("zeichenfarbe")
                ' Turns the stored colour number into an index into the Images image list, so the
                ' value must lie within that list. Example: text "3" gives image 3, and an empty
                ' or null value gives Val("") = 0, that is image 0.
                Dim IX As Integer = Val(BSStockanzeige.Current("zeichenfarbe").ToString())
                Dim i1 As Image = Images.Images(IX)
                mDR("ZeichenfarbeI") = i1
                .Rows.Add(mDR)

                BSStockanzeige.MoveNext()
            Next i
            ' Marks the built rows as unchanged, so the table holds no pending additions.
            .AcceptChanges()
        End With
        mDV = New DataView(mDT)
        ' Mono: eine Bildspalte der Tabelle zeigt ohne Bildspalte im Grid nur den Text "System.Drawing.Bitmap"
        If Not DGV.Columns.Contains("zeichenfarbeI") Then DGV.Columns.Add(New DataGridViewImageColumn With {.Name = "zeichenfarbeI", .DataPropertyName = "zeichenfarbeI"})
        DGV.DataSource = mDV
        ' Places the image column last, whether it was just added or bound from the data.
        DGV.Columns("zeichenfarbeI").DisplayIndex = DGV.Columns.Count - 1
        ToolStripStatusLabel1.Text = CStr(DGV.RowCount) & " " & GetTerm("bienenvölker")
    End Sub


    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        ' Sets the shared VolkID and also stores it in Tag for the caller. BSStock is moved to
        ' that colony before the form closes.
        VolkID = DGV.CurrentRow.Cells("VolkID").Value.ToString()
        Me.Tag = VolkID
        BSStock.Position = BSStock.Find("VolkID", VolkID)

        Me.Close()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

    ''' <summary>
    ''' Resets the controls after a load. Reactivation goes off and the inactive checkbox is
    ''' cleared. The merge toolbar and the base button are enabled only when rows exist, while the
    ''' takeover and both merge buttons always go off, so each load restarts the base-then-takeover
    ''' sequence.
    ''' </summary>
    Private Sub Buttons_pruefen()

        Coolbar_Aktivieren_Button_AUS()
        If chkInaktiv.CheckState = Windows.Forms.CheckState.Checked Then
            chkInaktiv.CheckState = Windows.Forms.CheckState.Unchecked
        End If
        If BSStockanzeige.Count > 0 Then

            Coolbar_Vereinen_Button_AN()
            btnBasis.Enabled = True
            btnUebernahme.Enabled = False
            btnVereinigen.Enabled = False
            btnVereinigenmit.Enabled = False
            TSPrint.Enabled = True
        Else

            Coolbar_Vereinen_Button_AUS()
            btnBasis.Enabled = False
            btnUebernahme.Enabled = False
            btnVereinigen.Enabled = False
            btnVereinigenmit.Enabled = False
            TSPrint.Enabled = False
        End If
    End Sub

    Private Sub btnBasis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasis.Click

        Dim Beutenkennung As String
        ' Remembers the colony that survives a merge; the guard in both merge handlers compares it
        ' with LoeschID.
        VolkIDMerk = DGV.CurrentRow.Cells("VolkID").Value.ToString()
        Beutenkennung = DGV.CurrentRow.Cells("beutenkennung").Value.ToString()
        lblBasisID.Text = GetTerm("Bienenvolk") & " : " & Beutenkennung
        btnUebernahme.Enabled = True

    End Sub


    Private Sub btnUebernahme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUebernahme.Click
        ' The cell text is converted to Integer on assignment.
        LoeschID = DGV.CurrentRow.Cells("VolkID").Value.ToString()
        ' The label text becomes part of the confirmation and history text in btnVereinigen_Click.
        lblUebernahmeID.Text = GetTerm("Bienenvolk") & " " & LoeschID & " > " & GetTerm("delete")
        lblKennungUebernahme.Text = GetTerm("beutenkennung") & " : " & DGV.CurrentRow.Cells("beutenkennung").Value.ToString()
        btnVereinigen.Enabled = True
        btnVereinigenmit.Enabled = True

    End Sub

    Private Sub Volk_Reaktivieren()          ' Volk Reaktivieren  Tabelle Stock Feld inaktiv True ->False

        Try
            ' Any failure, including a missing current row, ends in the error box below and leaves
            ' the list unchanged.
            LoeschID = DGV.CurrentRow.Cells("VolkID").Value.ToString()
            SQL = "UPDATE Stockkarten SET inaktiv= '0' WHERE VolkID = " & LoeschID

            execNQuery(SQL)

            ' Reloads through the checkbox path. With the box still checked this reruns query 22
            ' and restores the reactivate-only button state.
            chkInaktiv_Click(chkInaktiv, EventArgs.Empty)
        Catch ex As Exception
            MessageBox.Show(ex.Message, GetMessage("msgError"), MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try

    End Sub

    Private Sub btnVereinigenmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVereinigenmit.Click
        msgTopp = GetMessage("msgError")
        msg = GetMessage("msgError")
        ' Refuses to merge a colony into itself; nothing is changed and the user gets the error
        ' message.
        If VolkIDMerk = LoeschID Then

            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Hand)      ' ID Basis = ID Verweis
            Exit Sub
        End If
        msgTopp = GetTerm("Achtung")
        ' This text is shown for confirmation and is later stored as the history entry.
        msg = btnUebernahme.Text & vbLf & vbLf & lblBasisID.Text & " > " & GetTerm("verwendung") & vbLf & lblKennungUebernahme.Text & " > " & GetTerm("delete")

        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Feeding, honey and disease rows are moved to the kept colony before its partner is
            ' deleted, so their records end up under an existing VolkID. Example: VolkIDMerk 12
            ' and LoeschID 7 move every VolkID 7 row in these three tables to 12, and then colony
            ' 7 is deleted.
            SQL = "UPDATE Futter SET VolkID= '" & VolkIDMerk & "' WHERE VolkID = " & LoeschID
            execNQuery(SQL)

            SQL = "UPDATE Honig SET VolkID= '" & VolkIDMerk & "' WHERE VolkID = " & LoeschID
            execNQuery(SQL)
            SQL = "UPDATE StockKrankheiten SET VolkID= '" & VolkIDMerk & "' WHERE VolkID = " & LoeschID
            execNQuery(SQL)
            SQL = "DELETE FROM Stockkarten WHERE VolkID = " & LoeschID
            execNQuery(SQL)
            ' Records the merge in the history of the kept colony with today's date and year.
            Historien_Eintrag(VolkIDMerk, Date.Today, Date.Today.Year, "1", msg)

            ' Reloads with the stored query so the current filter stays active. This load also
            ' disables the merge buttons again through Buttons_pruefen.
            Stock_laden1(SQLStr)
            DGV.Refresh()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnVereinigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVereinigen.Click

        msgTopp = GetMessage("msgError")
        msg = GetMessage("msgError")
        ' Same self-merge guard as the merge with data. This variant deletes only the Stockkarten
        ' row and does not move the Futter, Honig or StockKrankheiten rows.
        If VolkIDMerk = LoeschID Then

            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Hand)      ' ID Basis = ID Verweis
            Exit Sub
        End If
        msgTopp = GetTerm("Achtung")
        msg = btnUebernahme.Text & vbLf & lblBasisID.Text & " > " & GetTerm("verwendung") & vbLf & lblUebernahmeID.Text

        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            SQL = "DELETE FROM Stockkarten WHERE VolkID = " & LoeschID
            execNQuery(SQL)

            Historien_Eintrag(VolkIDMerk, Date.Today, Date.Today.Year, "1", msg)
            Stock_laden1(SQLStr)

        Else
            Exit Sub
        End If
    End Sub


    Private Sub Coolbar_Vereinen_Button_AN()
        TSVereinen.Enabled = True
    End Sub

    Private Sub Coolbar_Vereinen_Button_AUS()
        TSVereinen.Enabled = False
    End Sub
    Private Sub Coolbar_Aktivieren_Button_AN()
        TSReaktivieren.Enabled = True
    End Sub

    Private Sub Coolbar_Aktivieren_Button_AUS()

        TSReaktivieren.Enabled = False
    End Sub

    Private Sub TSPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSPrint.Click
        Drucken_Stockdaten(2)
    End Sub

    Private Sub TSPrintListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSPrintListe.Click
        Drucken_Stockdaten(1)
    End Sub


    Private Sub TSPrintListeKontrolle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSPrintListeKontrolle.Click
        Drucken_Stockdaten(3)
    End Sub

    Private Sub Drucken_Stockdaten(ByVal modi As Short)
        ' Fills the shared print settings that frmDrucken reads. The report gets the current list
        ' query, so it prints the same selection as the grid.
        DruckAusrichtung = True
        SQL = SQLStr
        DruckTabelle = "Stockkarten"
        ' 1, 2 and 3 select the three toolbar reports; any other value leaves DruckReport as it
        ' was before.
        Select Case modi
            Case 1
                DruckReport = "Report_Standvölker.rdlc"

            Case 2
                DruckReport = "Report_Völker_nach_Stand.rdlc"

            Case 3
                DruckReport = "Report_Völkerkontrolle.rdlc"

        End Select
        ' Opened without waiting, so this form stays usable while the print form is open.
        frmDrucken.Show()
    End Sub


    Private Sub frmStockVoelker_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False

    End Sub

#Region "Hilfe"
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("stockvoelker.htm")
    End Sub
    Private Sub frmAboutBox1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = CShort(eventArgs.KeyData \ &H10000)

        ' F1 opens the same help topic as the help button in the toolbar.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("stockvoelker.htm")
        End If

    End Sub
#End Region

#Region "Test"

    Private Sub DGV_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub
#End Region

End Class
