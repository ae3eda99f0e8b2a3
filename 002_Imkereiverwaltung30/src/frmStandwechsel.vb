' Moves every active colony of one apiary stand to a stand the user picks, and logs each move. On
' load, the source stand's name and ID come from frmStandWechselGross. The Stand table is bound so
' the combo shows addresses, while TextBox1 follows the selected row's StandID. Saving runs
' Get_Völker, which reloads, rewrites and logs the colonies, then refreshes frmStandWechselGross.
Imports System.Data.OleDb

Public Class frmStandwechsel

#Region "Variablen"
    Private conn As New OleDbConnection(mCnnStr)
    Public WithEvents mTA As clsDbIO.clsTableAdapter
    Dim vonStand As String = ""
    Dim nachStand As String = ""
    ''' <summary>
    ''' Source stand ID, converted implicitly from the text of frmStandWechselGross.txtBox1, so
    ''' non-numeric text raises an error on load.
    ''' </summary>
    Dim StandIDAlt As Integer = 0
    Dim la As OleDbDataAdapter = Nothing
#End Region

    Private Sub frmStandwechsel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetTerm("standwechsel") & " " & GetTerm("allevoelker")
        Me.Top = frmStandWechselGross.Top + 100
        Me.Left = frmStandWechselGross.Left + 350
        lblStandvon.Text = GetTerm("von") & " " & GetTerm("bienenstand")
        lblStandnach.Text = GetTerm("nach") & " " & GetTerm("bienenstand")


        txtStand.Text = frmStandWechselGross.ComboBox1.Text
        StandIDAlt = frmStandWechselGross.txtBox1.Text

        Daten_Anzeigen_Stand_Einzeln()
        Combo_Einlesen_Stand()
        btnSave.Text = GetTerm("save")
        btnClose.Text = GetTerm("exit")
    End Sub

    Sub Daten_Anzeigen_Stand_Einzeln()
        FillStandAlle("Stand", "Adresse1", StandID, False)
    End Sub

    Private Sub FillStandAlle(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, ByVal Alle As Boolean)
        mTA = clsDbIO.GetTableAdapter(mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If Not mTA.FillTable Then Exit Sub
        Me.BindingSourceStand.DataSource = mTA.BindingSource
    End Sub

    Private Sub Combo_Einlesen_Stand()
        FillStandAlle("Stand", "Adresse1", StandID, False)
        With txtStandAnzeige
            .DataSource = Me.BindingSourceStand
            .DisplayMember = "Adresse1"
        End With
        ' The empty Catch lets loading continue if adding the binding throws.
        Try
            Me.TextBox1.DataBindings.Add("Text", Me.BindingSourceStand, "StandID")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Get_Völker()
        CloseMyConnect()
        ' Selects active colonies whose StandID equals the shared StandID value at save time,
        ' ordered by VolkID.
        la = New OleDbDataAdapter("select * from Stockkarten WHERE inaktiv = " & "False" & " AND STANDID =" & StandID & " Order by VolkID", mCnnStr)
        mCnn.Open()
        Dim dsVölker As New DataSet
        Try
            la.Fill(dsVölker, "Stockkarten")
        Finally
            mCnn.Close()
        End Try
        Dim VölkerTable As DataTable = dsVölker.Tables("Stockkarten")
        BindingSourceVölker.DataSource = VölkerTable
        Dim vollCount As Integer = Me.BindingSourceVölker.Count
        Dim alteBeutenKen As String = ""


        ' With no colonies nothing is updated and frmStandWechselGross is not refreshed.
        If vollCount = 0 Then
            Exit Sub
        End If
        BindingSourceVölker.MoveFirst()
        vonStand = txtStand.Text
        nachStand = txtStandAnzeige.Text
        Dim Typ As Integer
        Dim i As Int16
        ' The rows were loaded before the updates, so each colony is visited once; three colonies
        ' give three UPDATEs and six movement records.
        For i = 1 To vollCount
            MerkID = BindingSourceVölker.Current("StockID")
            alteBeutenKen = BindingSourceVölker.Current("Beutenkennung")
            ' Takes the target ID from the combo's bound row, overwriting the shared StandID used
            ' by the query above.
            StandID = Me.TextBox1.Text
            ' Doubling single quotes keeps the stand name a valid SQL literal.
            SQL = "UPDATE Stockkarten SET StandID= '" & StandID & "', Stand= '" & nachStand.Replace("'", "''") & "' WHERE StockID = " & MerkID
            execNQuery(SQL)
            Typ = (Me.BindingSourceVölker.Current("Typ"))
            ' The False call logs the departure under the old stand with the new one as
            ' counterpart; the True call logs the arrival the other way round.
            Call Stand_StandBestandskontrolleBewegung_Speichern(False, StandIDAlt, vonStand, Date.Today.Year, Date.Today, "1", alteBeutenKen, nachStand, nachStand, Typ, GetTerm("standwechsel"), "")
            Call Stand_StandBestandskontrolleBewegung_Speichern(True, StandID, nachStand, Date.Today.Year, Date.Today, "1", alteBeutenKen, vonStand, "", Typ, GetTerm("standwechsel"), "")
            BindingSourceVölker.MoveNext()
        Next
        frmStandWechselGross.Get_Völker()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call Get_Völker()

        Me.Close()
    End Sub

    Private Sub frmStandwechsel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
