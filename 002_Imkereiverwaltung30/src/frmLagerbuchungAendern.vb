' Shows stock bookings in a grid, lets the user pick a finished product to replace the article
' number of the selected booking, deletes a confirmed booking, and can switch the grid to all
' bookings of article group 3. Load must run first. It binds the grid to the stock form's current
' selection and fills the product combo, whose binding feeds the article-number box that saving
' reads. Every toolbar click goes through one handler by button name. Each read opens the shared
' connection mCnn and closes it again around its Fill.
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class frmLagerbuchungAendern
    ''' <summary>
    ''' Shared by both read methods; each call replaces it with a new adapter.
    ''' </summary>
    Dim la As OleDbDataAdapter = Nothing
    Dim conn As OleDbConnection = New OleDbConnection(mCnnStr)

    Private Sub frmLagerbuchungAendern_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts compact; Alle_Lagerbuchungen_anzeigen later resizes the form to frmLager's
        ' bounds.
        Me.Height = 250
        Me.Text = Terms.GetTerm("lagerbewegung") & " " & Terms.GetTerm("change")

        ' Setzen der Toolbar-Infos zur Beschreibung
        Set_Toolbar_Tooltipps()
        ' The grid starts on frmLager's own binding source, so its current row is the booking
        ' selected in the stock form.
        Me.DGVLager.DataSource = frmLager.BindingSourceLager

        With DGVLager
            ' The bound data must contain columns "ID" and "Buchtext", or this indexing throws.
            .Columns("ID").Visible = False
            .Columns("Buchtext").Width = 285
        End With

        ' Must run before any save, because the article-number text box is filled only through the
        ' binding set up here.
        Combo_Einlesen_Artikel_Fertigprodukt()

        Datum = Date.Today
    End Sub


    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
   Handles TSSave.Click, TSCancel.Click, TSHelp.Click, TSExit.Click, TSAlle.Click
        ' Dispatches on the late-bound control name; with no Case Else, a renamed button would do
        ' nothing.
        Select Case sender.name
            Case "TSSave"
                Lagerbuchung_aendern()

            Case "TSCancel"
                ' The cancel button deletes the current booking rather than discarding edits.
                Lagerbuchung_löschen()

            Case "TSAlle"
                Alle_Lagerbuchungen_anzeigen()

            Case "TSHelp"
                Hilfe_aufrufen()

            Case "TSExit"
                Me.Close()
        End Select
    End Sub

    Private Sub Set_Toolbar_Tooltipps()
        ' Setzen der Toolbar-Infos zur Beschreibung

        TSSave.ToolTipText = ToolInfo & Terms.GetTerm("tippsave") & Chr(10) & " "
        TSSave.Text = Terms.GetTerm("save")

        TSHelp.ToolTipText = ToolInfo & Terms.GetTerm("tipphelp") & Chr(10) & " "
        TSHelp.Text = Terms.GetTerm("help")

        TSExit.ToolTipText = ToolInfo & Terms.GetTerm("tippExit") & Chr(10) & " "
        TSExit.Text = Terms.GetTerm("exit")
    End Sub

    Private Sub Alle_Lagerbuchungen_anzeigen()
        Me.Height = frmLager.Height
        Me.Top = frmLager.Top
        Me.Width = frmLager.Width
        Me.Left = frmLager.Left
        ' Only the group is used by Lagerwerte_holen; "3" converts to Short 3 and back into the
        ' SQL text.
        Lagerwerte_holen("", "3", "")
    End Sub

    Private Sub Combo_Einlesen_Artikel_Fertigprodukt()
        Dim DT_Artikel As DataTable
        Dim ds_Artikel As DataSet

        SQL = "select * from Artikel WHERE Artikelgruppe='3'"
        la = New OleDbDataAdapter(SQL, mCnn)

        ' The connection is opened before Fill and closed in Finally, so it is closed even when
        ' Fill throws; the exception still reaches the caller.
        mCnn.Open()
        ds_Artikel = New DataSet
        Try
            la.Fill(ds_Artikel, "Artikel")
        Finally
            mCnn.Close()
        End Try

        DT_Artikel = ds_Artikel.Tables("Artikel")
        BSArtikel_Fertigprodukt.DataSource = DT_Artikel

        With txtArtikelFertigprodukt
            .DataSource = BSArtikel_Fertigprodukt
            .DisplayMember = "Artikelbezeichnung1"
            ' Display and value are both the name; the article number reaches the text box through
            ' the binding below, which follows the combo's current row.
            .ValueMember = "Artikelbezeichnung1"
        End With

        ' Clearing first keeps repeated calls from binding Text twice, which would throw.
        Me.txtArtNrFertigprodukt.DataBindings.Clear()
        Me.txtArtNrFertigprodukt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSArtikel_Fertigprodukt, "Artikelnummer", True))
    End Sub
    ''' <summary>
    ''' Loads the Lager rows of one article group and rebinds the grid to BSAlle. Errors appear in a
    ''' message box and are not rethrown. For example, group 3 gives "... WHERE Artikelgruppe='3'".
    ''' </summary>
    Public Sub Lagerwerte_holen(ByVal Artikelnummer As String, ByVal Artikelgruppe As Short, ByVal dati As String)
        Dim ds_Artikel As DataSet

        Try
            SQL = "select * from Lager WHERE Artikelgruppe='" & Artikelgruppe & "'"

            la = New OleDbDataAdapter(SQL, mCnn)
            mCnn.Open()

            ds_Artikel = New DataSet
            Try
                la.Fill(ds_Artikel, "Lager")
            Finally
                mCnn.Close()
            End Try

            Dim DT_Artikel As DataTable
            DT_Artikel = ds_Artikel.Tables("Lager")

            BSAlle.DataSource = DT_Artikel
            DGVLager.DataSource = BSAlle

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Lagerbuchung_aendern()
        Dim Entnahmeart As String
        Dim Buchtext As String
        Dim Datum2 As String

        Entnahmeart = "3"           'Verkauf
        Buchtext = "Ändersorte"
        Datum2 = "Buchungsänderung"
        ' The booking changed is the current row of the binding source the grid shows.
        If DGVLager.DataSource Is BSAlle Then
            MerkID = BSAlle.Current("ID")
        Else
            MerkID = frmLager.BindingSourceLager.Current("ID")
        End If

        ' Only the article number of the booking is replaced. Nothing is written if the
        ' article number box is empty.
        If txtArtNrFertigprodukt.Text.Trim = "" Then Exit Sub
        ' Single quotes are doubled for the SQL literal. For example, text 12'A becomes '12''A'.
        SQL = "UPDATE Lager SET Artikelnummer= " & _
               "'" & Replace(txtArtNrFertigprodukt.Text, "'", "''") & "'" & _
                " WHERE ID = " & MerkID

        execNQuery(SQL)
    End Sub
    Private Sub Lagerbuchung_löschen()
        ' Deleting reads only BSAlle, so it needs the "all bookings" view first; with no rows it
        ' returns silently.
        If BSAlle.Count = 0 Then Exit Sub
        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")
        MerkID = BSAlle.Current("ID")

        ' Val gives 0 for a missing or non-numeric ID, which is treated as no position chosen.
        If Val(MerkID) = 0 Then
            MessageBox.Show(msg, msgTopp, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The statement is built here but runs only after the user answers Yes below.
        SQL = "DELETE" & " FROM " & "Lager WHERE ID = " & MerkID

        msg = Terms.GetTerm("datensatzloeschen")

        ' The confirmation lists the current row's article, booking text, receipt, issue and date.
        msg = msg & Chr(10) & Chr(10) & _
              Terms.GetTerm("artikel") & "  : " & BSAlle.Current("Artikelnummer") & "  " & BSAlle.Current("Bezeichnung") & Chr(10) & _
              BSAlle.Current("Buchtext") & Chr(10) & _
            " + " & BSAlle.Current("zugang") & Chr(10) & _
            " - " & BSAlle.Current("Abgang") & Chr(10) & _
              Terms.GetTerm("datum") & " : " & BSAlle.Current("Datum") & Chr(10)

        If MessageBox.Show(msg, msgTopp, _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question) = DialogResult.Yes Then
            execNQuery(SQL)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub Hilfe_aufrufen()
        modHelpSystem.HTMLHelp_ShowTopic("artikeleinstellungen.htm")
    End Sub

    Private Sub frmLagerbuchungAendern_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' The upper 16 bits of KeyData hold the modifier flags, and integer division by &H10000
        ' shifts them down.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                ' F1 opens a different help topic than the toolbar help button.
                modHelpSystem.HTMLHelp_ShowTopic("lagerbuchungaendern.htm")
        End Select
    End Sub

    Private Sub frmLagerbuchungAendern_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
        ' Disposal is queued through BeginInvoke so it runs after closing finishes; a form without
        ' a handle is disposed at once.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
