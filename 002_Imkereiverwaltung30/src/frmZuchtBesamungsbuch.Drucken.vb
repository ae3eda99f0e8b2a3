' Prints the records of the BSBesamung binding source on PrintDocument1 as a paged table in three
' column groups (queen, drones, insemination) and restores the print position once the job ends.
' The print framework calls PrintPage once per page. PrintPage reads each record by walking
' BSBesamung.Current forward with MoveNext, so the binding source's position is shared state that
' EndPrint must rewind with MoveFirst. The page counter, the row counter and von carry over
' between PrintPage calls and are zeroed only in EndPrint. The form also opens its help topic on
' F1 and, while closing, saves the grid settings and closes the connection before disposing
' itself.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop.Excel
Partial Public Class frmZuchtBesamungsbuch
  Inherits System.Windows.Forms.Form

  Dim conn As New System.Data.OleDb.OleDbConnection(mCnnStr)
  Dim NEU As Boolean = False
  Dim rechnen(10) As String
  Dim Besamungsnummer As String = ""
  Dim Seite As Integer = 1
  Dim Durchgang As Integer = 1
  'druckvariablen
  Private von As Integer = 1
  Private bis As Integer = 1

  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Each call draws the title with the selected year tab, the station address, the date and page
  ''' number, the column frame and captions, then up to 18 records. Records come from
  ''' BSBesamung.Current and are not looked up by y, so the loop variable only counts iterations.
  ''' e.HasMorePages tells the framework whether to call again.
  ''' </summary>
  Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
    Dim Höhe As Single = 20
    Dim Breite As Integer = 680
    Dim y As Integer
    Dim tagedatum As String = CStr(Date.Today)
    Me.Invalidate()
    Dim g As Graphics = e.Graphics
    Try
      ' Count + 1 makes the exit test below (counter > rows - 1) stop after exactly Count records.
      ' For example, 40 records give 41 here: counters 1 to 18 fill page 1, 19 to 36 fill page 2,
      ' 37 to 40 fill page 3, and 41 ends the job, assuming the counters start at zero as EndPrint
      ' leaves them.
      mNumRowsToPrint = BSBesamung.Count + 1
      ' With 41 rows, 41 / 17 + 1 is about 3.41 before it is stored. The divisor 17 is separate
      ' from the 18 rows the loop draws per page.
      mNumPagesToPrint = (mNumRowsToPrint / 17) + 1
      ' Once the page counter reaches the page total, nothing more is drawn on later calls.
      If mPageCounter < mNumPagesToPrint Then
        mPageCounter += 1
        Dim strSeite As String = ("Page  : ") & mPageCounter.ToString

        ' von is moved forward by 18 before any row is drawn, then clamped to one below the row
        ' total.
        von += 18
        ' von only sets the loop bounds and the rule test further down. The loop runs 18 times
        ' wherever von lies.
        If von > mNumRowsToPrint Then von = mNumRowsToPrint - 1
        g.DrawString(GetMenuCaption("mnuzuchtbesamungsbuch") & " " & GetTerm("jahr") & "  : " & TabControl1.SelectedTab.Text, Fonti14, Brushes.Black, 50, Höhe)
        Höhe += 30
        g.DrawString(BSBesamungsstelle.Current("Besastelle1") & vbLf & BSBesamungsstelle.Current("Besastelle2") & " " & BSBesamungsstelle.Current("Besastelle3") & vbLf & BSBesamungsstelle.Current("Besastelle4"), Fonti10Fett, Brushes.Black, 50, Höhe)
        g.DrawString(GetTerm("datum") & " : " & tagedatum, Fonti10, Brushes.Black, 800, Höhe)
        g.DrawString(strSeite, Fonti10, Brushes.Black, 800, Höhe + 30)

        Höhe += 50
        ' The three column boxes all share the height Breite (680) and together span x 50 to 1140,
        ' matching the 1090-wide caption bands drawn next.
        e.Graphics.DrawRectangle(New Pen(Brushes.Black), 50, Höhe, 400, Breite)
        g.DrawString(GetTerm("königin"), Fonti12, Brushes.Black, 70, Höhe + 10)
        e.Graphics.DrawRectangle(New Pen(Brushes.Black), 450, Höhe, 350, Breite)
        g.DrawString(GetTerm("drohnen"), Fonti12, Brushes.Black, 470, Höhe + 10)
        e.Graphics.DrawRectangle(New Pen(Brushes.Black), 800, Höhe, 340, Breite)
        g.DrawString(GetTerm("besamung"), Fonti12, Brushes.Black, 820, Höhe + 10)

        e.Graphics.DrawRectangle(New Pen(Brushes.Black, 2), 50, Höhe, 1090, 40)
        Höhe += 40
        e.Graphics.DrawRectangle(New Pen(Brushes.Black, 1), 50, Höhe, 1090, 40)

        Höhe += 10
        g.DrawString(GetTerm("nr"), FontikleinFett, Brushes.Black, 53, Höhe)
        g.DrawString(GetTerm("name") & " / " & GetTerm("zuechter"), FontiKlein, Brushes.Black, 90, Höhe)
        g.DrawString(GetTerm("rasse") & " / " & GetTerm("zslinie"), FontiKlein, Brushes.Black, 220, Höhe)
        g.DrawString(GetTerm("schlupf"), FontiKlein, Brushes.Black, 380, Höhe)
        g.DrawString(GetTerm("zuchtbuchnummer"), FontiKlein, Brushes.Black, 220, Höhe + 15)

        g.DrawString(GetTerm("name") & " / " & GetTerm("zuechter"), FontiKlein, Brushes.Black, 450, Höhe)
        g.DrawString(GetTerm("rasse") & " / " & GetTerm("zslinie"), FontiKlein, Brushes.Black, 585, Höhe)
        g.DrawString(GetTerm("körung"), FontiKlein, Brushes.Black, 720, Höhe)

        g.DrawString("Insem. 1", FontiKlein, Brushes.Black, 810, Höhe)
        g.DrawString(GetTerm("menge") & " / " & GetTerm("datum"), FontiKlein, Brushes.Black, 810, Höhe + 15)
        g.DrawString("Insem. 2", FontiKlein, Brushes.Black, 900, Höhe)
        g.DrawString(GetTerm("menge") & " / " & GetTerm("datum"), FontiKlein, Brushes.Black, 900, Höhe + 15)

        g.DrawString("CO 2", FontiKlein, Brushes.Black, 1000, Höhe)
        g.DrawString(GetTerm("eilage"), FontiKlein, Brushes.Black, 1050, Höhe)
        g.DrawString(GetTerm("bemerkung"), FontiKlein, Brushes.Black, 1050, Höhe + 15)

        Höhe += 5
        ' Eighteen iterations per page, from von to von + 17 inclusive, each 33 units lower than
        ' the last.
        For y = von To von + 17
          mZeilenzähler += 1

          ' When the counter passes the record count, the job ends with no further page. Exit Sub
          ' still runs the Finally block.
          If mZeilenzähler > mNumRowsToPrint - 1 Then
            e.HasMorePages = False
            Exit Sub
          Else
            Höhe += 33
            g.DrawString(BSBesamung.Current("lfdNummer"), FontiMini, Brushes.Black, 55, Höhe)
            ' Each field is drawn only when it is not DBNull. Second and third entries of a cell
            ' sit 10 and 20 units below the row's top line.
            If Not IsDBNull(BSBesamung.Current("KöZü1")) Then g.DrawString(BSBesamung.Current("KöZü1"), FontiMini, Brushes.Black, 95, Höhe)
            If Not IsDBNull(BSBesamung.Current("KöZü2")) Then g.DrawString(BSBesamung.Current("KöZü2"), FontiMini, Brushes.Black, 95, Höhe + 10)
            If Not IsDBNull(BSBesamung.Current("KöZü3")) Then g.DrawString(BSBesamung.Current("KöZü3"), FontiMini, Brushes.Black, 95, Höhe + 20)
            If Not IsDBNull(BSBesamung.Current("RasseLinie")) Then g.DrawString(BSBesamung.Current("RasseLinie"), FontiMini, Brushes.Black, 220, Höhe)
            If Not IsDBNull(BSBesamung.Current("zuchtbuchnr")) Then g.DrawString(BSBesamung.Current("zuchtbuchnr"), FontiMini, Brushes.Black, 220, Höhe + 10)
            If Not IsDBNull(BSBesamung.Current("Schluepftag")) Then g.DrawString(BSBesamung.Current("Schluepftag"), FontiMini, Brushes.Black, 380, Höhe)

            If Not IsDBNull(BSBesamung.Current("DroZü1")) Then g.DrawString(BSBesamung.Current("DroZü1"), FontiMini, Brushes.Black, 453, Höhe)
            If Not IsDBNull(BSBesamung.Current("DroZü2")) Then g.DrawString(BSBesamung.Current("DroZü2"), FontiMini, Brushes.Black, 453, Höhe + 10)
            If Not IsDBNull(BSBesamung.Current("DroZü3")) Then g.DrawString(BSBesamung.Current("DroZü3"), FontiMini, Brushes.Black, 453, Höhe + 20)

            If Not IsDBNull(BSBesamung.Current("DroRasseLinie")) Then g.DrawString(BSBesamung.Current("DroRasseLinie"), FontiMini, Brushes.Black, 585, Höhe)
            If Not IsDBNull(BSBesamung.Current("Drozuchtbuchnr")) Then g.DrawString(BSBesamung.Current("Drozuchtbuchnr"), FontiMini, Brushes.Black, 585, Höhe + 10)

            If Not IsDBNull(BSBesamung.Current("Körschein")) Then g.DrawString(BSBesamung.Current("Körschein"), FontiMini, Brushes.Black, 720, Höhe + 10)

            If Not IsDBNull(BSBesamung.Current("Besamung1")) Then g.DrawString(BSBesamung.Current("Besamung1"), FontiMini, Brushes.Black, 810, Höhe)
            If Not IsDBNull(BSBesamung.Current("BesMenge1")) Then g.DrawString(BSBesamung.Current("BesMenge1"), FontiMini, Brushes.Black, 810, Höhe + 10)
            If Not IsDBNull(BSBesamung.Current("Besamung2")) Then g.DrawString(BSBesamung.Current("Besamung2"), FontiMini, Brushes.Black, 900, Höhe)
            If Not IsDBNull(BSBesamung.Current("BesMenge2")) Then g.DrawString(BSBesamung.Current("BesMenge2"), FontiMini, Brushes.Black, 900, Höhe + 10)

            If Not IsDBNull(BSBesamung.Current("Co2")) Then g.DrawString(BSBesamung.Current("Co2"), FontiMini, Brushes.Black, 1000, Höhe)
            If Not IsDBNull(BSBesamung.Current("Eiablage")) Then g.DrawString(BSBesamung.Current("Eiablage"), FontiMini, Brushes.Black, 1050, Höhe)
            If Not IsDBNull(BSBesamung.Current("Bemerkung")) Then g.DrawString(BSBesamung.Current("Bemerkung"), FontiMini, Brushes.Black, 1050, Höhe + 10)
            If mZeilenzähler < von + 1 Then g.DrawString(New String("_", 218), FontiMini, Brushes.Black, 50, Höhe + 22)
            ' Advancing the shared position lets the next iteration, and the next page, continue
            ' from the following record.
            BSBesamung.MoveNext()
          End If
          e.HasMorePages = True
        Next y

        If mPageCounter < mNumPagesToPrint Then
          ' More pages are requested only while unprinted records remain, even if the page
          ' estimate allows another page.
          e.HasMorePages = mZeilenzähler < mNumRowsToPrint - 1
        Else
          e.HasMorePages = False
          e.Cancel = True
        End If
      End If
    Finally
      If Not (g Is Nothing) Then
        g.Dispose()
      End If
    End Try
  End Sub
  Private Sub PrintDocument_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
    If mPageCounter < mNumPagesToPrint Then
    End If
    ' Resetting here means the next print job starts from a clean state. MoveFirst rewinds the
    ' binding source that PrintPage advanced record by record.
    mPageCounter = 0
    von = 0
    mZeilenzähler = 0
    BSBesamung.MoveFirst()
  End Sub
  Private Sub Hilfe_aufrufen()
    ' Opens the same help topic as the F1 key handler below.
    HTMLHelp_ShowTopic("zuchtbesamungsbuch.htm")
  End Sub
  Private Sub frmZuchtBuchen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    Dim KeyCode As Short = eventArgs.KeyCode
    Dim Shift As Short = eventArgs.KeyData \ &H10000
    ' F1 opens the form's help topic.
    If KeyCode = System.Windows.Forms.Keys.F1 Then
      KeyCode = 0
      HTMLHelp_ShowTopic("zuchtbesamungsbuch.htm")
    End If
  End Sub
  Private Sub frmZuchtBesamungsbuch_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' The grid layout is saved to tableZuchtBesamungsBuch.xml in the settings base directory
    ' before the connection is closed.
    myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory & "tableZuchtBesamungsBuch.xml")
    CloseMyConnect()
    If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
  End Sub
End Class
