''' <summary>
''' Edits the latitude, longitude, altitude and field address of the stand that is current in
''' frmStandMain's BSStand. On load it reads that stand's StandKoordinaten rows and, if there are
''' none, inserts a row filled with "0" before loading again and binding the text boxes. Save copies
''' the text boxes into the four form fields and writes them back by the current row's ID.
''' </summary>
Public Class frmStandKoordinaten
    Dim Breite As String = "0"

    Dim Laenge As String = "0"
    Dim Hoehe As String = "0"
    Dim Flur As String = "0"

    ''' <summary>
    ''' The insert must come before the second GetKoordinaten call, or the bindings would have no
    ''' row to show for a new stand.
    ''' </summary>
    Private Sub frmStandKoordinaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Terms.GetTerm("koordinaten")

        'Austragen der ID's der gewählten Collection
        StandID = frmStandMain.BSStand.Current("StandID")
        Call GetKoordinaten("StandKoordinaten", "StandID", StandID)
        ' An empty binding source means no coordinates row exists yet for this StandID.
        If BSKoordinate.Count = 0 Then
            Call Make_My_New_Id()
            ' Das Formular wird wiederverwendet: ohne das stünden hier die Werte des zuletzt gespeicherten Standes
            Breite = "0" : Laenge = "0" : Hoehe = "0" : Flur = "0"
            SQL = "INSERT INTO StandKoordinaten" _
            & " (ID,StandID,Breitengrad,Längengrad,Meereshoehe,Fluradresse)" _
            & " VALUES ('" & MyNewID & "', '" & StandID & "', " _
            & "'" & Breite & "', " _
            & "'" & Laenge & "', " _
            & "'" & Hoehe & "', " _
            & "'" & Flur & "')"
            Call execNQuery(SQL)

        End If

        btnSave.Text = Terms.GetTerm("save")
        btnCancel.Text = Terms.GetTerm("exit")

        ' Loading again picks up the row just inserted, so BSKoordinate.Current is never empty
        ' when saving.
        Call GetKoordinaten("StandKoordinaten", "StandID", StandID, True)
        txtFlur.DataBindings.Clear()
        ' Fluradresse is bound here rather than in GetKoordinaten, so it is bound only after the
        ' second load.
        txtFlur.DataBindings.Add(New Binding("Text", BSKoordinate, "Fluradresse", True))

        lblLänge.Text = Terms.GetTerm("Längengrad")
        lblBreite.Text = Terms.GetTerm("Breitengrad")
        lblHöhe.Text = Terms.GetTerm("landhöhe")
        lblFlur.Text = Terms.GetTerm("flurbezeichnung")

    End Sub
    ''' <summary>
    ''' The bindings are replaced only when FillTable returns True; otherwise BSKoordinate keeps its
    ''' previous data source.
    ''' </summary>
    Private Sub GetKoordinaten(ByVal Tabelle As String, ByVal IDCode As String, ByVal Clickcode As String, Optional ByVal Alle As Boolean = True)
        'Setzen einer Datenbankverbindung
        mTA = clsDbIO.GetTableAdapter(Terms.mCnn, Tabelle, ConflictOption.CompareAllSearchableValues, False, Alle, IDCode, Clickcode)
        mTA.ReadOnly = False
        If mTA.FillTable Then
            BSKoordinate.DataSource = mTA.BindingSource

            ' Clearing first is required because a control can hold only one binding for the same
            ' property, and a second "Text" binding would throw.
            txtLaenge.DataBindings.Clear()
            txtLaenge.DataBindings.Add(New Binding("Text", BSKoordinate, "Längengrad", True))

            txtBreite.DataBindings.Clear()
            txtBreite.DataBindings.Add(New Binding("Text", BSKoordinate, "Breitengrad", True))

            txtHoehe.DataBindings.Clear()
            txtHoehe.DataBindings.Add(New Binding("Text", BSKoordinate, "Meereshoehe", True))

        End If
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Breite = txtBreite.Text
        Laenge = txtLaenge.Text
        Hoehe = txtHoehe.Text
        Flur = txtFlur.Text

        ' The ID of the current row is concatenated without quotes into the WHERE clause.
        ClickID = BSKoordinate.Current("ID")

        SQL = "UPDATE StandKoordinaten SET Breitengrad= '" & Hochkomma(Breite) & "'," _
        & "Längengrad = '" & Hochkomma(Laenge) & "', " _
        & "Meereshoehe= '" & Hochkomma(Hoehe) & "'," _
        & "Fluradresse = '" & Hochkomma(Flur) & "' WHERE ID = " & ClickID
        Call execNQuery(SQL)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmStandKoordinaten_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is never cancelled.
        e.Cancel = False
    End Sub

End Class
