' Code for the article form's loading and its toolbar. On load it runs two schema upgrades,
' refreshes the article groups, and reads settings and the next article number into bindings. It
' then fills the article and stock grids, binds the text fields and restores the auto-numbering
' checkbox from the registry. After loading, one shared click handler routes every toolbar button
' by its control name to navigation, save, delete, print or a dialog.
Imports System.Data.OleDb
Imports Microsoft.ReportingServices
Imports Microsoft.Reporting.WinForms

Partial Public Class frmArtikel
    Inherits System.Windows.Forms.Form

    Public WithEvents mTA As clsDbIO.clsTableAdapter


    Private Sub frmArtikel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form_in_Form_bringen(Me)
        nStartPos = PrintPreviewDialog1.PointToScreen(New Point(500, 500))

        Daten_Artikel_aendern()
        ReorgArtikel()

        GetEinstellungen("Einstellungen", "", "", False)
        GetCounter("GetCounter", "", "", False)

        ' Bindings are cleared first because adding a second binding to the same Text property
        ' throws an exception.
        Me.txtNeueArtikelnummer.DataBindings.Clear()
        Me.txtNeueArtikelnummer.DataBindings.Add("Text", BindingSourceGetCounter, "Artikelnummer")

        'Adjust Form Settings
        myDGVSettings = New clsDGVSettings(Me.DGVArtikel)
        myDGVSettingsL = New clsDGVSettings(Me.DGVLager)
        Control_Settings()


        Dim NewDesign As Boolean
        NewDesign = True
        Artikelgruppe_ändern()
        TabsEinlesen()
        NewDesign = False
        ' The grid is filled only after the group list is refreshed and the tabs are read in. The
        ' selected tab index is passed as a string and used as the group filter.
        FillDGVArtikel("Artikel", "Artikelgruppe", MyString(CStr(TabControl1.SelectedIndex)), True)
        txtArtikelgruppe.Text = AktivTabulatorArtikelGruppe

        Summe_berechnen_Lagerbestand(False)
        Daten_Anbinden_Textfelder_Artikel()
        DataGrid_einrichten(DGVArtikel, 30, 35)
        DataGrid_einrichten(DGVLager, 30, 35)
        SetMaxLength_Textfelder_Artikel()
        SetMaxLength_Textfelder_Lager()
        txtLagerDatum.Text = Date.Today
        LagerBuchung_ausschalten()

        ' Kontrollkästchen Automatische Artikelnummern festlegen
        AutomaticCheck = If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ArtikelnummerAuto", "True"), "True")

        If AutomaticCheck = True Then
           chkAutomatik.Checked = True
        Else
           chkAutomatik.Checked = False
        End If


        Text_Check(Me.Controls, NEU)

		Me.Combobox_Konten_laden()
        Set_Toolbar_Tooltipps()

        ' Neue Tabelle ArtikelVorgabenFertigprodukte
        If ColumnsFromMDBTable(MYAppPath, "ArtikelVorgabenFertigprodukte") = False Then
            Neue_Tabelle_ArtikelVorgabenFertigprodukte()
        End If

    End Sub
