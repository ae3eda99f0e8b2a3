Imports System.Drawing.Printing
Imports System.Reflection
Imports Imkereiverwaltung_3._0

''' <summary>Ausgabe an Excel, Word, den Berichtsbetrachter frmDrucken und den Drucker.</summary>
Public Class AusgabeTests

    ''' <summary>Öffnet ein Formular aus dem Menü des Hauptfensters und führt den Schritt aus, sobald es zu sehen ist.</summary>
    Private Shared Sub Aus_dem_Menue(ByVal Gruppe As String, ByVal Punkt As String, ByVal Formular As Func(Of Form), ByVal Schritt As Action(Of Form))
        ' Holds any exception thrown by the step inside the Shown handler, so that it can be
        ' rethrown once the UI sequence has finished.
        Dim Fehler As Exception = Nothing
        UI(Sub()
               ' The main window and its OutBar are shown and enabled before the menu click is
               ' raised.
               Dim h = Imkereiverwaltung_3._0.My.MyProject.Forms.frmMain
               If Not h.Visible Then h.Show()
               h.Enabled = True
               h.OutBar1.Enabled = True
               ' The form is fetched before the click, so the Shown handler is attached to the
               ' same default instance that the menu item will display. If the click never shows
               ' f, Schritt never runs and the helper returns without failing.
               Dim f As Form = Formular()
               AddHandler f.Shown, Sub()
                                       Try
                                           Schritt(f)
                                       Catch ex As Exception
                                           Fehler = ex
                                       End Try
                                   End Sub
               h.OutBar1.RaiseItemClick(Gruppe, Punkt)
               ' Disposing the default instance makes the next access through My.Forms create a
               ' fresh form, so tests do not see each other's state.
               f.Dispose()
           End Sub)
        ' Rethrowing through ExceptionDispatchInfo keeps the original stack trace of an assertion
        ' that failed inside the form.
        If Fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Fehler).Throw()
    End Sub

    ''' <summary>Legt eine Adresse an, wie der Benutzer es tut: Neu, Felder, Speichern.</summary>
    Private Shared Sub Adresse_eingeben(ByVal f As frmAdressen, ByVal Vorname As String, ByVal Name As String, ByVal Kunde As Boolean)
        ' Each call makes one new address through the form's own buttons, in the order New, fill,
        ' Save, so the record passes through the same save path a user triggers. Ort is always
        ' "Celle", which the Excel pattern in the first test relies on.
        f.TSNeu.PerformClick()
        f.txtVorname.Text = Vorname
        f.txtName1.Text = Name
        f.txtOrt.Text = "Celle"
        f.chkKunde.Checked = Kunde
        f.TSSave.PerformClick()
    End Sub

    <Fact>
    Public Sub Adressen_nach_Excel_eine_Zeile_je_Adresse()
        FrischeDatenbank()
        ' MyExcelPath is joined with the export's fixed file name. Its backslashes become forward
        ' slashes so the path works on the test's file system.
        Dim Datei As String = modVariablen.MyExcelPath.Replace("\", "/") & "Adressen.xls"
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Datei))
        ' Deleting any earlier export first means ReadAllLines can only succeed on the file this
        ' run writes. File.Delete does not throw when the file is absent.
        IO.File.Delete(Datei)
        ' Eine Adresse, deren übrige Felder leer (NULL) sind, wie der Werkszustand den Veterinär anlegt.
        modSubModule.execNQuery("INSERT INTO Adressen (ID,Vorname,Name1) VALUES (70,'Anna','Huber')")
        Aus_dem_Menue("verwaltung", "adressen", Function() Imkereiverwaltung_3._0.My.MyProject.Forms.frmAdressen,
                      Sub(f As frmAdressen)
                          Adresse_eingeben(f, "Anna", "Honig", True)
                          Adresse_eingeben(f, "Bernd", "Wabe", False)
                          f.TSExcel.PerformClick()
                      End Sub)
        Dim Zeilen As String() = IO.File.ReadAllLines(Datei)
        ' Kopfzeile, dann je Adresse eine Zeile: der Veterinär des ersten Starts, die ohne Felder und die beiden neuen.
        Assert.Equal(1 + CInt(Wert("SELECT COUNT(*) FROM Adressen")), Zeilen.Length)
        Assert.StartsWith("Pos.;Anrede;Titel;Vorname;Name;", Zeilen(0))
        ' The Like pattern's "#" matches a single-digit position. It is followed by empty Anrede
        ' and Titel, the names, four empty fields and then Ort "Celle", and the rest of the row
        ' may be anything.
        Assert.Contains(Zeilen, Function(z) z Like "#;;;Bernd;Wabe;;;;;Celle;*")
    End Sub

    <Fact>
    Public Sub Adressen_drucken_zeigt_die_Adressen_des_Filters()
        FrischeDatenbank()
        ' The report name and the row names are copied out inside the step, because the form is
        ' disposed once the helper returns.
        Dim Bericht As String = "", Namen As New List(Of String)
        Aus_dem_Menue("verwaltung", "adressen", Function() Imkereiverwaltung_3._0.My.MyProject.Forms.frmAdressen,
                      Sub(f As frmAdressen)
                          Adresse_eingeben(f, "Anna", "Honig", True)
                          Adresse_eingeben(f, "Bernd", "Wabe", False)
                          ' Filter "Kunden" aus der Listen-Auswahl, dann Drucken.
                          f.TSListen.DropDownItems("Click4").PerformClick()
                          f.TSPrint.PerformClick()
                          Dim d = Imkereiverwaltung_3._0.My.MyProject.Forms.frmDrucken
                          ' The viewer exposes the chosen report through a child control named
                          ' "Bericht" and its data through a DataGridView named "DataSet1". That
                          ' is how the test reads both.
                          Bericht = d.ReportViewer.Controls("Bericht").Text
                          For Each z As DataGridViewRow In CType(d.ReportViewer.Controls("DataSet1"), DataGridView).Rows
                              Namen.Add(z.Cells("Name1").Value)
                          Next
                          d.Close()
                      End Sub)
        Assert.Equal("Imkereiverwaltung_3._0.Report_Adressen.rdlc", Bericht)
        ' Only Anna Honig was saved with Kunde checked. The Kunden filter therefore leaves exactly
        ' one row: Bernd and the addresses from the fresh database are excluded.
        Assert.Equal({"Honig"}, Namen)
    End Sub

    ' Aufträge › Auftrag: Auftrag mit Kunde und Position anlegen, Vorlage wählen (Clicki4), Rechnung nach Word (Clicki3).
    <Fact>
    Public Sub Auftrag_nach_Word_mit_Vorlage_schreibt_Kopf_und_Positionen()
        FrischeDatenbank()
        Dim Ordner As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Imkereiverwaltung 3.0", "Vorlagen")
        ' An empty Rechnung.dotx is placed in the Vorlagen folder under My Documents so that the
        ' file dialog has a template to pick.
        Dim Vorlage As String = IO.Path.Combine(IO.Directory.CreateDirectory(Ordner).FullName, "Rechnung.dotx")
        IO.File.WriteAllText(Vorlage, "")
        Dim Nummer As String = "", Datei As String = ""
        Aus_dem_Menue("auftrag", "auftrag", Function() Imkereiverwaltung_3._0.My.MyProject.Forms.frmAuftrag,
                      Sub(f As frmAuftrag)
                          f.TSNeu.PerformClick()
                          f.txtVorname.Text = "Eva"
                          f.txtName.Text = "Muster"
                          f.TSSave.PerformClick()
                          ' The order number is read back from the database after saving. It is
                          ' needed later for both the output file name and the document text.
                          Nummer = Wert("SELECT Auftragsnummer FROM Auftrag WHERE Name='Muster'").ToString
                          f.txtPosArtikel.Text = "Waldhonig 500 g"
                          f.txtPosEinzelpreis.Text = "6"
                          ' A price of 6 and a quantity of 3 give the line total of 18 checked
                          ' below, both formatted as currency in the current culture.
                          f.txtPosMenge.Value = 3
                          f.TSSaveP.PerformClick()
                          Assert.True(f.TSPrintWord.Visible) ' Word gilt als installiert (install-office.sh)
                          ' Im Dateidialog die Vorlage wählen, sobald er wartet (der Schließer der Dialoge ruht bis dahin).
                          Dim Schliesser As Timer = GetType(Umgebung).GetProperty("Schliesser", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
                          Dim Eintragen As EventHandler = Nothing
                          ' The handler removes itself first so it runs only once. It restarts the
                          ' timer, takes the last modal form as the file dialog, types the
                          ' template name into its editable ComboBox and presses its accept
                          ' button.
                          Eintragen = Sub()
                                          RemoveHandler Application.Idle, Eintragen
                                          Schliesser.Start()
                                          Dim Dialog As Form = Application.OpenForms.Cast(Of Form).Last(Function(d) d.Modal)
                                          Dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = "Rechnung.dotx"
                                          CType(Dialog.AcceptButton, Button).PerformClick()
                                      End Sub
                          AddHandler Application.Idle, Eintragen
                          Schliesser.Stop()
                          f.TSPrintWord.DropDownItems("Clicki4").PerformClick()
                          f.TSPrintWord.DropDownItems("Clicki3").PerformClick()
                          ' The expected output path is the trimmed menu text, a space, the order
                          ' number and ".docx", placed in MyExcelPath.
                          Datei = modVariablen.MyExcelPath.Replace("\", "/") & f.TSPrintWord.DropDownItems("Clicki3").Text.Trim() & " " & Nummer & ".docx"
                      End Sub)
        ' The chosen template path is stored under the "Vorlage\" value in the current user's
        ' registry key. Both sides use forward slashes before being compared.
        Assert.Equal(Vorlage, My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BelneNex\Imkereiverwaltung 3.0\", "Vorlage\", "").Replace("\", "/"))
        Dim Text As String = IO.File.ReadAllText(Datei)
        ' The document must contain the customer name, the order number and a position row made of
        ' tab-separated number, quantity, article, unit price and total, for example "1, 3,
        ' Waldhonig 500 g, 6, 18" with the amounts formatted as currency.
        For Each Teil In {"Eva Muster", Nummer, String.Join(vbTab, "1", "3", "Waldhonig 500 g", Format(6, "c"), Format(18, "c"))}
            Assert.Contains(Teil, Text)
        Next
    End Sub

    ' Die Artikelliste (Verwaltung › Artikel, TSPrint) über PrintDocument und Mono's Druckvorschau.
    <Fact>
    Public Sub Druckvorschau_der_Artikelliste_zeigt_ihre_Seiten()
        FrischeDatenbank()
        Dim Seiten As PreviewPageInfo() = Nothing
        Aus_dem_Menue("verwaltung", "artikel", Function() Imkereiverwaltung_3._0.My.MyProject.Forms.frmArtikel,
                      Sub(f As frmArtikel)
                          ' Pages are collected when the preview dialog is shown. Refresh makes
                          ' the control render first, and the private field page_infos of the
                          ' PrintPreviewControl is then read by reflection.
                          AddHandler f.PrintPreviewDialog1.Shown, Sub()
                                                                      Dim Vorschau = f.PrintPreviewDialog1.PrintPreviewControl
                                                                      Vorschau.Refresh()
                                                                      Seiten = GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Vorschau)
                                                                  End Sub
                          f.TSPrint.PerformClick()
                      End Sub)
        ' The article list of a fresh database fits on a single page.
        Assert.Equal(1, Seiten.Length)
    End Sub

End Class
