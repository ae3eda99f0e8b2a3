' Prints a one-page task schedule for the breeding series shown on the form, and also handles the
' form's F1 help and its closing. The PrintPage handler reads the current text of the form's
' labels and text boxes, so the printout matches whatever is on screen when printing starts. On
' closing, the grid column settings and the txtMutter text are saved first, then the connection is
' closed and the form disposed.
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class frmZuchtserien
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection is built from mCnnStr when the form instance is constructed; nothing here
    ''' opens it.
    ''' </summary>
    Dim conn As OleDbConnection = New OleDbConnection(mCnnStr)

    Dim NEU As Boolean = False
    ''' <summary>
    ''' VB array bounds give the upper index, so this holds eleven slots, 0 through 10.
    ''' </summary>
    Dim rechnen(10) As String
    Dim LV2A As String = "0"
    Dim Z2A As String = "0"
    Dim NR2A As String = "0"
    Dim J2A As String = "0"
    Dim LV4A As String = "0"
    Dim Z4A As String = "0"
    Dim NR4A As String = "0"
    Dim J4A As String = "0"

    Dim myMenu As New ContextMenuStrip

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim i As Int16 = BindingSourceZucht.Count

        Dim myX As Single
        Dim myY As Single
        Dim f As New Font("Arial", 12), fb As New Font("Arial", 12, FontStyle.Bold), fv As New Font("Verdana", 12, FontStyle.Bold)

        Using g As Graphics = e.Graphics

            myX = e.MarginBounds.X + 40
            myY = e.MarginBounds.Y + 20

            ' Title, rules and columns use fixed page coordinates, by default in hundredths of an
            ' inch from the page corner, rather than positions derived from MarginBounds.
            g.DrawString("Zuchtserie " & txtSerie.Text & " - >> " & txtJahrSerie.Text & " <<", fv, Brushes.Black, 40, 20)

            g.DrawString(New String("_", 80), f, Brushes.Black, 40, 50)

            g.DrawString("Tätigkeit", fb, Brushes.Black, 50, 80)
            g.DrawString("Datum", fb, Brushes.Black, 250, 80)
            g.DrawString("Wochentag", fb, Brushes.Black, 400, 80)

            g.DrawString(New String("_", 80), f, Brushes.Black, 40, 95)


            ' Each of the ten task rows sits 30 units below the previous one, so rows print at
            ' 120, 150 and so on up to 390, and the closing rule lands at 420. Adding a task means
            ' repeating the four-column block and its j step.
            Dim j As Single = 120

            g.DrawString(lblPflegevolk.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtPflegevolk.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblPflegevolk1.Text, fb, Brushes.Black, 400, j)
            ' Every row ends with the same fixed "erledigt" text in a fourth column at x 600,
            ' regardless of any form state.
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblUmlarven.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtUmlarven.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblUmlarven1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblAnnahmekontrolle.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtAnnahmekontrolle.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblAnnahmekontrolle1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblUmhängen.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtUmhängen.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblUmhängen1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblKäfigen6.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtKäfigen6.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblKäfigen61.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblKäfigen12.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtKäfigen12.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblKäfigen121.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblSchlupf.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtSchlupf.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblSchlupf1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblVölkchen.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtVölkchen.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblVölkchen1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblZurBelegstelle.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtZurBelegstelle.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblZurBelegstelle1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(lblVonBelegstelle.Text, fb, Brushes.Black, 50, j)
            g.DrawString(txtVonBelegstelle.Text, fb, Brushes.Black, 250, j)
            g.DrawString(lblVonBelegstelle1.Text, fb, Brushes.Black, 400, j)
            g.DrawString("erledigt    0", fb, Brushes.Black, 600, j)

            j += 30

            g.DrawString(New String("_", 80), f, Brushes.Black, 40, j)

        End Using
        ' The fonts are created anew on every PrintPage event, so they are released here after
        ' drawing to keep GDI handles from piling up across pages.
        f.Dispose() : fb.Dispose() : fv.Dispose()

    End Sub

    Private Sub Hilfe_aufrufen()
        ' F1-Taste: HilfeThema aufrufen
        HTMLHelp_ShowTopic("zuchtserien.htm")

    End Sub
    Private Sub frmZucht_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 moves the modifier bits down: Shift (&H10000) gives 1,
        ' Control (&H20000) gives 2 and Alt (&H40000) gives 4, and combinations add, so Ctrl+Shift
        ' gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only F1 is acted on; Hilfe_aufrufen opens the zuchtserien.htm help topic.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            KeyCode = 0
            Call Hilfe_aufrufen()
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: the grid settings are written while the grid still exists, then the
    ''' connection is closed, and only after that is disposal carried out or scheduled.
    ''' </summary>
    Private Sub frmZucht_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' DataGridView Spalteneinstellungen in Datei speichern
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory() & "tableZuchtserie.xml")

        ' Stores the current txtMutter text as the value Mutter under the current user's key,
        ' overwriting any earlier value; an empty box stores an empty string.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Mutter", txtMutter.Text)

        CloseMyConnect()
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub

End Class