#Region "MDI Form"
    Private Sub chkAutomatik_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutomatik.CheckedChanged

        ' The checkbox state is written back on every change, and the next load reads it at
        ' startup. Setting Checked during Load also passes through here, which stores the value it
        ' was just read from.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ArtikelnummerAuto", chkAutomatik.Checked)

    End Sub

    Private Sub Artikelgruppe_ändern()

        ' The adapter opens its own connection from mCnnStr, while the shared mCnn is opened
        ' around the Fill and closed in Finally even when Fill throws.
        CloseMyConnect()
        SQL = "select * from Artikelgruppe Order by Nr "
        la = New OleDbDataAdapter(SQL, mCnnStr)

        mCnn.Open()

        Dim ds As New System.Data.DataSet
        Dim dt As System.Data.DataTable

        Try
            la.Fill(ds, "Artikelgruppe")
        Finally
            mCnn.Close()
        End Try

        dt = ds.Tables("Artikelgruppe")
        Me.BindingSourceArtikelgruppe.DataSource = dt

        Dim iCount As Short = Me.BindingSourceArtikelgruppe.Count

        ' The result depends on the row count. With exactly three groups, a row with ID 3 and Nr 3
        ' is inserted, named with the localized term. With more than three, the name of the row
        ' with ID 3 is overwritten with the current term. Fewer than three rows leave the table
        ' unchanged.
        Select Case iCount

            Case 3

                ' Single quotes in the localized term are doubled so the SQL literal stays valid.
                SQL = "INSERT INTO Artikelgruppe(ID,Nr,Artikelgruppe) VALUES ('" & CStr(3) & "', '3', '" & Replace(GetTerm("fertigprodukt"), "'", "''") & "')"

                execNQuery(SQL)


            Case Is > 3
                Me.BindingSourceArtikelgruppe.Position = 4
                SQL = "UPDATE Artikelgruppe SET " & _
                "Artikelgruppe= '" & Replace(GetTerm("fertigprodukt"), "'", "''") & "' WHERE ID = " & CStr(3)

                execNQuery(SQL)
        End Select

    End Sub
    Public Sub Daten_Artikel_aendern()

        ' The registry flag makes this a one-time migration. If any ALTER throws, Finally closes
        ' the connection and the exception propagates before the flag is set, so all three
        ' statements run again on the next load.
        If CBool(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ReorgArtikel2", "False")) = True Then
            Exit Sub
        End If

        Dim Data As OleDbDataAdapter = Nothing

        Try
        SQL = "ALTER TABLE Artikel ALTER COLUMN [Artikelbezeichnung1]  Varchar(50)"
        Data = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds1 As New DataSet
        ' Fill is used only to execute the ALTER statement, and the empty DataSet is discarded.
        Data.Fill(ds1, "Artikel")
        mCnn.Close()

        SQL = "ALTER TABLE Artikel ALTER COLUMN [Artikelbezeichnung2]  Varchar(50)"
        Data = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds2 As New DataSet
        Data.Fill(ds2, "Artikel")
        mCnn.Close()

        SQL = "ALTER TABLE Artikel ALTER COLUMN [Artikelbeschreibung]  Varchar(50)"
        Data = New OleDbDataAdapter(SQL, mCnn)
        mCnn.Open()
        Dim ds3 As New DataSet
        Data.Fill(ds3, "Artikel")
        mCnn.Close()
        Finally
            If mCnn.State = ConnectionState.Open Then mCnn.Close()
        End Try


        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "ReorgArtikel2", True)

    End Sub

    Private Sub Control_Settings()

        Me.Text = GetMenuCaption("mnuartikel")

        TabControl1.Top = 60
        ' The grid is placed 5 pixels below the toolbar plus the tab control, so it follows their
        ' heights.
        DGVArtikel.Top = TStrip1.Top + TStrip1.Height + TabControl1.Height + 5

        Set_Labels_Artikel()


        BoxArtikelnummer.Visible = False

        Me.ToolTip1.SetToolTip(lblMengeneinheit, GetTerm("gewichtsbegriffe"))
        Me.ToolTip1.SetToolTip(txtMengeneinheit, GetTerm("gewichtsbegriffe"))
        Me.ToolTip1.SetToolTip(lblPreiseinheit, GetTerm("gewichtsbegriffe"))
        Me.ToolTip1.SetToolTip(txtPreiseinheit, GetTerm("gewichtsbegriffe"))
        Me.ToolTip1.SetToolTip(lblMengeJeEh, GetTerm("mengenbegriffe"))
        Me.ToolTip1.SetToolTip(txtMengeJeEh, GetTerm("mengenbegriffe"))
        Me.ToolTip1.SetToolTip(lblMengeJePreis, GetTerm("mengenbegriffe"))
        Me.ToolTip1.SetToolTip(txtMengeJePreis, GetTerm("mengenbegriffe"))

    End Sub

    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSCancel.Click, TSBack.Click, _
    TSExit.Click, TSFilling.Click, TSFirst.Click, TSGruppen.Click, TSHelp.Click, TSLager.Click, TSLast.Click, _
    TSNeu.Click, TSNext.Click, TSPrint.Click, TSSave.Click, TSArtikelEinstellung.Click

        ' Dispatch is by the sender's Name, so a new button needs both an entry in the Handles
        ' list and a matching Case string. A name with no Case does nothing.
        Select Case CType(sender, Object).name

            Case "TSNeu"

                Artikel_Neu_Textfelder_leeren()

            Case "TSSave"

                Artikel_speichern()

            Case "TSCancel"

                Artikel_löschen()

            Case "TSPrint"

                Drucken_Artikel()

            Case "TSGruppen"
                frmArtikelgruppen.ShowDialog()

            Case "TSArtikelEinstellung"
                frmArtikelvorgaben.ShowDialog()

            Case "TSFilling"
                frmAbfüllung.ShowDialog()

            Case "TSLager"
                frmLager.ShowDialog()


            ' These four cases move the article binding source, and any bound text fields follow
            ' its current position.
            Case "TSFirst"
                Me.BindingSourceArtikel.MoveFirst()


            Case "TSBack"
                Me.BindingSourceArtikel.MovePrevious()


            Case "TSNext"
                Me.BindingSourceArtikel.MoveNext()


            Case "TSLast"
                Me.BindingSourceArtikel.MoveLast()


            Case "TSHelp"
                Hilfe_aufrufen()


            Case "TSExit"
                Me.Close()
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog


        End Select
    End Sub
#End Region
End Class
