' Writes edits of the selected vehicle back to the Fahrzeuge table, deletes it after a
' confirmation, and keeps the buttons, mileage check and cost display in step with grid and
' binding-source movement. Update and delete both read the row ID from BSFahrzeuge.Current into
' the shared MerkID, build SQL text, run it through execNQuery and reload with Get_Fahrzeuge. A
' move in BSFahrzeuge reloads the costs for that vehicle's plate, while a move in BSFahrzeugKosten
' overwrites MerkID with the cost row's ID. Closing the form saves the grid layout, then closes
' the connection.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class frmFahrzeuge
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Private conn As New OleDbConnection(mCnnStr)
    ''' <summary>
    ''' Cleared by a save and by every grid click, then handed to Text_Check.
    ''' </summary>
    Private NEU As Boolean = False
    ''' <summary>
    ''' While true, typing a mileage enables the cost save button; every move in the cost list
    ''' resets it.
    ''' </summary>
    Private NEUEKOSTEN As Boolean = False
    Private GesamteKosten As Single = 0.0
    Private GesamtLiter As Single = 0.0
#End Region

#Region "Update"
    Private Sub Updaten_Fahrzeuge()
        ' Re-read here because the cost handler also writes MerkID, so its old value may belong to
        ' a cost row.
        MerkID = BSFahrzeuge.Current("ID")

        ' Each text value has its single quotes doubled, so input like it's stays inside one
        ' literal. The ID is written back unchanged and is used unquoted in the WHERE clause.
        SQL = "UPDATE Fahrzeuge SET " & _
                   "ID= '" & MerkID & _
                   "', Halter= '" & Replace(txtHalter.Text, "'", "''") & _
                   "', Hersteller= '" & Replace(txtHersteller.Text, "'", "''") & _
                   "',Typ= '" & Replace(txtTyp.Text, "'", "''") & _
                   "',Hubraum= '" & Replace(txtHubraum.Text, "'", "''") & _
                   "',Kw= '" & Replace(txtKw.Text, "'", "''") & _
                   "',Kennzeichen= '" & Replace(txtKennzeichen.Text, "'", "''") & _
                   "',Kaufpreis= '" & Replace(txtKaufpreis.Text, "'", "''") & _
                   "',Kaufdatum= '" & Replace(txtKaufdatum.Text, "'", "''") & _
                   "',Erstzulassung= '" & Replace(txtErstzulassung.Text, "'", "''") & _
                   "',TÜV= '" & Replace(txtTÜV.Text, "'", "''") & _
                   "',BeginnKilometer= '" & Replace(txtBeginnKilometer.Text, "'", "''") & _
                   "',kmpreis= '" & Replace(txtkm_preis.Text, "'", "''") & _
                   "' WHERE ID = " & MerkID
        execNQuery(SQL)
        NEU = False
        ' Reloads so the grid shows the stored values. Save and delete stay disabled until the
        ' next grid click.
        Get_Fahrzeuge()
        Control_Delete_Button(False)
        Control_Save_Button(False)
    End Sub
#End Region

#Region "Delete"
    Private Sub Fahrzeuge_löschen()
        msgTopp = Terms.GetMessage("msgpositioncancel")
        msg = Terms.GetMessage("msgposistionwaehlen")
        MerkID = BSFahrzeuge.Current("ID")

        ' The statement is only built here. Nothing runs unless the user answers Yes.
        SQL = "DELETE FROM Fahrzeuge WHERE ID = " & MerkID
        msg = Terms.GetTerm("datensatzloeschen") & vbLf & vbLf & BSFahrzeuge.Current("Hersteller").ToString & _
                                                 vbLf & BSFahrzeuge.Current("Typ").ToString & _
                                                    vbLf & BSFahrzeuge.Current("Kennzeichen").ToString & vbLf
        If MessageBox.Show(msg, msgTopp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            execNQuery(SQL)
            Get_Fahrzeuge()
        Else
            Exit Sub
        End If
        ' Reached only after a confirmed delete and reload, so the selection moves one row
        ' forward.
        BSFahrzeuge.MoveNext()
    End Sub
#End Region

#Region "Datagrid Events"
    Private Sub DGVFahrzeuge_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVFahrzeuge.CellClick
        NEU = False
        Text_Check(Me.Controls, NEU)
        ' With the cost toolbar shown, only the cost button stays usable.
        If TStripKosten.Visible Then
            Control_Save_Button(False)
            Control_Delete_Button(False)
            Control_Neu_Button(False)
            Control_Kosten_Button(True)
        Else
            Control_Save_Button(True)
            Control_Delete_Button(True)
            Control_Neu_Button(True)
            Control_Kosten_Button(True)
        End If
    End Sub

    Private Sub BindingSourceFahrzeuge_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSFahrzeuge.PositionChanged
        ' Runs on every row change. The cost list is reloaded for the current vehicle's plate.
        ' Mono raises it already while the form is built, before any vehicle is loaded, and again
        ' with Position -1 when the first vehicle's table replaces an empty one (Current throws then).
        If BSFahrzeuge.Position < 0 OrElse BSFahrzeuge.Current Is Nothing Then Exit Sub
        ' The plate is the key for the cost list and passes through MyString before the query.
        lblKennz.Text = BSFahrzeuge.Current("Kennzeichen")
        Get_Fahrzeug_Kosten(MyString(lblKennz.Text))
    End Sub
#End Region

#Region "TextChanged"
    Private Sub txtKmStand_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKmStand.TextChanged
        If NEUEKOSTEN Then
            Control_Kosten_Save_Button(True)
        End If
        eingabeprüfen()
    End Sub

#End Region

#Region "data/KmStand OK -> Color"
    ''' <summary>
    ''' Colours the mileage against the start value and shows the distance. For example, a start of
    ''' 12000 and a reading of 12350 turn green with 350, while 11900 turns yellow with -100. An
    ''' empty start is set to 0. Text that CDbl can't parse ends in the Catch and shows "?".
    ''' </summary>
    Private Sub eingabeprüfen()
        Try
            If txtKmAnfang.Text = "" Then txtKmAnfang.Text = "0"
            If CDbl(txtKmStand.Text) <= CDbl(txtKmAnfang.Text) Then
                txtKmStand.BackColor = Color.LightGoldenrodYellow
            Else
                txtKmStand.BackColor = Color.GreenYellow
            End If
            lblDifferenz.Text = CDbl(txtKmStand.Text) - CDbl(txtKmAnfang.Text)

        Catch ex As Exception
            lblDifferenz.Text = "?"
        End Try
    End Sub
