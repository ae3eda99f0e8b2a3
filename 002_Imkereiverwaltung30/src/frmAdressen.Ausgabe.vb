Imports System.Data.OleDb
Imports System.Xml
Imports System.IO
Imports Microsoft.Office.Interop.Excel

Partial Public Class frmAdressen
    Inherits System.Windows.Forms.Form

    Dim conn As New OleDb.OleDbConnection(mCnnStr)
    Dim AuswahlSQL As String = ""
    Dim verbaende(30, 40) As String
    Dim NEU As Boolean = False


    Private Sub Excel_Ausgabe()

        Dim i, t As Short
        Dim datei As String

        Try
            i = 0
            ' Any older export at this path is deleted first, so SaveAs below writes to a path
            ' that no longer holds a file.
            datei = MyExcelPath & "Adressen.xls"
            If My.Computer.FileSystem.FileExists(datei) Then
                My.Computer.FileSystem.DeleteFile(datei)
            End If
            ' Excel is started late-bound as a new instance. If it cannot be created, the
            ' exception goes to the Catch below and no file is written.
            xlApp = CreateObject("Excel.Application")
            xlBook = xlApp.Workbooks.Add()
            xlSheet = xlBook.Worksheets(1)
            xlSheet.Name = "Adressen.xls"
            ' i is the number of address rows, and the loop writes them to sheet rows 2 to i+1.
            ' For example, three addresses fill rows 2, 3 and 4, and column 1 receives 1, 2 and 3.
            i = BindingSourceAdressen.Count


            ' The loop reads Current and then calls MoveNext, so it must start at the first
            ' record. Afterwards the binding source stays on the last record.
            BindingSourceAdressen.MoveFirst()

            ' Row 1 holds 29 headings, one per data column written in the loop. Columns 5 and 6
            ' both take the term "name", for Name1 and Name2.
            xlSheet.Cells(1, 1) = Terms.GetTerm("pos")
            xlSheet.Cells(1, 2) = Terms.GetTerm("Anrede")
            xlSheet.Cells(1, 3) = Terms.GetTerm("Titel")
            xlSheet.Cells(1, 4) = Terms.GetTerm("Vorname")
            xlSheet.Cells(1, 5) = Terms.GetTerm("name")
            xlSheet.Cells(1, 6) = Terms.GetTerm("name")
            xlSheet.Cells(1, 7) = Terms.GetTerm("Zusatz")
            xlSheet.Cells(1, 8) = Terms.GetTerm("Strasse")
            xlSheet.Cells(1, 9) = Terms.GetTerm("Plz")
            xlSheet.Cells(1, 10) = Terms.GetTerm("Ort")
            xlSheet.Cells(1, 11) = Terms.GetTerm("Land")
            xlSheet.Cells(1, 12) = Terms.GetTerm("Telefon")
            xlSheet.Cells(1, 13) = Terms.GetTerm("Telefax")
            xlSheet.Cells(1, 14) = Terms.GetTerm("TelefonMobil")
            xlSheet.Cells(1, 15) = Terms.GetTerm("e-mail")
            xlSheet.Cells(1, 16) = Terms.GetTerm("Internet")
            xlSheet.Cells(1, 17) = Terms.GetTerm("UID")
            xlSheet.Cells(1, 18) = Terms.GetTerm("Bank")
            xlSheet.Cells(1, 19) = Terms.GetTerm("Blz")
            xlSheet.Cells(1, 20) = Terms.GetTerm("KontoNr")
            xlSheet.Cells(1, 21) = Terms.GetTerm("Kontoinhaber")
            xlSheet.Cells(1, 22) = Terms.GetTerm("Iban")
            xlSheet.Cells(1, 23) = Terms.GetTerm("Bic")
            xlSheet.Cells(1, 24) = Terms.GetTerm("Bemerkung")
            xlSheet.Cells(1, 25) = Terms.GetTerm("Geburtsdatum")
            xlSheet.Cells(1, 26) = Terms.GetTerm("Erstkontakt")
            xlSheet.Cells(1, 27) = Terms.GetTerm("zuechternummer")
            xlSheet.Cells(1, 28) = Terms.GetTerm("landesverband")
            xlSheet.Cells(1, 29) = Terms.GetTerm("landesverbandno")


            For t = 2 To i + 1

                xlSheet.Cells(t, 1) = t - 1
                ' ToString turns a DBNull field into an empty cell instead of raising an error.
                xlSheet.Cells(t, 2) = BindingSourceAdressen.Current("Anrede").ToString
                xlSheet.Cells(t, 3) = BindingSourceAdressen.Current("Titel").ToString
                xlSheet.Cells(t, 4) = BindingSourceAdressen.Current("Vorname").ToString
                xlSheet.Cells(t, 5) = BindingSourceAdressen.Current("Name1").ToString
                xlSheet.Cells(t, 6) = BindingSourceAdressen.Current("Name2").ToString
                xlSheet.Cells(t, 7) = BindingSourceAdressen.Current("Zusatz").ToString
                xlSheet.Cells(t, 8) = BindingSourceAdressen.Current("Strasse").ToString
                xlSheet.Cells(t, 9) = BindingSourceAdressen.Current("Plz").ToString
                xlSheet.Cells(t, 10) = BindingSourceAdressen.Current("Ort").ToString
                xlSheet.Cells(t, 11) = BindingSourceAdressen.Current("Land").ToString
                xlSheet.Cells(t, 12) = BindingSourceAdressen.Current("Telefon").ToString
                xlSheet.Cells(t, 13) = BindingSourceAdressen.Current("Telefax").ToString
                xlSheet.Cells(t, 14) = BindingSourceAdressen.Current("TelefonMobil").ToString
                xlSheet.Cells(t, 15) = BindingSourceAdressen.Current("EMail").ToString
                xlSheet.Cells(t, 16) = BindingSourceAdressen.Current("Internet").ToString
                xlSheet.Cells(t, 17) = BindingSourceAdressen.Current("UID").ToString
                xlSheet.Cells(t, 18) = BindingSourceAdressen.Current("Bank").ToString
                xlSheet.Cells(t, 19) = BindingSourceAdressen.Current("Blz").ToString
                xlSheet.Cells(t, 20) = BindingSourceAdressen.Current("KontoNr").ToString
                xlSheet.Cells(t, 21) = BindingSourceAdressen.Current("Kontoinhaber").ToString
                xlSheet.Cells(t, 22) = BindingSourceAdressen.Current("Iban").ToString
                xlSheet.Cells(t, 23) = BindingSourceAdressen.Current("Bic").ToString
                xlSheet.Cells(t, 24) = BindingSourceAdressen.Current("Bemerkung").ToString
                xlSheet.Cells(t, 25) = BindingSourceAdressen.Current("Geburtsdatum").ToString
                xlSheet.Cells(t, 26) = BindingSourceAdressen.Current("Erstkontakt").ToString
                xlSheet.Cells(t, 27) = BindingSourceAdressen.Current("ZüchterNummer").ToString
                xlSheet.Cells(t, 28) = BindingSourceAdressen.Current("Landesverband").ToString
                xlSheet.Cells(t, 29) = BindingSourceAdressen.Current("LandesverbandNr").ToString
                BindingSourceAdressen.MoveNext()
            Next
            ' The sheet's SaveAs writes the whole workbook to datei. Excel is then made visible
            ' with the workbook still open.
            xlSheet.SaveAs(datei)
            xlSheet.Application.Visible = True
        Catch ex As Exception
            ' ErrorToString returns the message of the error that was just caught, and that text
            ' is passed on to the central handler.
            Zentrale_Fehlerbehandlung(
        "Excel_Ausgabe",
        ErrorToString,
        "")
        End Try
    End Sub

    Private Sub Drucken_Adressen()

        ' The print orientation, query, table and report file are all assigned before the print
        ' form is shown. AuswahlSQL holds the query that the Load handler set.
        DruckAusrichtung = True

        SQL = AuswahlSQL
        DruckTabelle = "Adressen"
        DruckReport = "Report_Adressen.rdlc"

        frmDrucken.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        frmSpracheEinstellen.ShowDialog()


    End Sub


    ''' <summary>
    ''' Refreshes the grid and downloads the file named by Daten. The file's ";"-separated entries
    ''' are loaded into ListBox1, and each entry is split on "," into one new Adressen row.
    ''' </summary>
    Sub Landesverbände_Anlegen(ByVal Daten As String)

        FillDGVAdressen("Adressen", "", ClickID, False)

        Dateidownload_Other(Daten)

        Dim pfad As String = sDownloadDirectory & Daten

        Listboxload(pfad, ";")

        Dim n, Index As Short


        Dim NFN, VFN As String

        NFN = ""
        VFN = ""
        Dim strAust As String = ""
        Dim newAust As String = ""
        Dim NameBuchung As String = ""
        Dim newNachname As String = ""
        Dim newName1 As String = ""
        Dim newName2 As String = ""

        n = ListBox1.Items.Count

        For Index = 0 To n - 1

            ' An entry with fewer than seven comma fields raises an index error. The empty Catch
            ' then skips that entry without inserting anything.
            Dim myArr() As String = ListBox1.Items(Index).ToString.Split(",")
            Try

                ' The same values are assigned on every pass of this loop. Only the ID from the
                ' last Make_My_New_Id call reaches the INSERT.
                For ind As Short = 0 To myArr.Length - 1

                    Make_My_New_Id()

                    ' Field mapping: 0 goes to Vorname and Landesverband, 1 to Name1, 2 to
                    ' LandesverbandNr, 3 to Strasse, 4 to Plz, 5 to Ort and 6 to Land. Mid cuts
                    ' each value to the length given.
                    NFN = Mid(myArr(0), 1, 50)
                    VFN = Mid(myArr(1), 1, 65)
                    strAust = Mid(myArr(3), 1, 50)
                    newAust = Mid(myArr(4), 1, 10)
                    NameBuchung = Mid(myArr(5), 1, 50)
                    newNachname = Mid(myArr(6), 1, 35)
                    newName1 = Mid(myArr(0), 1, 50)
                    newName2 = Mid(myArr(2), 1, 10)

                Next

                Datum = Date.Today

                ' Single quotes are doubled so that a value like O'Neil stays inside its SQL
                ' string literal. Anrede and Titel are fixed to 'LV', and Landesverb to '1'.
                SQL = "INSERT INTO Adressen (ID,Anrede,Titel,Vorname,Name1,Strasse,Plz,Ort,Land,Landesverband,LandesverbandNr,Landesverb,Datum)" & " VALUES ('" & MyNewID & "', 'LV', 'LV', '" & NFN.Replace("'", "''") & "', '" & VFN.Replace("'", "''") & "', '" & strAust.Replace("'", "''") & "', '" & newAust.Replace("'", "''") & "', '" & NameBuchung.Replace("'", "''") & "', '" & newNachname.Replace("'", "''") & "', '" & newName1.Replace("'", "''") & "', '" & newName2.Replace("'", "''") & "', '1', '" & Datum & "')"

                execNQuery(SQL)
                Debug.Print(SQL)

            Catch ex As Exception

            End Try



        Next

        ' Refilled so that the rows inserted above appear in the grid.
        FillDGVAdressen("Adressen", "", ClickID, False)

    End Sub
    ''' <summary>
    ''' CChar keeps only the first character of SplitChar. Items are appended to whatever ListBox1
    ''' already holds, and a trailing separator adds one empty item.
    ''' </summary>
    Private Sub Listboxload(ByVal Path As String, ByVal SplitChar As String)

        Dim line As String
        Dim itemArray() As String

        Try
            Dim fileReader As String
            fileReader = System.IO.File.ReadAllText(Path)
            itemArray = fileReader.Split(CChar(SplitChar))
            For Each line In itemArray
                ListBox1.Items.Add(line)
            Next line

        Catch ex As Exception
            ' ReadAllText fails before any item is added, so on an unreadable file the list is
            ' left unchanged.
            MessageBox.Show(ex.Message.ToString, "Error")
        End Try

    End Sub

    Private Sub Hilfe_aufrufen()
        HTMLHelp_ShowTopic("adressen.htm")

    End Sub

    Private Sub frmAdressen_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 shifts the modifier flags down, giving 1 for Shift, 2 for
        ' Control and 4 for Alt, summed when several are held.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case 112 'F1
                KeyCode = 0
                Hilfe_aufrufen()
        End Select

    End Sub

    Dim myMenu As New System.Windows.Forms.ContextMenuStrip


    ''' <summary>
    ''' InitializeComponent creates the designer controls, and it must run before any code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' The grid layout is written to tableAdressen.xml, and the connection is closed, before the
    ''' form is disposed.
    ''' </summary>
    Private Sub frmAdressen_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        myDGVSettings.WriteDGVSettings(myDGVSettings.GetBaseDirectory() & "tableAdressen.xml")
        CloseMyConnect()
        ' BeginInvoke queues Dispose on the form's message loop, so it runs only after this
        ' closing handler returns. Without a window handle there is no queue to post to, so
        ' Dispose is called directly.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Dispose)) Else Dispose()   ' Mono: erst nach dem Schließen, sonst scheitert ShowDialog
    End Sub


End Class
