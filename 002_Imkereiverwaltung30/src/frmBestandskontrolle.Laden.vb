Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class frmBestandskontrolle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, Speichern_Stand_Bestandskontrolle inserts a new record for the selected year.
    ''' When False it hands over to Updaten_Stand_Bestandskontrolle. The insert sets it back to
    ''' False.
    ''' </summary>
    Private NEU As Boolean = True
    Private NEUBewegungZu As Boolean = True
    Private NEUBewegungAb As Boolean = True
    ''' <summary>
    ''' Load fills this from the stand's VetID and BieneninspektorID. It stays 0 when the stand row
    ''' is missing or the field is empty. Each record inserted for a year carries these IDs.
    ''' </summary>
    Private VeterinärID As Integer = 0
    Private InspektorID As Integer = 0
    ''' <summary>
    ''' Date.Today is turned into text in the current culture's date format, so this value depends
    ''' on regional settings.
    ''' </summary>
    Private datum As String = Date.Today
    ''' <summary>
    ''' Overwritten from the selected tab's text each time a year record is inserted.
    ''' </summary>
    Private Jahr As Integer = Date.Today.Year

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Laden"
    ''' <summary>
    ''' The caller (frmStandMain) sets the global StandID first. The year tabs are set to the
    ''' current business year before TabPage1 is removed, so no other year gets an empty record
    ''' from SelectedIndexChanged while they are built.
    ''' </summary>
    Private Sub frmBestandskontrolle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As in frmBestandsbuch: the designer's "dd.M.yyyy" never applies (Format is not Custom); dates are stored as dd.MM.yyyy.
        For Each dtp As DateTimePicker In {txtDatumEingewintert, txtDatumAusgewintert, txtDatumZugang, txtDatumAbgang}
            dtp.Format = DateTimePickerFormat.Custom
            dtp.CustomFormat = "dd.MM.yyyy"
        Next

        ' Only the current row of MyAdress feeds the ImkerNummer box.
        BSMyAdress.DataSource = Tabelle_lesen("SELECT * FROM MyAdress")
        txtImkerNummer.DataBindings.Add(New Binding("Text", BSMyAdress, "ImkerNummer", True))

        ' StandID is the global set by the caller. A missing stand leaves BSStand empty, so the
        ' two IDs below stay 0.
        BSStand.DataSource = Tabelle_lesen("SELECT * FROM Stand WHERE StandID = ?", StandID)
        lblStandbezeichnung.DataBindings.Add(New Binding("Text", BSStand, "Adresse1", True))
        If BSStand.Count > 0 Then
            ' Appending an empty string turns DBNull into text, and Val turns empty text into 0.
            VeterinärID = Val(BSStand.Current("VetID") & "")
            InspektorID = Val(BSStand.Current("BieneninspektorID") & "")
        End If
        ' If no address has the ID (as with 0), the table is empty and Adresse_anzeigen leaves the
        ' boxes untouched.
        BSVeterinär.DataSource = Tabelle_lesen("SELECT * FROM Adressen WHERE ID = ?", VeterinärID)
        BSInspektor.DataSource = Tabelle_lesen("SELECT * FROM Adressen WHERE ID = ?", InspektorID)
        Adresse_anzeigen(BSVeterinär, txtNameVet, txtStrasseVet, txtAdresseVet)
        Adresse_anzeigen(BSInspektor, txtNameInsp, txtStrasseInsp, txtAdresseInsp)

        ' With no coordinate row for the stand, the bound boxes stay blank.
        BSKoordinate.DataSource = Tabelle_lesen("SELECT * FROM StandKoordinaten WHERE StandID = ?", StandID)
        txtBreitengrad.DataBindings.Add(New Binding("Text", BSKoordinate, "Breitengrad", True))
        txtLängengrad.DataBindings.Add(New Binding("Text", BSKoordinate, "Längengrad", True))
        txtHöhe.DataBindings.Add(New Binding("Text", BSKoordinate, "Meereshoehe", True))
        txtFlur.DataBindings.Add(New Binding("Text", BSKoordinate, "Fluradresse", True))

        DataGrid_einrichten(DGVBewegungZu, 25, 25)
        DataGrid_einrichten(DGVBewegungAb, 25, 25)

        ' One tab is added per business year from GJBeginn to GJahr, after the designer's
        ' TabPage1. With four years TabCount is 5, so index 4, the last year, is selected.
        ' Removing index 0 then leaves that year selected.
        For i = GJBeginn To GJahr
            TabControl1.TabPages.Add(i.ToString)
        Next
        TabControl1.SelectedIndex = TabControl1.TabCount - 1
        TabControl1.TabPages.RemoveAt(0)
        TSSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the name, the street, and the postal code with the town from the current row. On an
    ''' empty source it returns without touching the boxes. Trim drops the joining space when one
    ''' half is empty, and &amp; "" turns DBNull into empty text.
    ''' </summary>
    Private Sub Adresse_anzeigen(ByVal BS As BindingSource, ByVal txtName As TextBox, ByVal txtStrasse As TextBox, ByVal txtOrt As TextBox)
        If BS.Count = 0 Then Exit Sub
        txtName.Text = Trim(BS.Current("Vorname") & " " & BS.Current("Name1"))
        txtStrasse.Text = BS.Current("Strasse") & ""
        txtOrt.Text = Trim(BS.Current("Plz") & " " & BS.Current("Ort"))
    End Sub

    ''' <summary>
    ''' Runs a SELECT and returns its rows as a new DataTable. The values are bound in order to the
    ''' ? placeholders, because OleDb matches parameters by position and not by name, so their count
    ''' and order must match the query. The adapter is kept in the shared field la and replaced on
    ''' every call.
    ''' </summary>
    Private Function Tabelle_lesen(ByVal befehl As String, ByVal ParamArray werte() As Object) As DataTable
        Dim ds As New DataSet
        la = New OleDbDataAdapter(befehl, mCnnStr)
        For Each wert As Object In werte
            la.SelectCommand.Parameters.AddWithValue("?", wert)
        Next
        la.Fill(ds, "Tabelle")
        Return ds.Tables("Tabelle")
    End Function

    ''' <summary>
    ''' One handler serves four toolbar buttons, chosen by the sender's Name through late binding.
    ''' TSNeu forces an insert for the selected year and then disables itself. TSSave inserts or
    ''' updates depending on NEU.
    ''' </summary>
    Private Sub TSNeu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSNeu.Click, TSSave.Click, TSHelp.Click, TSExit.Click
        Select Case sender.name
            Case "TSNeu"
                NEU = True
                Speichern_Stand_Bestandskontrolle()
                TSNeu.Enabled = False
            Case "TSSave"
                Speichern_Stand_Bestandskontrolle()
            Case "TSHelp"
                HTMLHelp_ShowTopic("BestandskontrollederBienenvolker.htm")
            Case "TSExit"
                Close()
        End Select
    End Sub
#End Region

#Region "Jahreswerte"
    Private Sub Get_Jahreswerte_StandBestandskontrolle(ByVal BJahr As Integer, ByVal BStandID As Integer)
        BSJahrWerte.DataSource = Tabelle_lesen("SELECT * FROM StandBestandskontrolle WHERE Jahr = ? AND StandID = ?", BJahr, BStandID)
        ' The bindings attach to the BindingSource, which follows each new DataSource, so they are
        ' added only on the first call. Adding a second binding to the same property throws.
        If txtAnzahlEingewintert.DataBindings.Count > 0 Then Exit Sub
        txtDatumEingewintert.DataBindings.Add(New Binding("Text", BSJahrWerte, "Datum_Einwinterung", True))
        txtAnzahlEingewintert.DataBindings.Add(New Binding("Text", BSJahrWerte, "Anzahl_Einwinterung", True))
        txtDatumAusgewintert.DataBindings.Add(New Binding("Text", BSJahrWerte, "Datum_Auswinterung", True))
        txtAnzahlAusgewintert.DataBindings.Add(New Binding("Text", BSJahrWerte, "Anzahl_Auswinterung", True))
    End Sub

    Private Sub Get_Jahreswerte_Bewegung_Zugang(ByVal BJahr As Integer, ByVal BStandID As Integer)
        BSJahrBewegungZu.Position = 0 ' Mono: a position past the end of the new, shorter list throws on rebinding
        ' Rows with a non-empty Zugang are incoming movements. The grid hides the outgoing side's
        ' columns Abgang, Ziel and ZielStand.
        BSJahrBewegungZu.DataSource = Tabelle_lesen("SELECT * FROM StandBestandsBewegungen WHERE Jahr = ? AND StandID = ? AND Zugang <> ''", BJahr, BStandID)
        Bewegung_anzeigen(DGVBewegungZu, BSJahrBewegungZu, "Abgang", "Ziel", "ZielStand")
    End Sub

    Private Sub Get_Jahreswerte_Bewegung_Abgang(ByVal BJahr As Integer, ByVal BStandID As Integer)
        BSJahrBewegungAb.Position = 0 ' Mono: as above
        ' This mirrors the incoming list: rows with a non-empty Abgang, with Zugang and Herkunft
        ' hidden.
        BSJahrBewegungAb.DataSource = Tabelle_lesen("SELECT * FROM StandBestandsBewegungen WHERE Jahr = ? AND StandID = ? AND Abgang <> ''", BJahr, BStandID)
        Bewegung_anzeigen(DGVBewegungAb, BSJahrBewegungAb, "Zugang", "Herkunft")
    End Sub

    Private Sub Get_Jahreswerte_Bewegung(ByVal BJahr As Integer, ByVal BStandID As Integer)
        BSJahrBewegung.DataSource = Tabelle_lesen("SELECT * FROM StandBestandsBewegungen WHERE Jahr = ? AND StandID = ?", BJahr, BStandID)
    End Sub

    ''' <summary>
    ''' Binds the grid to the source and hides the bookkeeping columns plus the given ones. Contains
    ''' guards each name, so a column the query did not return is skipped instead of throwing.
    ''' </summary>
    Private Sub Bewegung_anzeigen(ByVal DGV As DataGridView, ByVal BS As BindingSource, ByVal ParamArray Fremde() As String)
        DGV.DataSource = BS
        For Each Spalte In {"ID", "StandID", "Stand", "Jahr", "Ursache"}.Concat(Fremde)
            If DGV.Columns.Contains(Spalte) Then DGV.Columns(Spalte).Visible = False
        Next
    End Sub

    ''' <summary>
    ''' NEU inserts an empty record for the selected year (0 colonies, today's date); TSSave then
    ''' writes the figures through Updaten_Stand_Bestandskontrolle.
    ''' </summary>
    Private Sub Speichern_Stand_Bestandskontrolle()
        If NEU = False Then Updaten_Stand_Bestandskontrolle() : Exit Sub
        ' The tab text is converted implicitly to an Integer year.
        Jahr = TabControl1.SelectedTab.Text
        ' Make_My_New_Id sets MyNewID, which becomes the key of the inserted row.
        Make_My_New_Id()
        ' The ten values fill the ten ? placeholders in column order. Every date starts as today's
        ' date text and both counts start at 0.
        Befehl_mit_Werten("INSERT INTO StandBestandskontrolle(ID,StandID,VeterinärID,InspektorID,Jahr,Datum,Datum_Einwinterung,Anzahl_Einwinterung,Datum_Auswinterung,Anzahl_Auswinterung) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                          MyNewID, StandID, VeterinärID, InspektorID, Jahr, datum, datum, 0, datum, 0)
        NEU = False
        ' Reloading puts the new row into BSJahrWerte, which the caller's Count check depends on.
        Get_Jahreswerte_StandBestandskontrolle(Jahr, StandID)
    End Sub
#End Region

#Region "TabControl1, Tab-Auswahl"
    ''' <summary>
    ''' The tab text serves as the year. A year with no stored figures is saved at once with NEU
    ''' set. The count is then checked again, and only if it is still zero are the fields cleared
    ''' and TSNeu enabled. Any exception is shown to the user.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            Get_Jahreswerte_StandBestandskontrolle(TabControl1.SelectedTab.Text, StandID)
            If BSJahrWerte.Count = 0 Then
                NEU = True
                Speichern_Stand_Bestandskontrolle()
            End If

            ' This is normally true after the insert above. The movement grids are loaded only for
            ' a year that has a record.
            If BSJahrWerte.Count > 0 Then
                Get_Jahreswerte_Bewegung_Zugang(TabControl1.SelectedTab.Text, StandID)
                Get_Jahreswerte_Bewegung_Abgang(TabControl1.SelectedTab.Text, StandID)
                TSNeu.Enabled = False
            Else
                TSNeu.Enabled = True
                Felder_leeren()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region

#Region "Key_Down ..."
    Private Sub frmBestandskontrolle_KeyDown(ByVal eventSender As Object, ByVal eventArgs As KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' F1 opens the same help topic as the TSHelp button.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("BestandskontrollederBienenvolker.htm")
        End If

    End Sub
#End Region

    Private Sub frmBestandskontrolle_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub

    Private Sub frmBestandskontrolle_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CloseMyConnect runs before the print database file is deleted.
        CloseMyConnect()
        Try
            ' The temporary print database is deleted on close. Errors here are ignored so they
            ' cannot stop the form from closing.
            Dim tempPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & AppName & "\Output\Print.mdb"
            If My.Computer.FileSystem.FileExists(tempPath) Then
                My.Computer.FileSystem.DeleteFile(tempPath)
            End If
        Catch ex As Exception
        End Try

        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
        ' Closing is not blocked here.
        e.Cancel = False

    End Sub

    Private Sub TStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TStrip1.ItemClicked

    End Sub

    Private Sub TSDropDownPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSDropDownPrint.Click

    End Sub

End Class
