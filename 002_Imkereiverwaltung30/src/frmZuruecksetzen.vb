''' <summary>
''' Lets the user overwrite the breeding counters (queen number, series and insemination number) in
''' the GetCounter row with ID 1. On load, captions come from Terms and the save button is hidden.
''' Clicking any of the three checkboxes shows or hides its text box and reveals the save button.
''' Saving reads only the visible boxes and sends one UPDATE through the shared SQL variable to
''' execNQuery.
''' </summary>
Public Class frmZuruecksetzen

    Private Sub frmZuruecksetzen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strMenuItem As String = Terms.GetMenuCaption("mnuzucht")

        Me.Text = strMenuItem & " " & Terms.GetTerm("zuruecksetzen")
        chkKönigin.Text = strMenuItem & " - " & Terms.GetTerm("zuchtbuchnummer")
        chkSerie.Text = strMenuItem & " - " & Terms.GetTerm("zsserie")
        chkBesamung.Text = strMenuItem & " - " & Terms.GetTerm("besamung")
        btnExit.Text = Terms.GetTerm("exit")
        btnReset.Text = Terms.GetTerm("save")
        ' Save stays hidden until one of the checkboxes is clicked, so nothing is written before a
        ' choice is made.
        btnReset.Visible = False

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        ' Despite their prefix these hold text, and values go into the SQL as quoted literals with
        ' single quotes doubled, so O'1 becomes 'O''1'; the "0" defaults never reach the
        ' statement.
        Dim intKö, intZucht, intBesam As String
        intKö = "0"
        intBesam = "0"
        intZucht = "0"

        ' Each box's visibility mirrors its tick. An unticked counter keeps its stored value, because
        ' the update assigns that column to itself.
        If Me.txtKö.Visible = True Then intKö = Me.txtKö.Text
        If Me.txtBesamung.Visible = True Then intBesam = Me.txtBesamung.Text
        If Me.txtSerie.Visible = True Then intZucht = Me.txtSerie.Text

        ' Update selektierte Spalte
        SQL = "UPDATE GetCounter SET KöniginNr = " & If(Me.txtKö.Visible, "'" & intKö.Replace("'", "''") & "'", "KöniginNr") & _
            ",Zuchtserie= " & If(Me.txtSerie.Visible, "'" & intZucht.Replace("'", "''") & "'", "Zuchtserie") & _
            ",BesamungNr=  " & If(Me.txtBesamung.Visible, "'" & intBesam.Replace("'", "''") & "'", "BesamungNr") & " WHERE ID = 1"
        ' The form stays open after saving, so several resets can be made in one session.
        execNQuery(SQL)

    End Sub

    ''' <summary>
    ''' Wired to Click, so it reacts to user clicks; unticking also reveals save, and saving with
    ''' all boxes unticked rewrites every column with itself.
    ''' </summary>
    Private Sub chkKönigin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKönigin.Click

        If Me.chkKönigin.CheckState = CheckState.Checked Then
            Me.txtKö.Visible = True
        Else
            Me.txtKö.Visible = False
        End If

        Me.btnReset.Visible = True

    End Sub

    Private Sub chkSerie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSerie.Click

        If Me.chkSerie.CheckState = CheckState.Checked Then
            Me.txtSerie.Visible = True
        Else
            Me.txtSerie.Visible = False
        End If

        Me.btnReset.Visible = True

    End Sub

    Private Sub chkBesamung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBesamung.Click

        If Me.chkBesamung.CheckState = CheckState.Checked Then
            Me.txtBesamung.Visible = True
        Else
            Me.txtBesamung.Visible = False
        End If

        Me.btnReset.Visible = True

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Close()

    End Sub

    Private Sub frmZuruecksetzen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Dispose is queued with BeginInvoke while a handle exists, so it runs after this closing
        ' event has finished.
        e.Cancel = False
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
