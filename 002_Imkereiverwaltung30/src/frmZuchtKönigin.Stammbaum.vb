' Builds a queen's pedigree view. Starting from the breeding-book number in txtZuchtbuchNr, it
' repeatedly looks up Zuchtbuch rows and composes the related numbers. It shows each number in a
' label and puts a year-dependent queen picture with a slot caption into each picture box.
' getDaten_1 is the only data access: it rebinds BindingSourceSelektion1, and Stammbaum_aufbauen
' reads the current row's columns right after each call, so each lookup must be followed by its
' reads before the next lookup. Missing rows or unreadable columns are caught and fall back to
' year "0"; the other handlers open help on F1 and clear KommeVonStockkarte on closing.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing.Graphics
Imports System.Drawing.Font
Imports System.Drawing.Brushes
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Partial Public Class frmZuchtKönigin
    Inherits System.Windows.Forms.Form

    Private conn As OleDbConnection = New OleDb.OleDbConnection(mCnnStr)
    Private DataSetStammbaum As DataSet = New DataSet
    ''' <summary>
    ''' Read once from the text box of frmStockkarte's default instance when this form instance is
    ''' created, so later edits there are not reflected here.
    ''' </summary>
    Private Beutenkennung As String = frmStockkarte.txtBeutenkennung.Text
    Private NEU As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fills the pedigree slots through a fixed chain of lookups. The own number gives 2a (2A
    ''' columns) and 4a (4A columns). The 2a number gives 6a (4A columns) and 3a (2A columns). The
    ''' 4a number gives 7a (2A columns) and 12a (4A columns). Slots 1b, 2b and 4b are never looked
    ''' up.
    ''' </summary>
    Friend Sub Stammbaum_aufbauen()

        Dim Bildnummer As Short
        Dim Z1B As String = "0"
        Dim LV2A As String = "0"
        Dim Nummer2A As String = "0"
        Dim Z2A As String = "0"
        Dim Jahr2A As String = "0"
        Dim LV4A As String = "0"
        Dim Nummer4A As String = "0"
        Dim Z4A As String = "0"
        Dim Jahr4A As String = "0"
        Dim ZB2A As String = "0"
        Dim ZB4A As String = "0"
        Dim ZB3A As String = "0"
        Dim ZB6A As String = "0"
        Dim ZB7A As String = "0"
        Dim ZB12A As String = "0"

        Dim pic1B As Image
        Dim pic2B As Image
        Dim pic2A As Image
        Dim pic3A As Image
        Dim pic4B As Image
        Dim pic4A As Image
        Dim pic6A As Image
        Dim pic7A As Image

        Dim pic12A As Image
        Dim picnew7A As Image
        Dim picnew6A As Image
        Dim g4B As Graphics
        Dim g4A As Graphics
        Dim picnew4A As Image
        Dim g3A As Graphics
        Dim picnew12A As Image
        Dim picnew2A As Image
        Dim g2B As Graphics


        Z1B = "0"
        LV2A = "0"
        Nummer2A = "0"
        Z2A = "0"
        Jahr2A = "0"
        LV4A = "0"
        Nummer4A = "0"
        Z4A = "0"
        Jahr4A = "0"

        ZB2A = "0"
        ZB4A = "0"
        ZB3A = "0"
        ZB6A = "0"
        ZB7A = "0"
        ZB12A = "0"
        ' Every label starts with this placeholder pattern, and any label that still holds it at
        ' the end is turned into "?-?-?-?", so it marks slots for which no number was found.
        Zuchtbuchnummer = "00-000-00000-0000"

        lblZB2a.Text = Zuchtbuchnummer
        lblZB2b.Text = Zuchtbuchnummer
        lblZB4a.Text = Zuchtbuchnummer
        lblZB4b.Text = Zuchtbuchnummer
        lblZB3a.Text = Zuchtbuchnummer
        lblZB6a.Text = Zuchtbuchnummer
        lblZB7a.Text = Zuchtbuchnummer
        lblZB12a.Text = Zuchtbuchnummer

        GroupKöAuswahl.Visible = False

        ' The Mid positions follow the placeholder groups: for a number shaped like
        ' 00-000-00000-0000, characters 1–2, 4–6, 8–12 and 14–17 are the four dash-separated
        ' groups. Nummer2A, Jahr2A and LV4A are reassigned when the row reads below succeed.
        Z1B = Mid(txtZuchtbuchNr.Text, 1, 2)

        Nummer2A = Mid(txtZuchtbuchNr.Text, 4, 3)

        LV4A = Mid(txtZuchtbuchNr.Text, 8, 5)

        Jahr2A = Mid(txtZuchtbuchNr.Text, 14, 4)

        getDaten_1((txtZuchtbuchNr.Text))

        Try

            ' Current is the first row returned by getDaten_1. With no matching row it is Nothing
            ' and the late-bound Item call throws, and a DBNull column fails the String
            ' conversion, so both cases land in the Catch. ZB2A then keeps "0" and lblZB2a keeps
            ' the placeholder.
            LV2A = BindingSourceSelektion1.Current.Item("LV2A")
            Z2A = BindingSourceSelektion1.Current.Item("Z2A")
            Nummer2A = BindingSourceSelektion1.Current.Item("NR2A")
            Jahr2A = BindingSourceSelektion1.Current.Item("J2A")

            ZB2A = MyZuchtbuchnummer(LV2A, Z2A, Nummer2A, Jahr2A, False)
            lblZB2a.Text = ZB2A
        Catch ex As Exception
            Jahr2A = "0"
        End Try

        ' An empty year would make CShort throw, so it is mapped to "0"; the year decides which
        ' picture ImageNo selects from the Königinnen_PNG list.
        If Jahr2A = "" Then Jahr2A = "0"
        pic2A = frmImage.Königinnen_PNG.Images(ImageNo(CShort(Jahr2A)))

        ' The caption is drawn onto the picture itself at 50,100 in 45-point Calibri, and the
        ' Using blocks dispose the Graphics and Font once drawing is done.
        Using g2A = Graphics.FromImage(pic2A)
            Using fnt As New Font("Calibri", 45)
                g2A.DrawString("2a", fnt, Black, New PointF(50, 100))
            End Using
        End Using

        picnew2A = pic2A
        Me.Pic2a.Image = picnew2A

        ' Fetches the 2a row; if 2a was not found, ZB2A is still "0" and that value is queried.
        getDaten_1((ZB2A))

        Try

            LV4A = BindingSourceSelektion1.Current.Item("LV4A")
            Z4A = BindingSourceSelektion1.Current.Item("Z4A")
            Nummer4A = BindingSourceSelektion1.Current.Item("NR4A")
            Jahr4A = BindingSourceSelektion1.Current.Item("J4A")

            ZB6A = MyZuchtbuchnummer(LV4A, Z4A, Nummer4A, Jahr4A, False)
            lblZB6a.Text = ZB6A
        Catch ex As Exception
            Jahr4A = "0"
        End Try

        If Jahr4A = "" Then Jahr4A = "0"
        Bildnummer = ImageNo(CShort(Jahr4A))

        pic6A = frmImage.Königinnen_PNG.Images(Bildnummer)

        Using g6A = Graphics.FromImage(pic6A)
            Using fnt As New Font("Calibri", 45)
                g6A.DrawString("6a", fnt, Black, New PointF(50, 100))
            End Using

        End Using
        picnew6A = pic6A
        Me.Pic6a.Image = picnew6A


        ' Re-queries the starting number because the 6a lookup replaced the bound table; the 4A
        ' columns of the own row give 4a.
        getDaten_1(txtZuchtbuchNr.Text)

        'Datensatz 4a
        Try

            LV4A = BindingSourceSelektion1.Current.Item("LV4A")
            Z4A = BindingSourceSelektion1.Current.Item("Z4A")
            Nummer4A = BindingSourceSelektion1.Current.Item("NR4A")
            Jahr4A = BindingSourceSelektion1.Current.Item("J4A")

            ZB4A = MyZuchtbuchnummer(LV4A, Z4A, Nummer4A, Jahr4A, False)
            lblZB4a.Text = ZB4A

        Catch ex As Exception
            Jahr4A = "0"
        End Try

        If Jahr4A = "" Then Jahr4A = "0"
        Bildnummer = ImageNo(CShort(Jahr4A))
        pic4A = frmImage.Königinnen_PNG.Images(Bildnummer)
        g4A = Graphics.FromImage(pic4A)

        Using g4A
            Using fnt As New Font("Calibri", 45)
                g4A.DrawString("4a", fnt, Black, New PointF(50, 100))
            End Using
        End Using
        picnew4A = pic4A

        Me.Pic4a.Image = picnew4A

        ' From the 4a row, the 2A columns give 7a.
        getDaten_1((ZB4A))

        Try
            LV2A = BindingSourceSelektion1.Current.Item("LV2A")
            Z2A = BindingSourceSelektion1.Current.Item("Z2A")
            Nummer2A = BindingSourceSelektion1.Current.Item("NR2A")
            Jahr2A = BindingSourceSelektion1.Current.Item("J2A")
            ZB7A = MyZuchtbuchnummer(LV2A, Z2A, Nummer2A, Jahr2A, False)
            lblZB7a.Text = ZB7A
        Catch ex As Exception
            Jahr2A = "0"
        End Try

        If Jahr2A = "" Then Jahr2A = "0"
        pic7A = frmImage.Königinnen_PNG.Images(ImageNo(CShort(Jahr2A)))

        Using g7A = Graphics.FromImage(pic7A)
            Using fnt As New Font("Calibri", 45)
                g7A.DrawString("7a", fnt, Black, New PointF(50, 100))
            End Using
        End Using

        picnew7A = pic7A
        Me.Pic7a.Image = picnew7A

        'Datensatz 12A
        getDaten_1(ZB4A)

        ' The same 4a row is fetched again, and this time its 4A columns give 12a.
        Try
            LV4A = BindingSourceSelektion1.Current.Item("LV4A")
            Z4A = BindingSourceSelektion1.Current.Item("Z4A")
            Nummer4A = BindingSourceSelektion1.Current.Item("NR4A")
            Jahr4A = BindingSourceSelektion1.Current.Item("J4A")

            ZB12A = MyZuchtbuchnummer(LV4A, Z4A, Nummer4A, Jahr4A, False)
            lblZB12a.Text = ZB12A
        Catch ex As Exception
            Jahr4A = "0"
        End Try
        If Jahr4A = "" Then Jahr4A = "0"
        pic12A = frmImage.Königinnen_PNG.Images(ImageNo(CShort(Jahr4A)))

        Using g12A = Graphics.FromImage(pic12A)
            Using fnt As New Font("Calibri", 45)
                g12A.DrawString("12a", fnt, Black, New PointF(50, 100))
            End Using
        End Using
        picnew12A = pic12A
        Me.Pic12a.Image = picnew12A

        ' From the 2a row again, the 2A columns give 3a.
        getDaten_1((ZB2A))

        Try

            LV2A = BindingSourceSelektion1.Current.Item("LV2A")
            Z2A = BindingSourceSelektion1.Current.Item("Z2A")
            Nummer2A = BindingSourceSelektion1.Current.Item("NR2A")
            Jahr2A = BindingSourceSelektion1.Current.Item("J2A")

            ZB3A = MyZuchtbuchnummer(LV2A, Z2A, Nummer2A, Jahr2A, False)

            lblZB3a.Text = ZB3A

            pic3A = frmImage.Königinnen_PNG.Images(ImageNo(CShort(Jahr2A)))
            g3A = Graphics.FromImage(pic3A)

            Using g3A
                Using fnt As New Font("Calibri", 45)
                    g3A.DrawString("3a", fnt, Black, New PointF(50, 100))
                End Using
            End Using

            Me.Pic3a.Image = pic3A

        Catch ex As Exception
            ' For 3a, the picture is chosen inside the Try, so any failure, including an empty
            ' year reaching CShort, shows picture 0 with the caption still drawn.
            pic3A = frmImage.Königinnen_PNG.Images(0)
            g3A = Graphics.FromImage(pic3A)

            Using g3A
                Using fnt As New Font("Calibri", 45)
                    g3A.DrawString("3a", fnt, Black, New PointF(50, 100))
                End Using
            End Using
            Me.Pic3a.Image = pic3A
        End Try
        ' The b slots always show picture 0 with only their caption and no number.
        pic1B = frmImage.Königinnen_PNG.Images(0)
        g2B = Graphics.FromImage(pic1B)

        Using g2B
            Using fnt As New Font("Calibri", 45)
                g2B.DrawString("1b", fnt, Black, New PointF(50, 100))
            End Using
        End Using
        Me.Pic1b.Image = pic1B

        pic2B = frmImage.Königinnen_PNG.Images(0)
        g4B = Graphics.FromImage(pic2B)

        Using g4B
            Using fnt As New Font("Calibri", 45)
                g4B.DrawString("2b", fnt, Black, New PointF(50, 100))
            End Using
        End Using
        Me.Pic2b.Image = pic2B

        pic4B = frmImage.Königinnen_PNG.Images(0)
        g4A = Graphics.FromImage(pic4B)

        Using g4A
            Using fnt As New Font("Calibri", 45)
                g4A.DrawString("4b", fnt, Black, New PointF(50, 100))
            End Using
        End Using
        Me.Pic4b.Image = pic4B


        ' Labels 2b and 4b are never set beyond the placeholder, so they always show "?-?-?-?";
        ' the others do so only when their lookup failed.
        If lblZB2a.Text = "00-000-00000-0000" Then lblZB2a.Text = "?-?-?-?"
        If lblZB4a.Text = "00-000-00000-0000" Then lblZB4a.Text = "?-?-?-?"
        If lblZB3a.Text = "00-000-00000-0000" Then lblZB3a.Text = "?-?-?-?"
        If lblZB6a.Text = "00-000-00000-0000" Then lblZB6a.Text = "?-?-?-?"
        If lblZB7a.Text = "00-000-00000-0000" Then lblZB7a.Text = "?-?-?-?"
        If lblZB12a.Text = "00-000-00000-0000" Then lblZB12a.Text = "?-?-?-?"
        If lblZB2b.Text = "00-000-00000-0000" Then lblZB2b.Text = "?-?-?-?"
        If lblZB4b.Text = "00-000-00000-0000" Then lblZB4b.Text = "?-?-?-?"

        Tooltipps_einlesen()
    End Sub

    ''' <summary>
    ''' Each call replaces BindingSourceSelektion1.DataSource with a new table, so Current moves to
    ''' that table's first row and the previous result is no longer reachable through it.
    ''' </summary>
    Public Sub getDaten_1(ByVal zuchtbuchnr As String)

        'diese Prozedur trägt die Daten aus der Tabelle "Zuchtbuch" in einen DataSet 
        '   ein. Aus dem DataSet wird die Königin ausgelesen
        'eingabebereiche der Tabelle 'Zuchtbuch' in der Datenbank

        SQL = "select * from Zuchtbuch  WHERE Zuchtbuch.[ZuchtbuchNR]=?;"
        la = New OleDbDataAdapter(SQL, mCnnStr)
        ' OleDb binds ? placeholders by position, so the parameter name is only a label; Nothing
        ' is sent as an empty string.
        la.SelectCommand.Parameters.AddWithValue("@ZuchtbuchNR", If(zuchtbuchnr, ""))
        mCnn.Open()

        Dim dsZuchtbuch As New DataSet
        Try
            la.Fill(dsZuchtbuch, "Zuchtbuch")
        Finally
            mCnn.Close()
        End Try

        Dim tabZuchtbuch As DataTable
        tabZuchtbuch = dsZuchtbuch.Tables("Zuchtbuch")
        BindingSourceSelektion1.DataSource = tabZuchtbuch

    End Sub

    ''' <summary>
    ''' Shows the same help topic that the F1 handler opens.
    ''' </summary>
    Private Sub Hilfe_aufrufen()

        'Hilfe anzeigen
        Call HTMLHelp_ShowTopic("zuchtkoenigin.htm")

    End Sub
    Private Sub frmZucht_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the modifier flags above the key code; integer division by &H10000
        ' shifts them down, e.g. Shift+F1 gives 1, Ctrl+F1 gives 2 and Alt+F1 gives 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        Select Case KeyCode
            ' The Select tests only KeyCode, so F1 opens the help with or without modifiers.
            Case System.Windows.Forms.Keys.F1
                KeyCode = 0
                'Mich tut's so nerven, dass ich irgendwo im Programm imme wieder auf die Taste f1 drücke.
                Call HTMLHelp_ShowTopic("zuchtkoenigin.htm")
        End Select
    End Sub



    Private Sub frmZucht_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try

            ' Resets the shared KommeVonStockkarte flag on closing; the empty Catch ignores any
            ' exception from this or from Dispose, so the handler always returns normally.
            If KommeVonStockkarte = True Then

                KommeVonStockkarte = False

            End If

            Dispose()

        Catch ex As Exception

        End Try

    End Sub

End Class
