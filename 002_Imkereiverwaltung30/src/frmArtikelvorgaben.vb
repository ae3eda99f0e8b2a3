Imports System.Data.OleDb


''' <summary>
''' Mit diesem Formular werden die Artikelnummern der Lagerzugänge vorbelegt.
''' Es handelt sich um drei Preislisten. Artikeltyp, Sorte und Gebindegröße
''' </summary>
Public Class frmArtikelvorgaben
    Dim la As OleDbDataAdapter = Nothing
    Dim conn As OleDbConnection = New OleDbConnection(mCnnStr)

#Region "Loading ..."


    Private Sub frmArtikelvorgaben_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form_in_Form_bringen(Me)
        Feld_ArtikelBezFertig_anpassen_auf_50()
        Me.Text = Terms.GetTerm("tippEinstellungen") + " - " + Terms.GetTerm("artikel") + " - " + Terms.GetTerm("fertigprodukt")
        DataGrid_einrichten(DGVVorgaben, 30, 30)
        Combo_Einlesen_Artikel_Fertigprodukt()
        Combo_Einlesen_Artikel_Behaelter()
        Combo_Einlesen_Sorten()

        Artikel_Vorgaben_laden_alle()
        Set_Toolbar_Tooltipps()

    End Sub
    ''' <summary>
    ''' Wird benötigt um zu prüfen ob das Feld für die Bezeichnung groß genug ist, ansonsten Anpassung
    ''' </summary>

    Private Sub Feld_ArtikelBezFertig_anpassen_auf_50()
        Dim da As OleDb.OleDbDataAdapter = Nothing
        Dim ds As DataSet

        ' This runs on every load and returns no rows, so Fill only serves to execute the ALTER
        ' statement.
        SQL = "ALTER TABLE ArtikelVorgabenFertigprodukte ALTER COLUMN [ArtikelBezFertig]" & " " & " Varchar(50)"
        da = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Try
            ds = New DataSet
            da.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try
    End Sub

#End Region

    Private Sub Set_Toolbar_Tooltipps()
        TSSave.ToolTipText = ToolInfo + Terms.GetTerm("tippsave") + vbLf + " "
        TSSave.Text = Terms.GetTerm("save")
        TSCancel.ToolTipText = ToolInfo + Terms.GetTerm("tippcancel") + vbLf + " "
        TSCancel.Text = Terms.GetTerm("delete")
        TSHelp.ToolTipText = ToolInfo + Terms.GetTerm("tipphelp") + vbLf + " "
        TSHelp.Text = Terms.GetTerm("help")
        TSExit.ToolTipText = ToolInfo + Terms.GetTerm("tippExit") + vbLf + " "
        TSExit.Text = Terms.GetTerm("exit")
        lblArtikel.Text = Terms.GetTerm("gr_honigbehaelter")
        lblArtikel2.Text = Terms.GetTerm("fertigprodukt")
        lblSorte.Text = Terms.GetTerm("honigsorte")
    End Sub


    ''' <summary>
    ''' Einlesen in die Combo
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Combo_Einlesen_Artikel_Fertigprodukt()
        ' Group '3' fills the finished-product list, '0' the containers and '1' the varieties; the
        ' value is compared as text.
        SQL = "select * from Artikel WHERE Artikelgruppe='3'"
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = ds.Tables("Artikel")
        BSArtikel_Fertigprodukt.DataSource = dt

        With Me.txtArtikelFertigprodukt
            .DataSource = BSArtikel_Fertigprodukt
            .DisplayMember = "Artikelbezeichnung1"
            ' The value is the description, not the number; the number reaches the text box
            ' through the binding below.
            .ValueMember = "Artikelbezeichnung1"
        End With

        txtArtNrFertigprodukt.DataBindings.Clear()
        ' The disabled box shows the article number of the row picked in the combo, because both
        ' use the same BindingSource; its TextChanged then looks up the matching link.
        txtArtNrFertigprodukt.DataBindings.Add(New Binding("Text", BSArtikel_Fertigprodukt, "Artikelnummer", True))

    End Sub

    Private Sub Combo_Einlesen_Artikel_Behaelter()
        SQL = "select * from Artikel WHERE Artikelgruppe='0'"
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = ds.Tables("Artikel")
        BSBehaelter.DataSource = dt

        With Me.txtArtikelBehaelter
            .DataSource = BSBehaelter
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With

        txtArtNrBehälter.DataBindings.Clear()
        txtArtNrBehälter.DataBindings.Add(New Binding("Text", BSBehaelter, "Artikelnummer", True))

    End Sub

    Private Sub Combo_Einlesen_Sorten()
        SQL = "select * from Artikel WHERE Artikelgruppe='1'"
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = ds.Tables("Artikel")
        BSSorte.DataSource = dt

        With Me.txtSorte
            .DataSource = BSSorte
            .DisplayMember = "Artikelbezeichnung1"
            .ValueMember = "Artikelbezeichnung1"
        End With

        txtArtNrSorte.DataBindings.Clear()
        txtArtNrSorte.DataBindings.Add(New Binding("Text", BSSorte, "Artikelnummer", True))

    End Sub
    ''' <summary>
    ''' Neuanlage eines Satzes und testen ob vorhanden, Vorgabe wird geupdated
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Vorgaben_speichern()
        ' The row is looked up by the finished-product number alone, so a product that already has
        ' a link always gets it updated and never a second one.
        Artikel_Vorgaben_laden()
        If BSVorgabe.Count > 0 Then
            ''' Satz wird geupdatet
            Artikelvorgabe_Updaten()
        Else
            ''' Satz wird neu angelegt
            Make_My_New_Id()
            ''' Alle Felder als Texte anlegen und als Parameter übergeben, damit Hochkommata innerhalb eines Textfeldes
            ''' gespeichert werden können
            Dim Art_Fertig As String = txtArtNrFertigprodukt.Text
            Dim ArtBez_fertig As String = txtArtikelFertigprodukt.Text
            Dim Art_Sorte As String = txtArtNrSorte.Text
            Dim ArtBez_Sorte As String = txtSorte.Text
            Dim Art_Behaelter As String = txtArtNrBehälter.Text
            Dim ArtBez_Behaelter As String = txtArtikelBehaelter.Text


            SQL = "INSERT INTO ArtikelVorgabenFertigprodukte (ID,ArtikelNrFertig,ArtikelBezFertig,ArtikelNrSorte,ArtikelBezSorte,ArtikelNrBehaelter,ArtikelBezBehaelter)" & _
                      " VALUES (?, ?, ?, ?, ?, ?, ?)"

            ' MyNewID goes first to match the ID column in the column list.
            Vorgabe_ausfuehren(SQL, MyNewID, Art_Fertig, ArtBez_fertig, Art_Sorte, ArtBez_Sorte, Art_Behaelter, ArtBez_Behaelter)
            Artikel_Vorgaben_laden_alle()
        End If
    End Sub

    ''' <summary>
    ''' OleDb binds parameters by position, so the "?" names are ignored and the values must come in
    ''' the same order as the placeholders in sqlText.
    ''' </summary>
    Private Sub Vorgabe_ausfuehren(ByVal sqlText As String, ByVal ParamArray werte() As Object)
        Using cmd As New OleDbCommand(sqlText, mCnn)
            For Each wert As Object In werte
                cmd.Parameters.AddWithValue("?", wert)
            Next
            mCnn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                mCnn.Close()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Laden und Füllen der Bindingsource
    ''' Ein Datensatz wird geladen
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Artikel_Vorgaben_laden()
        ''' Selektion mittels Update und Delete nur für die markierte Zeile
        SQL = "select * from ArtikelVorgabenFertigprodukte WHERE ArtikelNrFertig=?"
        la = New OleDbDataAdapter(SQL, mCnn)
        ' The name is only a label; the value fills the single "?" by position.
        la.SelectCommand.Parameters.AddWithValue("@ArtikelNrFertig", txtArtNrFertigprodukt.Text)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = ds.Tables("Artikel")
        ' This also replaces the grid's source, so the grid shows only the matching rows until
        ' Artikel_Vorgaben_laden_alle reloads them. The boxes keep the user's choice for the save:
        ' PositionChanged would write the stored values back into them.
        RemoveHandler BSVorgabe.PositionChanged, AddressOf BSVorgabe_PositionChanged
        ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
        BSVorgabe.Position = 0
        BSVorgabe.DataSource = dt
        AddHandler BSVorgabe.PositionChanged, AddressOf BSVorgabe_PositionChanged

    End Sub
    ''' <summary>
    ''' Alle Werte werden eingelesen in die Datagridview
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Artikel_Vorgaben_laden_alle()
        ''' Für die Datagridview
        SQL = "select * from ArtikelVorgabenFertigprodukte"
        la = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds As New DataSet
        Try
            la.Fill(ds, "Artikel")
        Finally
            mCnn.Close()
        End Try

        Dim dt As DataTable = ds.Tables("Artikel")
        ' Mono: steht die Zeile des Grids hinter dem Ende der neuen Liste, wirft das Neubinden; erst auf die erste Zeile.
        BSVorgabe.Position = 0
        BSVorgabe.DataSource = dt

        DGVVorgaben.DataSource = BSVorgabe
        With DGVVorgaben
            ' Every column named here must exist in the table, or Columns(name) returns Nothing
            ' and the property access throws.
            .Columns("ID").Visible = False
            .Columns("ArtikelNrEtikett").Visible = False
            .Columns("Bemerkung").Visible = False
            .Columns("ArtikelNrFertig").HeaderText = Terms.GetTerm("artikelnummer")
            .Columns("ArtikelBezFertig").HeaderText = Terms.GetTerm("fertigprodukt")
            .Columns("ArtikelBezFertig").Width = 170
            .Columns("ArtikelNrSorte").HeaderText = Terms.GetTerm("artikelnummer")
            .Columns("ArtikelBezSorte").HeaderText = Terms.GetTerm("honigsorte")
            .Columns("ArtikelBezSorte").Width = 170
            .Columns("ArtikelNrBehaelter").HeaderText = Terms.GetTerm("artikelnummer")
            .Columns("ArtikelBezBehaelter").HeaderText = Terms.GetTerm("gr_honigbehaelter")
            .Columns("ArtikelBezBehaelter").Width = 170
        End With
    End Sub
    ''' <summary>
    ''' Updaten eines Datensatzes
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Artikelvorgabe_Updaten()
        Dim Art_Fertig As String
        Dim ArtBez_fertig As String
        Dim Art_Sorte As String
        Dim ArtBez_Sorte As String
        Dim Art_Behaelter As String
        Dim ArtBez_Behaelter As String

        If BSVorgabe.Count = 0 Then
            Exit Sub
        End If
        ' After Artikel_Vorgaben_laden, Current is the first row with this finished-product
        ' number, so that row is the one rewritten.
        MerkID = BSVorgabe.Current("ID") 'aktuelle ID aus der Bindingsource
        ''' Alle Felder als Texte anlegen und als Parameter übergeben, damit Hochkommata innerhalb eines Textfeldes
        ''' gespeichert werden können
        Art_Fertig = txtArtNrFertigprodukt.Text
        ArtBez_fertig = txtArtikelFertigprodukt.Text
        Art_Sorte = txtArtNrSorte.Text
        ArtBez_Sorte = txtSorte.Text
        Art_Behaelter = txtArtNrBehälter.Text
        ArtBez_Behaelter = txtArtikelBehaelter.Text

        SQL = "UPDATE ArtikelVorgabenFertigprodukte SET ArtikelNrFertig = ?," & _
            "ArtikelBezFertig= ?," & _
            "ArtikelNrSorte= ?," & _
            "ArtikelBezSorte= ?," & _
             "ArtikelNrBehaelter= ?," & _
            "ArtikelBezBehaelter= ?" & _
         " WHERE ID = " & MerkID

        ' The six values follow the SET order; the ID is already part of the SQL text, so it takes
        ' no placeholder.
        Vorgabe_ausfuehren(SQL, Art_Fertig, ArtBez_fertig, Art_Sorte, ArtBez_Sorte, Art_Behaelter, ArtBez_Behaelter)
        Artikel_Vorgaben_laden_alle()

    End Sub

    ''' <summary>
    ''' Artikel wird gelöscht und in der Datagridview wird der aktuelle Datensatz als nicht ausgewählt angezeigt
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Artikel_löschen()

        ''' gibt es überhaupt was zu löschen
        If DGVVorgaben.RowCount = 0 Then
            Exit Sub
        End If
        If BSVorgabe.Current("ID") = 0 Then
            Exit Sub
        End If
        MerkID = BSVorgabe.Current("ID") 'aktuelle ID aus der Bindingsource

        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")

        ' An ID of 0 shows a message and deletes nothing.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        SQL = "DELETE FROM ArtikelVorgabenFertigprodukte" & _
        " WHERE ID = " & MerkID

        ' Cells are taken by index, so they follow the column order of select *. If any value is
        ' Nothing, the prompt keeps the message text set above.
        Try
            msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & _
            DGVVorgaben.CurrentRow.Cells(1).Value.ToString & vbLf & _
             DGVVorgaben.CurrentRow.Cells(2).Value.ToString & vbLf & _
            DGVVorgaben.CurrentRow.Cells(3).Value.ToString & vbLf & _
            DGVVorgaben.CurrentRow.Cells(4).Value.ToString & vbLf

        Catch ex As Exception

        End Try

        ' Nothing is deleted unless the user answers Yes.
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            execNQuery(SQL)
            Artikel_Vorgaben_laden_alle()
        Else
            Exit Sub
        End If


    End Sub

#Region "Toolbar -Buttons"

    Private Sub TSNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSCancel.Click, TSExit.Click, TSHelp.Click, TSSave.Click
        ''' Ansteuerung der Buttons in der ToolBox
        Select Case sender.name
            Case "TSSave"
                Vorgaben_speichern()
            Case "TSCancel"
                Artikel_löschen()
            Case "TSHelp"
                Hilfe_aufrufen()
            Case "TSExit"
                Me.Close()
        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Bei Änderung von ArtNummerFertigprodukt wird nach einer vorhandenen Konstellation in der Bindingsource
    ''' gesucht und angezeigt
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtArtNrFertigprodukt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtArtNrFertigprodukt.TextChanged
        Try
            Dim mStr As String = txtArtNrFertigprodukt.Text
            ' Find returns -1 when no link row matches; the position then stays, as the binding would
            ' clamp it to the first row and fill the boxes with another product's link. Any error (such
            ' as an unset data source during loading) is swallowed.
            Dim Zeile As Integer = BSVorgabe.Find("ArtikelNrFertig", mStr)
            If Zeile >= 0 Then BSVorgabe.Position = Zeile
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Die Bindingsource und die Textfelder müssen über die Verschiebung abgeglichen werden
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BSVorgabe_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSVorgabe.PositionChanged
        ' Writing the number box fires its TextChanged again, but Find then returns the current
        ' position, so no further PositionChanged follows. A DBNull field throws here, and the
        ' remaining boxes keep their old values.
        Try
            txtArtikelFertigprodukt.Text = BSVorgabe.Current("ArtikelBezFertig")
            txtArtNrFertigprodukt.Text = BSVorgabe.Current("ArtikelNrFertig")
            txtArtNrSorte.Text = BSVorgabe.Current("ArtikelNrSorte")
            txtSorte.Text = BSVorgabe.Current("ArtikelBezSorte")
            txtArtNrBehälter.Text = BSVorgabe.Current("ArtikelNrBehaelter")
            txtArtikelBehaelter.Text = BSVorgabe.Current("ArtikelBezBehaelter")

        Catch ex As Exception

        End Try
    End Sub

#Region "Codeschnipsel"


    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("artikeleinstellungen.htm")
    End Sub

#End Region

#Region "Shortcut Keys"

    Private Sub frmArtikelvorgaben_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Key code 112 is F1; it reaches the form before the focused control because KeyPreview is
        ' True.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("artikeleinstellungen.htm")
        End If

    End Sub


#End Region

    Private Sub frmArtikelvorgaben_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