#End Region

#Region "Help"
    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("fahrzeuge.htm")
    End Sub

    Private Sub frmFahrzeuge_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' F1 opens the same help topic as Hilfe_aufrufen.
        If KeyCode = Keys.F1 Then
            KeyCode = 0
            HTMLHelp_ShowTopic("fahrzeuge.htm")
        End If
    End Sub
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmFahrzeuge_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The grid settings are written before the connection is closed and the form is disposed.
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableFahrzeuge.xml")
        CloseMyConnect()
        Dispose()
    End Sub


    Private Sub BindingSourceFahrzeugKosten_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSFahrzeugKosten.PositionChanged
        Try
            ' If the cost list has no current row, the exception is swallowed, and MerkID and
            ' Label1 keep their earlier values.
            MerkID = BSFahrzeugKosten.Current("ID")
            Label1.Text = MerkID
        Catch ex As Exception

        End Try
        NEUEKOSTEN = False
        Try
            ' Each box is reformatted as currency in the current culture, so 12.5 shows with two
            ' decimals and the currency symbol. The first box that fails to parse stops the rest
            ' from being formatted.
            txtKSteuern.Text = CDec(txtKSteuern.Text).ToString("c")
            txtKVersicherung.Text = CDec(txtKVersicherung.Text).ToString("c")
            txtKKraftstoffe.Text = CDec(txtKKraftstoffe.Text).ToString("c")
            txtKSonstigeKosten.Text = CDec(txtKSonstigeKosten.Text).ToString("c")
        Catch ex As Exception

        End Try
    End Sub

End Class
