' Lets the user pick an address from a grid and copies its fields into text boxes of another open
' form, chosen by the shared KommeVonVariable value. On load, the two breeding-book callers get a
' query of addresses flagged as Züchter, while every other caller gets the Adressen table through
' a clsDbIO table adapter. The take-over button reads the current row of BindingSourceAdressen and
' branches on the same KommeVonVariable value, so that value must not change between loading and
' clicking. Closing resets the value and disposes the form.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Windows.Forms


Public Class frmAdresseHolen
    Private conn As New OleDb.OleDbConnection(modConnect.mCnnStr)
    ''' <summary>
    ''' Holds the adapter built by the latest FillDGV call; its BindingSource feeds the grid.
    ''' </summary>
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    ''' <summary>
    ''' Replaced by a new adapter on every Adressen_Züchter_laden call.
    ''' </summary>
    Dim la As OleDb.OleDbDataAdapter = Nothing
#Region "Init"
    ''' <summary>
    ''' Sized to the width and left edge of frmAuftrag and placed 100 pixels lower; the label shows
    ''' the caller's enum name.
    ''' </summary>
    Private Sub frmAdresseHolen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetMenuCaption("mnuadressen")
        Me.Width = frmAuftrag.Width
        Me.Top = frmAuftrag.Top + 100
        Me.Left = frmAuftrag.Left
        Me.Label1.Text = KommeVonVariable.ToString
        ' Both breeding-book callers need the breeder columns (ZüchterNummer, Landesverband),
        ' which only Adressen_Züchter_laden selects.
        If KommeVonVariable = enumFormName.frmZuchtBesamungsbuch Or KommeVonVariable = enumFormName.frmZuchtBesamungsbuchDrohnen Then
            Adressen_Züchter_laden()
        Else
            FillDGV("Adressen", "", ClickID, False)
        End If

        modSubModule.DataGrid_einrichten(Me.DGV1, 30, 30)
        Me.btnuebernhemen.Text = Terms.GetTerm("uebernehmen")


    End Sub
    ''' <summary>
    ''' Builds a table adapter for Tabelle with compare-all-searchable-values conflict checking and
    ''' binds it only when FillTable reports success. The ID column is hidden but stays in the bound
    ''' rows, where Verpaechter_einlesen reads it.
    ''' </summary>
    Private Sub FillDGV(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)

        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            Me.BindingSourceAdressen.DataSource = mTA.BindingSource
            Me.DGV1.DataSource = Me.BindingSourceAdressen
        End If

        With Me.DGV1
            .Columns("ID").Visible = False


        End With
    End Sub
    ''' <summary>
    ''' Each branch writes to a different target form; the Else branch copies ten address fields one
    ''' to one into frmAuftrag.
    ''' </summary>
    Private Sub btnuebernhemen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnuebernhemen.Click
        If KommeVonVariable = enumFormName.frmZuchtBesamungsbuch Then
            Besamungszüchter_einlesen()
        ElseIf KommeVonVariable = enumFormName.frmZuchtBesamungsbuchDrohnen Then
            Besamungszüchter_Drohnen_einlesen()
        ElseIf KommeVonVariable = enumFormName.frmStandVerpaechter Then
            Verpaechter_einlesen()
        Else

            ' Current is the row under the grid's selection; ToString turns DBNull into an empty
            ' string, so an empty field clears the target box instead of failing.
            frmAuftrag.txtVorname.Text = Me.BindingSourceAdressen.Current("Vorname").ToString()
            frmAuftrag.txtName.Text = Me.BindingSourceAdressen.Current("Name1").ToString()
            frmAuftrag.txtName2.Text = Me.BindingSourceAdressen.Current("Name2").ToString()
            frmAuftrag.txtZusatz.Text = Me.BindingSourceAdressen.Current("Zusatz").ToString()
            frmAuftrag.txtStrasse.Text = Me.BindingSourceAdressen.Current("Strasse").ToString()
            frmAuftrag.txtPlz.Text = Me.BindingSourceAdressen.Current("Plz").ToString()
            frmAuftrag.txtOrt.Text = Me.BindingSourceAdressen.Current("Ort").ToString()
            frmAuftrag.txtLand.Text = Me.BindingSourceAdressen.Current("Land").ToString()
            frmAuftrag.txtKundenNr.Text = Me.BindingSourceAdressen.Current("KundenNr").ToString()
            frmAuftrag.txtLieferantNr.Text = Me.BindingSourceAdressen.Current("LieferantNr").ToString()
            Me.Hide()
            Me.Close()
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Writes "Vorname Name1" and "Plz Ort, Strasse" to frmStandVerpaechter, each cut to its first
    ''' 70 characters by Mid, plus the row ID.
    ''' </summary>
    Private Sub Verpaechter_einlesen()

        frmStandVerpaechter.txtName.Text = Mid((CStr(Me.BindingSourceAdressen.Current("Vorname")) + " " + CStr(Me.BindingSourceAdressen.Current("Name1"))), 1, 70)


        Dim Adresse As String = ""
        ' A DBNull field makes the assignment or CStr throw; the catch keeps whatever was built so
        ' far, so Plz P with a null Ort leaves "P", and a null Plz leaves "".
        Try
            Adresse = Me.BindingSourceAdressen.Current("Plz")
            Adresse = Adresse + " " + CStr(Me.BindingSourceAdressen.Current("Ort"))
            Adresse = Adresse + ", " + CStr(Me.BindingSourceAdressen.Current("Strasse"))


        Catch ex As Exception
        End Try
        frmStandVerpaechter.txtWohnort.Text = Mid(Adresse, 1, 70)
        frmStandVerpaechter.txtAdressID.Text = Me.BindingSourceAdressen.Current("ID")
        Me.Hide()
        Me.Close()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Fills txtKöZü1 to txtKöZü3 of frmZuchtBesamungsbuch with "Vorname Name1", Strasse and "Plz
    ''' Ort".
    ''' </summary>
    Private Sub Besamungszüchter_einlesen()

        frmZuchtBesamungsbuch.txtKöZü1.Text = CStr(Me.BindingSourceAdressen.Current("Vorname")) + " " + CStr(Me.BindingSourceAdressen.Current("Name1"))

        frmZuchtBesamungsbuch.txtKöZü2.Text = Me.BindingSourceAdressen.Current("Strasse")

        frmZuchtBesamungsbuch.txtKöZü3.Text = CStr(Me.BindingSourceAdressen.Current("Plz")) + " " + CStr(Me.BindingSourceAdressen.Current("Ort"))
        Me.Hide()
        Me.Close()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Same layout as Besamungszüchter_einlesen, written to the txtDroZü boxes instead.
    ''' </summary>
    Private Sub Besamungszüchter_Drohnen_einlesen()

        frmZuchtBesamungsbuch.txtDroZü1.Text = CStr(Me.BindingSourceAdressen.Current("Vorname")) + " " + CStr(Me.BindingSourceAdressen.Current("Name1"))

        frmZuchtBesamungsbuch.txtDroZü2.Text = Me.BindingSourceAdressen.Current("Strasse")

        frmZuchtBesamungsbuch.txtDroZü3.Text = CStr(Me.BindingSourceAdressen.Current("Plz")) + " " + CStr(Me.BindingSourceAdressen.Current("Ort"))
        Me.Hide()
        Me.Close()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Loads only addresses whose Züchter flag is true into a fresh DataSet and binds its table,
    ''' then sets widths and translated headers for the eight selected columns.
    ''' </summary>
    Private Sub Adressen_Züchter_laden()
        Dim ds As New DataSet
        Dim dt As DataTable
        ' CStr(True) yields "True", so the filter reads Züchter=True.
        SQL = "select Vorname,Name1,ZüchterNummer,Strasse,Plz,Ort,Landesverband,LandesverbandNr from Adressen WHERE Adressen.[Züchter]=" + CStr(True) + ";"
        la = New OleDb.OleDbDataAdapter(SQL, Terms.mCnn)
        ' Because the connection is opened here, Fill leaves it open; the Finally closes it even
        ' if Fill throws.
        Terms.mCnn.Open()
        ds = New DataSet
        Try
            la.Fill(ds, "Adressen")
        Finally
            Terms.mCnn.Close()
        End Try
        dt = ds.Tables("Adressen")
        Me.BindingSourceAdressen.DataSource = dt
        Me.DGV1.DataSource = Me.BindingSourceAdressen

        With Me.DGV1
            .Columns("Vorname").Width = 150
            .Columns("Name1").Width = 150
            .Columns("Strasse").Width = 150
            .Columns("Plz").Width = 50
            .Columns("Ort").Width = 150
            .Columns("ZüchterNummer").Width = 50
            .Columns("Landesverband").Width = 150
            .Columns("LandesverbandNr").Width = 50

            .Columns("Vorname").HeaderText = Terms.GetTerm("Vorname")
            .Columns("Name1").HeaderText = Terms.GetTerm("name")
            .Columns("ZüchterNummer").HeaderText = Terms.GetTerm("zuechternummer")
            .Columns("Landesverband").HeaderText = Terms.GetTerm("Landesverband")
            .Columns("LandesverbandNr").HeaderText = Terms.GetTerm("Landesverbandno")
            .Columns("Strasse").HeaderText = Terms.GetTerm("Strasse")
            .Columns("Plz").HeaderText = Terms.GetTerm("plz")
            .Columns("Ort").HeaderText = Terms.GetTerm("ort")

        End With

    End Sub
#End Region
#Region "Hilfe"
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("adressenholen.htm")
    End Sub
#End Region
    Private Sub frmAdresseHolen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode

        ' Modifier bits sit above the key code, so integer division by &H10000 gives 1 for Shift,
        ' 2 for Control and 4 for Alt; Shift+F1 yields 1.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' KeyPreview lets the form see F1 before the grid does.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("adressenholen.htm")
        End If
    End Sub
    ''' <summary>
    ''' Closes without writing anything to the target form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub frmAdresseHolen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Resets the value that steers Load and the take-over button, so it does not carry into
        ' the next use of this form unless set again.
        KommeVonVariable = 0
        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub
End Class
